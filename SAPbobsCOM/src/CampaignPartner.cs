/*
 * Declares the COM interface for a campaign partner that is written to and read from XML, by file
 * path or by string, with a schema query.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [ComImport()]
    [GuidAttribute("1CC6CEDF-3E7C-4879-BF6C-AE0810F88935")]
    public interface ICampaignPartner
    {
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
    /// Same GUID as ICampaignPartner; the CoClass makes new CampaignPartner() create a
    /// CampaignPartnerClass.
    /// </summary>
    [ComImport()]
    [GuidAttribute("1CC6CEDF-3E7C-4879-BF6C-AE0810F88935")]
    [CoClassAttribute(typeof(CampaignPartnerClass))]
    public interface CampaignPartner : ICampaignPartner
    {
    }
}
