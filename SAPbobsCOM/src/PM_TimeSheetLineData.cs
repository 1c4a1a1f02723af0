/*
 * Declares the COM interface for a single timesheet line, whose members only convert it to and
 * from XML (file or string) and return its schema. Instances are obtained through
 * PM_TimeSheetLineDataCollection's Item and Add, or created through the alias bound to
 * PM_TimeSheetLineDataClass.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("6524F0F5-28A4-49AE-BEC6-47C018404EAA")]
	public interface IPM_TimeSheetLineData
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
	[Guid("6524F0F5-28A4-49AE-BEC6-47C018404EAA")]
	[CoClass(typeof(PM_TimeSheetLineDataClass))]
	public interface PM_TimeSheetLineData : IPM_TimeSheetLineData
	{
	}
}
