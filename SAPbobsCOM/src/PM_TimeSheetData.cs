/*
 * Declares the COM interface for timesheet data, whose members only read and write it as XML
 * through a file or a string, or return the XML schema. The empty alias interface repeats the GUID
 * and binds PM_TimeSheetDataClass as its coclass.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("39E46390-7756-41D6-A73B-C7580EF0A03E")]
	public interface IPM_TimeSheetData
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
	[Guid("39E46390-7756-41D6-A73B-C7580EF0A03E")]
	[CoClass(typeof(PM_TimeSheetDataClass))]
	public interface PM_TimeSheetData : IPM_TimeSheetData
	{
	}
}
