using System.Collections;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	/// <summary>
	/// Declares the COM collection of work orders, plus an alias interface that shares the GUID and
	/// names PM_WorkOrdersCollectionClass as its coclass. Callers enumerate the orders, read one
	/// with Item, append with Add, and export the collection as XML. It declares no Remove.
	/// </summary>
	[ComImport]
	[Guid("C850705E-B9A4-41C7-AFCE-D13C6E9A2012")]
	public interface IPM_WorkOrdersCollection : IEnumerable
	{
		/// <summary>
		/// DispId -4 marks the COM enumerator, which the custom marshaler exposes as an
		/// IEnumerator.
		/// </summary>
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		/// <summary>
		/// DispId 0 makes Item the default member, and its index is passed as a VARIANT.
		/// </summary>
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		PM_WorkOrderData Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		PM_WorkOrderData Add();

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
	[Guid("C850705E-B9A4-41C7-AFCE-D13C6E9A2012")]
	[CoClass(typeof(PM_WorkOrdersCollectionClass))]
	public interface PM_WorkOrdersCollection : IPM_WorkOrdersCollection
	{
	}
}
