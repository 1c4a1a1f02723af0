/*
 * Declares the COM interface for an object that can be written out as XML, to a file or a string,
 * can report its schema, and can be loaded back from a file or a string.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    [ComImport()]
    [GuidAttribute("4518611F-59ED-4C53-A350-BD44E5EB8085")]
    public interface ICallMessage {
        [DispId(1)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(2)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string ToXMLString();

        [DispId(3)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string GetXMLSchema();

        [DispId(4)]
        void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(5)]
        void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// Shares the GUID of ICallMessage, so both name one COM interface; the CoClass lets new
    /// CallMessage() compile into creating a CallMessageClass.
    /// </summary>
    [ComImport()]
    [GuidAttribute("4518611F-59ED-4C53-A350-BD44E5EB8085")]
    [CoClassAttribute(typeof(CallMessageClass))]
    public interface CallMessage : ICallMessage {
    }
}
