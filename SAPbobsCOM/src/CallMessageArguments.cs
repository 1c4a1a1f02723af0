/*
 * Declares a COM collection of CallMessageArgument objects. foreach walks it through the marshaled
 * enumerator, Item and Add hand back single elements, and the whole collection can be exported as
 * XML or report its schema. No XML import member is declared for the collection itself.
 */
using System.Collections;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    [ComImport()]
    [GuidAttribute("E3E9184C-DE81-4D8E-8BA8-2EF48FE17445")]
    public interface ICallMessageArguments : IEnumerable {
        /// <summary>
        /// DispId -4 is the standard COM new-enum id. The custom marshaler wraps the server's
        /// IEnumVARIANT as an IEnumerator, and new hides IEnumerable.GetEnumerator so foreach binds
        /// to this marshaled version.
        /// </summary>
        [DispId(-4)]
        [return: MarshalAsAttribute(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a" +
            "3a")]
        new IEnumerator GetEnumerator();

        [DispId(0)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        CallMessageArgument Item([In()] [MarshalAs(UnmanagedType.Struct)] object vtIndex);

        [DispId(2)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        CallMessageArgument Add();

        [DispId(3)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(4)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string ToXMLString();

        [DispId(5)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string GetXMLSchema();
    }

    [ComImport()]
    [GuidAttribute("E3E9184C-DE81-4D8E-8BA8-2EF48FE17445")]
    [CoClassAttribute(typeof(CallMessageArgumentsClass))]
    public interface CallMessageArguments : ICallMessageArguments {
    }

    [ComImport()]
    [GuidAttribute("2CB2037B-1A60-4070-B902-6ABD2E39B434")]
    public interface CallMessageArgument {
    }
}
