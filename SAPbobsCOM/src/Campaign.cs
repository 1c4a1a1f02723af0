/*
 * Declares the COM interface for a campaign object. ToXMLFile and ToXMLString export it,
 * FromXMLFile and FromXMLString load it, and GetXMLSchema returns the schema as a string.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [ComImport()]
    [GuidAttribute("644E4623-33E0-440A-8E55-E5218626C859")]
    public interface ICampaign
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
    /// Carries the CoClass, so new Campaign() creates a CampaignClass through the shared GUID.
    /// </summary>
    [ComImport()]
    [GuidAttribute("644E4623-33E0-440A-8E55-E5218626C859")]
    [CoClassAttribute(typeof(CampaignClass))]
    public interface Campaign : ICampaign
    {
    }
}
