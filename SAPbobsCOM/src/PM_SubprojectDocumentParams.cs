/*
 * Declares the COM interface for subproject document params that are written to and read from XML,
 * as a file or a string, with a schema query.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("C2F10D91-18F5-41F1-AA5D-96103176711B")]
	public interface IPM_SubprojectDocumentParams
	{
		[DispId(1)]
		void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

		[DispId(4)]
		void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[DispId(5)]
		void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// Shares the GUID above; the CoClass makes new PM_SubprojectDocumentParams() create a
	/// PM_SubprojectDocumentParamsClass.
	/// </summary>
	[ComImport]
	[Guid("C2F10D91-18F5-41F1-AA5D-96103176711B")]
	[CoClass(typeof(PM_SubprojectDocumentParamsClass))]
	public interface PM_SubprojectDocumentParams : IPM_SubprojectDocumentParams
	{
	}
}
