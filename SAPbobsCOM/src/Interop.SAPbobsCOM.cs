/*
 * Declares managed wrappers that let .NET code create and call objects from a COM type library.
 * Each class is marked ComImport with a fixed Guid, so `new` asks COM for the coclass with that
 * CLSID, and every extern method call is forwarded to the native object behind the wrapper. The
 * classes come in two shapes: collection classes that add Item, Add and a COM enumerator so they
 * work with foreach, and single objects whose methods exchange strings and file names as BSTRs, a
 * few of which add key lookup, Add/Update or line selection. No state is kept on the managed side;
 * all data lives in the COM object. None of the methods sets PreserveSig, so a failing HRESULT
 * surfaces as an exception rather than a return value.
 */
namespace SAPbobsCOM
{
/// <summary>
/// FCanCreate lets `new WTDEffectiveDateCollectionClass()` create the coclass through COM.
/// ClassInterfaceType.None means no class interface is generated, so the reachable members are
/// those of the listed interfaces. DefaultMember("Item") makes Item the default member for
/// languages such as VB.NET, while C# callers still write `.Item(index)` because C# only binds
/// indexers to properties.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("A9A90F12-8337-48AD-BDC5-5D3BEC295892")]
[System.Runtime.InteropServices.ComImport()]
[System.Reflection.DefaultMember("Item"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WTDEffectiveDateCollectionClass : SAPbobsCOM.IWTDEffectiveDateCollection, SAPbobsCOM.WTDEffectiveDateCollection, System.Collections.IEnumerable
{
	/// <summary>
	/// DispId -4 is the standard DISPID_NEWENUM. The COM object returns an IEnumVARIANT, which
	/// EnumeratorToEnumVariantMarshaler adapts into an IEnumerator so foreach works over the
	/// collection. FRestricted hides the member from script and macro browsers without affecting
	/// managed calls.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
	public extern virtual System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// vtIndex is marshalled as a VARIANT (UnmanagedType.Struct), so the runtime type of the boxed
	/// value decides what the COM side receives: an int becomes VT_I4 and a string becomes VT_BSTR.
	/// The returned interface pointer is wrapped and typed as WTDEffectiveDate. DispId 0 makes this
	/// the default member for late-bound callers.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WTDEffectiveDate Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	/// <summary>
	/// Returns an interface typed as WTDEffectiveDate, not a status code. A failing HRESULT is
	/// thrown as an exception before any value reaches the caller.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WTDEffectiveDate Add();
	/// <summary>
	/// The file name crosses as a BSTR and nothing comes back. Any work on the file itself happens
	/// inside the COM object, and any failing HRESULT it reports is raised here as an exception.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// The BSTR result is copied into a managed string and the native BSTR is then freed by the
	/// marshaller, so the caller owns nothing native.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// Takes no input. Like ToXMLString, its text arrives as one BSTR that is converted to a
	/// managed string.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
}
/// <summary>
/// This single-object wrapper has no Item or enumerator. Its DispIds start at 1 and are local to
/// this class's interface, so they can share numbers with other classes without conflict.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("AF901236-7824-44CF-A5A0-90EBB4329FD4")]
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WTDFreightClass : SAPbobsCOM.IWTDFreight, SAPbobsCOM.WTDFreight
{
	/// <summary>
	/// DispId 1 here differs from the collection's ToXMLFile, which uses 3. A DispId must match the
	/// number the type library assigns on that specific interface; otherwise late-bound calls reach
	/// the wrong member.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(1)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// Takes no parameters. The text comes back as the [out, retval] of the COM method.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// Uses the same BSTR return marshalling as ToXMLString. On the managed side the two differ
	/// only in DispId.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
	/// <summary>
	/// The path is an [In] BSTR only, so the call never modifies the managed string passed in.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	public extern virtual void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// The whole input text must be built in memory and passed as a single BSTR. The method returns
	/// nothing, so the only sign of success is the absence of an exception.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	public extern virtual void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
/// <summary>
/// Same collection shape as WTDEffectiveDateCollectionClass, but Item and Add are typed to
/// WTDFreight, the interface that WTDFreightClass above implements.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("BD370561-A2A2-4609-81E9-FC9696BD9EFF")]
[System.Runtime.InteropServices.ComImport()]
[System.Reflection.DefaultMember("Item"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WTDFreightCollectionClass : SAPbobsCOM.IWTDFreightCollection, SAPbobsCOM.WTDFreightCollection, System.Collections.IEnumerable
{
	/// <summary>
	/// Enumerating yields each element as object. A typed foreach variable triggers a cast per
	/// element, which throws InvalidCastException if an element does not support that interface.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
	public extern virtual System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// The index is boxed before crossing. Passing null sends an empty VARIANT (VT_EMPTY), not a
	/// number.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WTDFreight Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	/// <summary>
	/// The returned pointer is held by a runtime callable wrapper, which keeps a COM reference on
	/// the native object until the wrapper is released or collected.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WTDFreight Add();
	/// <summary>
	/// On collections, the string methods sit at DispIds 3 to 5, while Item and Add hold 0 and 2.
	/// On single objects, the same method names use DispIds 1 to 3.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// Takes no arguments. Once the call returns, the managed string is independent of the COM
	/// object, so later changes to the collection do not alter it.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// Nothing is cached on the managed side, so every call crosses into COM again.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
}
/// <summary>
/// A single-object wrapper whose members and DispIds match WTDFreightClass. Only its Guid and
/// implemented interfaces differ, so COM creates a different coclass for it.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("766853BA-2C5C-4654-B428-C3ED98E05333")]
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WTDItemClass : SAPbobsCOM.IWTDItem, SAPbobsCOM.WTDItem
{
	/// <summary>
	/// Like every extern member of a ComImport class, this method has no managed body. C# requires
	/// such members to be extern or abstract, so their behaviour lives entirely on the COM side.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(1)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// Each call is a round trip into the COM object. Reuse the returned string when the same text
	/// is needed repeatedly.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// A null BSTR from the COM side arrives as null rather than as an empty string, so a caller
	/// checking the result should allow for both.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
	/// <summary>
	/// The path is copied into a BSTR for the duration of the call only. The COM object never holds
	/// a reference to the managed string.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	public extern virtual void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// Because the parameter is [In] only, no information about the outcome comes back through
	/// arguments. A failure is visible only as the exception raised from its HRESULT.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	public extern virtual void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
/// <summary>
/// Collection counterpart of WTDItemClass. Item and Add return the WTDItem interface, and foreach
/// goes through the COM enumerator.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("C31B71E3-12B6-446F-9CE1-DCE4A2CE8484")]
[System.Runtime.InteropServices.ComImport()]
[System.Reflection.DefaultMember("Item"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WTDItemCollectionClass : SAPbobsCOM.IWTDItemCollection, SAPbobsCOM.WTDItemCollection, System.Collections.IEnumerable
{
	/// <summary>
	/// Each foreach asks the COM object for a new IEnumVARIANT through this DISPID_NEWENUM member.
	/// The marshaller wraps that enumerator and does not take a managed snapshot, so elements are
	/// fetched from COM as the loop advances.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
	public extern virtual System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// MarshalAs Struct on an object parameter is the VARIANT mapping. The boxed value is converted
	/// for the call and released afterwards.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WTDItem Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	/// <summary>
	/// The return is typed as the WTDItem interface, not WTDItemClass, so the interface's members
	/// are reachable without casting to the class.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WTDItem Add();
	/// <summary>
	/// Same BSTR path marshalling as the single-object ToXMLFile, but at DispId 3 on this
	/// interface.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// Any failing HRESULT is thrown as an exception here, so no partial string is returned.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// Declared with the same BSTR return marshalling as ToXMLString on this collection. Only the
	/// DispId, 5, distinguishes the two.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
}
/// <summary>
/// Another creatable single-object wrapper with the five string methods at DispIds 1 to 5. Its Guid
/// selects the coclass that COM instantiates for `new WTDValueRangeClass()`.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("0E48B114-4A2F-4D87-82FD-80B0FDC214C2")]
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WTDValueRangeClass : SAPbobsCOM.IWTDValueRange, SAPbobsCOM.WTDValueRange
{
	/// <summary>
	/// The path is passed as a BSTR and the method returns void. Whatever the call produces is done
	/// by the COM object.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(1)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// The result is the COM method's retval, converted from a BSTR into a managed string.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// Returns text on each call without changing any managed state.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
	/// <summary>
	/// The only input is the BSTR path, and the only outcome the caller sees is whether an
	/// exception is thrown.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	public extern virtual void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// The entire text is passed in one BSTR, so very large input is held twice in memory during
	/// the call: once as the managed string and once as the native copy.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	public extern virtual void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
/// <summary>
/// Collection wrapper whose Item and Add are typed to WTDValueRange. Its enumerator, default member
/// and string methods follow the same DispId layout as the other collection classes.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("3FEB2810-A35C-4120-AF26-BB555517D31F")]
[System.Runtime.InteropServices.ComImport()]
[System.Reflection.DefaultMember("Item"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WTDValueRangeCollectionClass : SAPbobsCOM.IWTDValueRangeCollection, SAPbobsCOM.WTDValueRangeCollection, System.Collections.IEnumerable
{
	/// <summary>
	/// FRestricted and DispId -4 together mark this as the hidden enumeration member. Renumbering
	/// it would stop foreach and late-bound enumeration from finding it.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
	public extern virtual System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// Whatever the boxed index holds is sent as a VARIANT. Which values select an element is
	/// decided by the COM object.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WTDValueRange Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	/// <summary>
	/// Hands back a wrapper for the interface pointer the COM object returns. A failing HRESULT
	/// throws instead of returning null.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WTDValueRange Add();
	/// <summary>
	/// DispId 3 on this interface, matching the collection layout used above.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// The native BSTR is freed by the marshaller after the copy, so the caller needs no cleanup.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// Every call goes to COM again, because nothing is stored in the wrapper.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
}
/// <summary>
/// Creatable coclass wrapper whose class declares only SetCurrentLine. Any other members are
/// reached through the IWTGroups and WTGroups interfaces it implements.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("463CA610-82EE-4C40-BED5-289C1794598B")]
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WTGroupsClass : SAPbobsCOM.IWTGroups, SAPbobsCOM.WTGroups
{
	/// <summary>
	/// Passes LineNum by value as a 32-bit integer and returns nothing. Any state it sets is held
	/// by the COM object, so its order relative to other calls on the same instance matters.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	public extern virtual void SetCurrentLine(int LineNum);
}
/// <summary>
/// This wrapper's methods mix text output (SaveToFile, SaveXML, GetAsXML) with key lookup and
/// Add/Update methods that return int. Those ints are the COM methods' [out, retval] values, not
/// HRESULTs.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("000DE7D3-9F70-4BA6-BDE0-F4FFFDD7813E")]
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WarehouseLocationsClass : SAPbobsCOM.IWarehouseLocations, SAPbobsCOM.WarehouseLocations
{
	/// <summary>
	/// DispId 1. The path goes in as a BSTR and nothing comes back.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(1)]
	public extern virtual void SaveToFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// A ref string marked In and Out is marshalled both ways. The caller's string goes in as a
	/// BSTR, and whatever BSTR the COM side leaves in that slot replaces the caller's variable on
	/// return. The argument must therefore be an assignable variable, and it may hold different
	/// text afterwards.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	public extern virtual void SaveXML([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pbstrFileName);
	/// <summary>
	/// Unlike SaveXML, this returns its text as a new managed string rather than through a ref
	/// argument.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetAsXML();
	/// <summary>
	/// lCode is a 32-bit int passed by value. The bool comes from the COM method's retval, and a
	/// failing HRESULT throws instead of yielding false.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(6)]
	public extern virtual bool GetByKey([System.Runtime.InteropServices.In] int lCode);
	/// <summary>
	/// The int is the COM method's return value, and its meaning is set by the COM object. A
	/// failing HRESULT throws before any value is returned.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(7)]
	public extern virtual int Add();
	/// <summary>
	/// Takes no arguments and returns an int retval, so anything it works on is held by the COM
	/// object itself rather than passed in.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(8)]
	public extern virtual int Update();
}
/// <summary>
/// Single-object wrapper with the same five string methods and DispIds 1 to 5 as WTDFreightClass.
/// Only its Guid selects a different coclass.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("C6E512B8-D9FD-4D92-8FF0-F5355C658703")]
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WarehouseSublevelCodeClass : SAPbobsCOM.IWarehouseSublevelCode, SAPbobsCOM.WarehouseSublevelCode
{
	/// <summary>
	/// The path is an [In] BSTR, so the caller's string is unchanged after the call.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(1)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// Returns a managed copy of the BSTR retval.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// Same marshalling as ToXMLString, but at DispId 3.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
	/// <summary>
	/// The method returns void, so an exception is the only failure signal.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	public extern virtual void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// The input text is passed whole as one BSTR, and nothing is returned.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	public extern virtual void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
/// <summary>
/// Collection wrapper whose Item and Add return WarehouseSublevelCodeParams, the interface
/// implemented by WarehouseSublevelCodeParamsClass below, rather than WarehouseSublevelCode.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("C7AEEA7C-9110-418A-9E4E-5D0C1E94C05D")]
[System.Runtime.InteropServices.ComImport()]
[System.Reflection.DefaultMember("Item"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WarehouseSublevelCodeCollectionParamsClass : SAPbobsCOM.IWarehouseSublevelCodeCollectionParams, SAPbobsCOM.WarehouseSublevelCodeCollectionParams, System.Collections.IEnumerable
{
	/// <summary>
	/// Elements come back through the adapted IEnumVARIANT as object. Casting one to
	/// WarehouseSublevelCodeParams goes through COM QueryInterface.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(-4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
	public extern virtual System.Collections.IEnumerator GetEnumerator();
	/// <summary>
	/// The returned element is typed as WarehouseSublevelCodeParams. The index travels as a VARIANT
	/// built from the boxed argument.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(0)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WarehouseSublevelCodeParams Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	/// <summary>
	/// Returns the new element's interface. Keep the wrapper while working with it, because it
	/// holds the COM reference.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
	public extern virtual SAPbobsCOM.WarehouseSublevelCodeParams Add();
	/// <summary>
	/// DispId 3 carries the path as a BSTR, matching the other collection classes.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// The text is copied out of the native BSTR before this method returns.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// No managed caching happens, so each call queries the COM object.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
}
/// <summary>
/// Single-object wrapper for the element type of the collection above. It uses the same five string
/// methods at DispIds 1 to 5.
/// </summary>
[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
[System.Runtime.InteropServices.Guid("60EBCD14-FFF9-4925-B795-AC27AD32D5E7")]
[System.Runtime.InteropServices.ComImport()]
[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public class WarehouseSublevelCodeParamsClass : SAPbobsCOM.IWarehouseSublevelCodeParams, SAPbobsCOM.WarehouseSublevelCodeParams
{
	/// <summary>
	/// The path is marshalled as an [In] BSTR, and the method returns void.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(1)]
	public extern virtual void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// Returns the COM retval as a managed string.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(2)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string ToXMLString();
	/// <summary>
	/// Same BSTR return marshalling as ToXMLString, but at DispId 3.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(3)]
	[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
	public extern virtual string GetXMLSchema();
	/// <summary>
	/// Only the path crosses into COM, and failure shows up only as an exception.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(4)]
	public extern virtual void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	/// <summary>
	/// The whole input text is passed in a single [In] BSTR, so success is signalled only by the
	/// absence of an exception.
	/// </summary>
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
	[System.Runtime.InteropServices.DispId(5)]
	public extern virtual void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
}
}
