/*
 * Declares the COM interface for campaign parameters that are exported to and loaded from XML, as
 * a file or a string, along with a schema query.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [ComImport()]
    [GuidAttribute("D254D727-EA0D-4E7B-92DC-EBF897F98142")]
    public interface ICampaignParams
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
    /// The CoClass lets new CampaignParams() create a CampaignParamsClass; the shared GUID makes
    /// this and ICampaignParams one COM interface.
    /// </summary>
    [ComImport()]
    [GuidAttribute("D254D727-EA0D-4E7B-92DC-EBF897F98142")]
    [CoClassAttribute(typeof(CampaignParamsClass))]
    public interface CampaignParams : ICampaignParams
    {
    }
}
