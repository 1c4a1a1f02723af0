/*
 * Declares the COM interface for subproject parameters, whose members only move their content to
 * and from XML, through a file or a string, and expose the XML schema. The empty interface after
 * it shares the GUID, and its CoClass attribute lets C# create the object with new.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("693D9F95-4BE4-4D62-B081-9C36CD6BA792")]
	public interface IPM_SubprojectParams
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

	[ComImport]
	[Guid("693D9F95-4BE4-4D62-B081-9C36CD6BA792")]
	[CoClass(typeof(PM_SubprojectParamsClass))]
	public interface PM_SubprojectParams : IPM_SubprojectParams
	{
	}
}
