/*
 * Declares the COM interface for timesheet parameters, which only exchanges its content as XML
 * (file or string) and returns the XML schema. The alias interface shares the GUID and names
 * PM_TimeSheetParamsClass as its coclass, so new PM_TimeSheetParams() works in C#.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("B9A7F83C-D56E-4EE1-94FE-9562280F0281")]
	public interface IPM_TimeSheetParams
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
	[Guid("B9A7F83C-D56E-4EE1-94FE-9562280F0281")]
	[CoClass(typeof(PM_TimeSheetParamsClass))]
	public interface PM_TimeSheetParams : IPM_TimeSheetParams
	{
	}
}
