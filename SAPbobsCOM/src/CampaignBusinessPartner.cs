/*
 * Declares the COM interface for a campaign business partner that is exported to and loaded from
 * XML, as a file or a string.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [ComImport()]
    [GuidAttribute("1D85E472-F71F-4093-9E97-34F089A94948")]
    public interface ICampaignBusinessPartner
    {
        /// <summary>
        /// Every string here is marshaled as a BSTR, and [In] means the file name is only passed to
        /// the object, never written back.
        /// </summary>
        [DispId(1)]
        void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(2)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string ToXMLString();

        [DispId(3)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string GetXMLSchema();

        [DispId(4)]
        void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(5)]
        void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// new CampaignBusinessPartner() compiles into creating CampaignBusinessPartnerClass, because
    /// of this CoClass.
    /// </summary>
    [ComImport()]
    [GuidAttribute("1D85E472-F71F-4093-9E97-34F089A94948")]
    [CoClassAttribute(typeof(CampaignBusinessPartnerClass))]
    public interface CampaignBusinessPartner : ICampaignBusinessPartner
    {
    }
}
