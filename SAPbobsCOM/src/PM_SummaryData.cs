/*
 * Declares the COM interface for project summary data, whose members only serialize it to XML
 * files or strings, load it back from them, or report the schema. The alias interface carries the
 * same GUID and names PM_SummaryDataClass as the class new creates.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("33E08A8C-7787-4103-8E6E-CEB27A3E4956")]
	public interface IPM_SummaryData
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
	[Guid("33E08A8C-7787-4103-8E6E-CEB27A3E4956")]
	[CoClass(typeof(PM_SummaryDataClass))]
	public interface PM_SummaryData : IPM_SummaryData
	{
	}
}
