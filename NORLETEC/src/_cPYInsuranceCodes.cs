/*
 * Declares the COM contract for a collection of CPYInsuranceCode items, so managed code can call
 * an unmanaged object through its vtable or through IDispatch. Callers create entries with Add,
 * fetch one with Item using a VARIANT index, and read the size or contents through Count, Keys or
 * foreach. Entries are deleted with Remove or RemoveAll, and three collection-transaction calls
 * sit alongside these. Every member is an InternalCall that the runtime forwards to the COM
 * object, so the declaration order has to match the unmanaged vtable exactly.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.CustomMarshalers;

namespace NORLETEC;

[Guid("001D2CB9-B03C-4039-975C-F971072863D5")]
[DefaultMember("Item")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[ComImport]
public interface _cPYInsuranceCodes : IEnumerable
{
	/// <summary>
	/// Missing7 through Missing9 fill the vtable slots ahead of Add. Removing or reordering them
	/// would shift every later member onto the wrong native entry.
	/// </summary>
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743808)]
	[PreserveSig]
	void Missing7();

	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743809)]
	[PreserveSig]
	void Missing8();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[TypeLibFunc(1)]
	[DispId(1610743810)]
	[PreserveSig]
	void Missing9();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[return: MarshalAs(UnmanagedType.Interface)]
	[DispId(1610809352)]
	CPYInsuranceCode Add();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809353)]
	int Count();

	/// <summary>
	/// DispId 0 makes Item the default dispatch member, in line with DefaultMember. vIndex travels
	/// as a VARIANT, so one signature accepts any value a VARIANT can hold.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[return: MarshalAs(UnmanagedType.Interface)]
	[DispId(0)]
	CPYInsuranceCode Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[return: MarshalAs(UnmanagedType.Struct)]
	[DispId(1610809356)]
	object Keys();

	/// <summary>
	/// DispId -4 is the standard enumerator slot. The custom marshaler wraps the native enumerator
	/// as an IEnumerator, which is what lets foreach run over the collection, and TypeLibFunc(64)
	/// hides the member from browsing.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(EnumeratorToEnumVariantMarshaler))]
	[TypeLibFunc(64)]
	[DispId(-4)]
	IEnumerator GetEnumerator();

	/// <summary>
	/// Like Item, Remove sends its argument as a VARIANT.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809360)]
	void Remove([In][MarshalAs(UnmanagedType.Struct)] object vStatusOrKey);

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809361)]
	void RemoveAll();

	/// <summary>
	/// The interface does not link the three transaction calls; any pairing of Begin with Commit or
	/// Rollback rests with the implementing object.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809365)]
	void BeginCollectionTransaction();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809366)]
	void CommitCollectionTransaction();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809367)]
	void RollbackCollectionTransaction();
}
