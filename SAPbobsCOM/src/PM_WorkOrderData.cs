/*
 * Declares the COM interface for work order data, whose members only save it to XML, load it from
 * XML files or strings, or return the schema. The alias interface shares its GUID and binds
 * PM_WorkOrderDataClass for creation with new.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("EAFF9442-A9E5-45C4-892F-B21DDDE73860")]
	public interface IPM_WorkOrderData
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
	[Guid("EAFF9442-A9E5-45C4-892F-B21DDDE73860")]
	[CoClass(typeof(PM_WorkOrderDataClass))]
	public interface PM_WorkOrderData : IPM_WorkOrderData
	{
	}
}
