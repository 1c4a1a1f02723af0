/*
 * Declares the COM interface for a point-of-sale daily summary, whose members only move it to and
 * from XML files or strings and return the schema. The alias interface shares the GUID and binds
 * POSDailySummaryClass as its coclass.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("69EDDC9F-D8F4-4E31-90ED-1F9F4061CA8C")]
	public interface IPOSDailySummary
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
	[Guid("69EDDC9F-D8F4-4E31-90ED-1F9F4061CA8C")]
	[CoClass(typeof(POSDailySummaryClass))]
	public interface POSDailySummary : IPOSDailySummary
	{
	}
}
