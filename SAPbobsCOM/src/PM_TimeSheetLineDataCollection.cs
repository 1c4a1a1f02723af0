using System.Collections;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	/// <summary>
	/// Declares the COM collection of timesheet lines, plus an alias interface with the same GUID.
	/// Callers iterate it, fetch lines with Item, append with Add and drop them with Remove, and
	/// can export every line as XML. Of the collections declared here, only this one has a Remove
	/// member.
	/// </summary>
	[ComImport]
	[Guid("B7B9E2AA-EAB0-43CC-8B68-1911F104DC52")]
	public interface IPM_TimeSheetLineDataCollection : IEnumerable
	{
		/// <summary>
		/// The custom marshaler wraps the COM enumerator (DispId -4) as an IEnumerator, so foreach
		/// works on this collection.
		/// </summary>
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		/// <summary>
		/// Default member (DispId 0). It returns the line as a PM_TimeSheetLineData.
		/// </summary>
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		PM_TimeSheetLineData Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		PM_TimeSheetLineData Add();

		[DispId(3)]
		void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

		/// <summary>
		/// Takes the same VARIANT index form as Item but returns nothing.
		/// </summary>
		[DispId(6)]
		void Remove([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);
	}

	[ComImport]
	[Guid("B7B9E2AA-EAB0-43CC-8B68-1911F104DC52")]
	[CoClass(typeof(PM_TimeSheetLineDataCollectionClass))]
	public interface PM_TimeSheetLineDataCollection : IPM_TimeSheetLineDataCollection
	{
	}
}
