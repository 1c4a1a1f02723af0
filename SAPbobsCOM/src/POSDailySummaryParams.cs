/*
 * Declares the COM interface for the parameters of the point-of-sale daily summary, whose members
 * only read and write them as XML through a file or a string, or return the schema. The alias
 * interface repeats the GUID and names POSDailySummaryParamsClass for creation with new.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("617E794D-B58B-461B-9800-E1E350724908")]
	public interface IPOSDailySummaryParams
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
	[Guid("617E794D-B58B-461B-9800-E1E350724908")]
	[CoClass(typeof(POSDailySummaryParamsClass))]
	public interface POSDailySummaryParams : IPOSDailySummaryParams
	{
	}
}
