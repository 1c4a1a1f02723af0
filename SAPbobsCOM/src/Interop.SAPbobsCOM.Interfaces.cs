/*
 * Declares COM interfaces for several object families: WTD effective dates, freight, items and
 * value ranges each come as an element plus a collection, alongside WT groups, warehouse locations
 * and warehouse sublevel codes with their params. Elements mostly serialize to and from XML, while
 * collections enumerate, index, append and export XML. Each I-prefixed interface is paired with a
 * same-GUID interface carrying a CoClass, which is the type C# code instantiates with new. Every
 * type is ComImport, so the implementations come from COM objects and not from .NET code.
 */
namespace SAPbobsCOM
{
/// <summary>
/// Collection of WTDEffectiveDate elements; deriving from IEnumerable lets foreach run over it,
/// with the enumerator supplied by the DispId -4 member.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("365DAE1A-24B0-45D2-A9AA-1F487D09C86B")]
public interface IWTDEffectiveDateCollection : System.Collections.IEnumerable
{
	/// <summary>
	/// DispId -4 is the COM new-enum id; EnumeratorToEnumVariantMarshaler turns the server's
	/// IEnumVARIANT into an IEnumerator, and new hides the inherited IEnumerable.GetEnumerator so
	/// this marshaled version is the one called.
	/// </summary>
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	new System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// DispId 0 marks Item as the default member; vtIndex is boxed into a VARIANT, so an int
	/// arrives as VT_I4 and a string as VT_BSTR.
	/// </summary>
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WTDEffectiveDate Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	/// <summary>
	/// Add takes no arguments and returns a WTDEffectiveDate as an interface pointer wrapped in a
	/// runtime callable wrapper.
	/// </summary>
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WTDEffectiveDate Add();
	/// <summary>
	/// Writes the collection as XML to bstrFileName; none of the collection interfaces declared
	/// here has a matching import member.
	/// </summary>
	[System.Runtime.InteropServices.DispId(3)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
}
/// <summary>
/// Same GUID as IWTDEffectiveDateCollection, so both map to one COM interface; the CoClass lets new
/// WTDEffectiveDateCollection() compile into creating a WTDEffectiveDateCollectionClass.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("365DAE1A-24B0-45D2-A9AA-1F487D09C86B")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WTDEffectiveDateCollectionClass))]
public interface WTDEffectiveDateCollection : SAPbobsCOM.IWTDEffectiveDateCollection
{
}
/// <summary>
/// Element type returned by the effective-date collection's Item and Add; it declares no members
/// and has no CoClass, so it cannot be created with new.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("818C05BD-C7BC-472D-AF48-32D5F779DAD8")]
public interface WTDEffectiveDate
{
}
/// <summary>
/// Freight element: its five members write it out as XML to a file or a string, return the schema,
/// or load it from a file or a string.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("FCCDB4D7-D867-4150-804D-7F6A752388D9")]
public interface IWTDFreight
{
	[System.Runtime.InteropServices.DispId(1)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
	/// <summary>
	/// FromXMLFile takes a path and FromXMLString the XML text itself, both as BSTRs marshaled in
	/// only.
	/// </summary>
	[System.Runtime.InteropServices.DispId(4)]
	void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(5)]
	void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
/// <summary>
/// new WTDFreight() creates a WTDFreightClass through this CoClass; the shared GUID makes a cast
/// between this and IWTDFreight succeed.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("FCCDB4D7-D867-4150-804D-7F6A752388D9")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WTDFreightClass))]
public interface WTDFreight : SAPbobsCOM.IWTDFreight
{
}
/// <summary>
/// Collection of WTDFreight elements with the same member layout as the effective-date collection:
/// enumerator at DispId -4, Item at 0, Add at 2, XML export at 3 to 5.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("1C11BBE6-147B-403E-B453-740F8AF02155")]
public interface IWTDFreightCollection : System.Collections.IEnumerable
{
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	new System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// Item returns WTDFreight, so an element taken from this collection exposes the XML load and
	/// save members declared on IWTDFreight.
	/// </summary>
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WTDFreight Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	/// <summary>
	/// Add returns the appended WTDFreight; a failing HRESULT from the server is raised as a COM
	/// exception instead of a return value.
	/// </summary>
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WTDFreight Add();
	[System.Runtime.InteropServices.DispId(3)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
}
/// <summary>
/// CoClass binding: new WTDFreightCollection() creates a WTDFreightCollectionClass.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("1C11BBE6-147B-403E-B453-740F8AF02155")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WTDFreightCollectionClass))]
public interface WTDFreightCollection : SAPbobsCOM.IWTDFreightCollection
{
}
/// <summary>
/// Item element with the same XML export, schema and import members at DispIds 1 to 5 as
/// WTDFreight.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("E97D4672-9802-465D-BD35-1F3286400783")]
public interface IWTDItem
{
	[System.Runtime.InteropServices.DispId(1)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
	[System.Runtime.InteropServices.DispId(4)]
	void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(5)]
	void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
/// <summary>
/// Shares IWTDItem's GUID and names WTDItemClass as the class new WTDItem() creates.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("E97D4672-9802-465D-BD35-1F3286400783")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WTDItemClass))]
public interface WTDItem : SAPbobsCOM.IWTDItem
{
}
/// <summary>
/// Collection of WTDItem elements; enumerating it yields each element through the marshaled
/// IEnumVARIANT.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("05BD685D-F75C-4266-830C-9CD977DA1741")]
public interface IWTDItemCollection : System.Collections.IEnumerable
{
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	new System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// Indexed access returning WTDItem; late-bound callers may omit the member name because DispId
	/// 0 is the default member.
	/// </summary>
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WTDItem Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WTDItem Add();
	[System.Runtime.InteropServices.DispId(3)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
}
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("05BD685D-F75C-4266-830C-9CD977DA1741")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WTDItemCollectionClass))]
public interface WTDItemCollection : SAPbobsCOM.IWTDItemCollection
{
}
/// <summary>
/// Value range element, serialized to and from XML by file or string like the other WTD elements.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("772C37CD-BCDF-405D-AA1F-64A739CE6CE4")]
public interface IWTDValueRange
{
	[System.Runtime.InteropServices.DispId(1)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
	[System.Runtime.InteropServices.DispId(4)]
	void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(5)]
	void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
/// <summary>
/// new WTDValueRange() creates a WTDValueRangeClass through this CoClass.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("772C37CD-BCDF-405D-AA1F-64A739CE6CE4")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WTDValueRangeClass))]
public interface WTDValueRange : SAPbobsCOM.IWTDValueRange
{
}
/// <summary>
/// Collection of WTDValueRange elements; it can be enumerated, indexed, appended to and exported as
/// XML, but declares no Remove.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("C14CB57D-E9F5-48CE-89D8-D4DF9F0D41EB")]
public interface IWTDValueRangeCollection : System.Collections.IEnumerable
{
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	new System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// vtIndex is marshaled as a VARIANT, so the boxed type the caller passes decides how the
	/// server receives the index.
	/// </summary>
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WTDValueRange Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WTDValueRange Add();
	[System.Runtime.InteropServices.DispId(3)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
}
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("C14CB57D-E9F5-48CE-89D8-D4DF9F0D41EB")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WTDValueRangeCollectionClass))]
public interface WTDValueRangeCollection : SAPbobsCOM.IWTDValueRangeCollection
{
}
/// <summary>
/// WT groups interface; unlike the others here it declares no XML members, only SetCurrentLine.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("4CAB8261-C5A3-4BBF-AA8A-73BCC12F6B73")]
public interface IWTGroups
{
	/// <summary>
	/// LineNum goes to the server as a plain 32-bit integer by value; nothing comes back, so any
	/// failure appears only as a COM exception.
	/// </summary>
	[System.Runtime.InteropServices.DispId(3)]
	void SetCurrentLine(int LineNum);
}
/// <summary>
/// Same GUID as IWTGroups; the CoClass makes new WTGroups() create a WTGroupsClass.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("4CAB8261-C5A3-4BBF-AA8A-73BCC12F6B73")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WTGroupsClass))]
public interface WTGroups : SAPbobsCOM.IWTGroups
{
}
/// <summary>
/// Warehouse locations interface with a different member set from the XML elements: it saves to a
/// file, returns XML, looks up by an int key returning bool, and Add and Update return an int.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("F9B9121C-8BEF-48B2-B2FF-E8F90F1A3A81")]
public interface IWarehouseLocations
{
	/// <summary>
	/// SaveToFile takes the target path as a BSTR marshaled in only.
	/// </summary>
	[System.Runtime.InteropServices.DispId(1)]
	void SaveToFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// pbstrFileName is marshaled both in and out by ref, so after the call the caller's variable
	/// holds whatever BSTR the server left there.
	/// </summary>
	[System.Runtime.InteropServices.DispId(2)]
	void SaveXML([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pbstrFileName);
	/// <summary>
	/// GetAsXML returns the XML as a BSTR, converted to a .NET string on return.
	/// </summary>
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetAsXML();
	/// <summary>
	/// lCode goes in as an int; the bool result is converted from a VARIANT_BOOL, the default
	/// marshaling for bool on COM interfaces.
	/// </summary>
	[System.Runtime.InteropServices.DispId(6)]
	bool GetByKey([System.Runtime.InteropServices.In] int lCode);
	/// <summary>
	/// Add hands back an int result from the server, separate from any HRESULT failure, which is
	/// raised as an exception.
	/// </summary>
	[System.Runtime.InteropServices.DispId(7)]
	int Add();
	/// <summary>
	/// Update also returns an int, handed back the same way as Add's result.
	/// </summary>
	[System.Runtime.InteropServices.DispId(8)]
	int Update();
}
/// <summary>
/// new WarehouseLocations() creates a WarehouseLocationsClass through this CoClass.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("F9B9121C-8BEF-48B2-B2FF-E8F90F1A3A81")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WarehouseLocationsClass))]
public interface WarehouseLocations : SAPbobsCOM.IWarehouseLocations
{
}
/// <summary>
/// Warehouse sublevel code element, exported to and loaded from XML by file path or string, with a
/// schema query.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("9F8B7661-512D-4494-BEA2-8252107A8D35")]
public interface IWarehouseSublevelCode
{
	[System.Runtime.InteropServices.DispId(1)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
	[System.Runtime.InteropServices.DispId(4)]
	void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(5)]
	void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
/// <summary>
/// The CoClass lets new WarehouseSublevelCode() create a WarehouseSublevelCodeClass.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("9F8B7661-512D-4494-BEA2-8252107A8D35")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WarehouseSublevelCodeClass))]
public interface WarehouseSublevelCode : SAPbobsCOM.IWarehouseSublevelCode
{
}
/// <summary>
/// Collection whose elements are WarehouseSublevelCodeParams, not WarehouseSublevelCode; like the
/// WTD collections it enumerates, indexes, appends and exports XML.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("C20968F9-C93D-4D19-9309-8D31DEA7E759")]
public interface IWarehouseSublevelCodeCollectionParams : System.Collections.IEnumerable
{
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	new System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// Item returns WarehouseSublevelCodeParams, whose interface adds the XML load members this
	/// collection does not declare.
	/// </summary>
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WarehouseSublevelCodeParams Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	/// <summary>
	/// Add returns the appended WarehouseSublevelCodeParams wrapped for .NET use.
	/// </summary>
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	SAPbobsCOM.WarehouseSublevelCodeParams Add();
	[System.Runtime.InteropServices.DispId(3)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
}
/// <summary>
/// Same GUID as IWarehouseSublevelCodeCollectionParams; new creates a
/// WarehouseSublevelCodeCollectionParamsClass.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("C20968F9-C93D-4D19-9309-8D31DEA7E759")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WarehouseSublevelCodeCollectionParamsClass))]
public interface WarehouseSublevelCodeCollectionParams : SAPbobsCOM.IWarehouseSublevelCodeCollectionParams
{
}
/// <summary>
/// Params element returned by the sublevel code collection; it supports XML export, schema and
/// import through its five members.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("57DD704D-1BB9-4E83-91E9-BA140B4ED50B")]
public interface IWarehouseSublevelCodeParams
{
	[System.Runtime.InteropServices.DispId(1)]
	void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string ToXMLString();
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	string GetXMLSchema();
	[System.Runtime.InteropServices.DispId(4)]
	void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	[System.Runtime.InteropServices.DispId(5)]
	void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
/// <summary>
/// The CoClass lets new WarehouseSublevelCodeParams() create a WarehouseSublevelCodeParamsClass.
/// </summary>
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.Guid("57DD704D-1BB9-4E83-91E9-BA140B4ED50B")]
[System.Runtime.InteropServices.CoClass(typeof(SAPbobsCOM.WarehouseSublevelCodeParamsClass))]
public interface WarehouseSublevelCodeParams : SAPbobsCOM.IWarehouseSublevelCodeParams
{
}
}
