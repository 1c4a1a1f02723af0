/*
 * Declares the COM interface for a campaign item that is exported to and loaded from XML, either
 * through a file path or directly as a string.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [ComImport()]
    [GuidAttribute("24DC28CF-B4BE-441C-9AE9-00528BB91D9E")]
    public interface ICampaignItem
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
    /// Shares ICampaignItem's GUID and adds the CoClass, so new CampaignItem() creates a
    /// CampaignItemClass.
    /// </summary>
    [ComImport()]
    [GuidAttribute("24DC28CF-B4BE-441C-9AE9-00528BB91D9E")]
    [CoClassAttribute(typeof(CampaignItemClass))]
    public interface CampaignItem : ICampaignItem
    {
    }
}
