/*
 * Declares the COM collection of CampaignPartner elements. It supports foreach, indexed Item, Add,
 * Remove by index and XML export of the whole set, while XML import is declared only on each
 * element.
 */
using System.Collections;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [ComImport()]
    [GuidAttribute("63C64FFE-B279-419D-B09C-2A3948436BDD")]
    public interface ICampaignPartners : IEnumerable
    {
        [DispId(-4)]
        [return: MarshalAsAttribute(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a" +
            "3a")]
        new IEnumerator GetEnumerator();

        /// <summary>
        /// Item is the default member at DispId 0 and returns a CampaignPartner, whose interface
        /// exposes the XML load and save members.
        /// </summary>
        [DispId(0)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        CampaignPartner Item([In()][MarshalAs(UnmanagedType.Struct)] object vtIndex);

        [DispId(2)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        CampaignPartner Add();

        [DispId(3)]
        void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(4)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string ToXMLString();

        [DispId(5)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string GetXMLSchema();

        /// <summary>
        /// Remove is declared at DispId 6, beside the XML export members; its VARIANT index lets a
        /// boxed int or string through unchanged in type.
        /// </summary>
        [DispId(6)]
        void Remove([In()][MarshalAs(UnmanagedType.Struct)] object vtIndex);
    }

    [ComImport()]
    [GuidAttribute("63C64FFE-B279-419D-B09C-2A3948436BDD")]
    [CoClassAttribute(typeof(CampaignPartnersClass))]
    public interface CampaignPartners : ICampaignPartners
    {
    }
}
