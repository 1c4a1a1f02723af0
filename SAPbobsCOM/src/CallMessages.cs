/*
 * Declares the COM collection of CallMessage objects. Elements are enumerated, fetched by index or
 * appended with Add, and the whole set can be exported as XML; no XML import is declared for the
 * collection.
 */
using System.Collections;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [ComImport()]
    [GuidAttribute("36558760-A877-4875-BA4A-5D0CF3D46424")]
    public interface ICallMessages : IEnumerable
    {
        [DispId(-4)]
        [return: MarshalAsAttribute(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a" +
            "3a")]
        new IEnumerator GetEnumerator();

        /// <summary>
        /// DispId 0 makes Item the COM default member, so late-bound callers can index the
        /// collection directly; vtIndex is marshaled as a VARIANT whose type follows the boxed
        /// value passed in.
        /// </summary>
        [DispId(0)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        CallMessage Item([In()][MarshalAs(UnmanagedType.Struct)] object vtIndex);

        [DispId(2)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        CallMessage Add();

        [DispId(3)]
        void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(4)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string ToXMLString();

        [DispId(5)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string GetXMLSchema();
    }

    [ComImport()]
    [GuidAttribute("36558760-A877-4875-BA4A-5D0CF3D46424")]
    [CoClassAttribute(typeof(CallMessagesClass))]
    public interface CallMessages : ICallMessages
    {
    }
}
