/*
 * Declares the COM interface for the collection of subproject document entries, plus an alias
 * interface with the same GUID. Callers enumerate the collection with foreach, read an entry with
 * Item, append one with Add, and export the whole collection as XML. Each entry is a
 * PM_SubprojectDocumentParams.
 */
using System.Collections;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("EBA99591-0276-48F0-9E98-CFB9FF274FE1")]
	public interface IPM_SubprojectDocumentsCollection : IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM enumerator slot. The custom marshaler converts the IEnumVARIANT the
		/// COM side returns into an IEnumerator, which is what lets foreach work.
		/// </summary>
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		/// <summary>
		/// DispId 0 makes Item the default member. vtIndex is passed as a VARIANT, so the COM side
		/// decides which index types it accepts.
		/// </summary>
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		PM_SubprojectDocumentParams Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		PM_SubprojectDocumentParams Add();

		[DispId(3)]
		void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
	}

	[ComImport]
	[Guid("EBA99591-0276-48F0-9E98-CFB9FF274FE1")]
	[CoClass(typeof(PM_SubprojectDocumentsCollectionClass))]
	public interface PM_SubprojectDocumentsCollection : IPM_SubprojectDocumentsCollection
	{
	}
}
