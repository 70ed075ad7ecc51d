/*
 * Declares the hidden dual COM interface of a position form, with calls forwarded by the runtime
 * to an unmanaged object. It offers Init with a session context, the PositionObject property for
 * the underlying record, ShowForm and ShowFormOKCancel for display, and CloseDown.
 * DeletePositionForm is the one extra member beyond that set, and it reports its outcome as a
 * bool. Declaration order mirrors the native vtable.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("4EA64C88-D9E5-4E45-B045-5310ACC88F12")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[ComImport]
public interface _cPYPositionForm
{
	/// <summary>
	/// Missing7 through Missing12 fill six vtable slots ahead of the PositionObject accessors.
	/// Without them, every later call would reach the wrong native entry.
	/// </summary>
	[PreserveSig]
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743808)]
	void Missing7();

	[DispId(1610743809)]
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[PreserveSig]
	void Missing8();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[PreserveSig]
	[DispId(1610743810)]
	[TypeLibFunc(1)]
	void Missing9();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[TypeLibFunc(1)]
	[PreserveSig]
	[DispId(1610743811)]
	void Missing10();

	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[PreserveSig]
	[DispId(1610743812)]
	void Missing11();

	[TypeLibFunc(1)]
	[DispId(1610743813)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[PreserveSig]
	void Missing12();

	/// <summary>
	/// The getter and setter share DispId 1745027076, so late-bound callers see one PositionObject
	/// property. The setter passes its argument by reference in both directions.
	/// </summary>
	[DispId(1745027076)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[SpecialName]
	[return: MarshalAs(UnmanagedType.Interface)]
	IBBDataObject get_PositionObject();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[SpecialName]
	[DispId(1745027076)]
	void set_PositionObject([In][MarshalAs(UnmanagedType.Interface)][Out] ref IBBDataObject __MIDL_3778);

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809353)]
	void CloseDown();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809354)]
	void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);

	/// <summary>
	/// Only bModal carries a default of false. The ref parameters are marshaled in and out, so
	/// values the form writes to them come back to the caller.
	/// </summary>
	[DispId(1610809356)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [In][MarshalAs(UnmanagedType.IDispatch)][Out][Optional] ref object oFormToCenterOn, [In][Optional] bool bDoNotCloseDataObject, [In][MarshalAs(UnmanagedType.Interface)][Out][Optional] ref IBBMoveServer oMoveServer);

	/// <summary>
	/// The single ref parameter is marshaled as IDispatch and may be updated by the callee; the
	/// answer comes back as a bool.
	/// </summary>
	[DispId(1610809357)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	bool ShowFormOKCancel([MarshalAs(UnmanagedType.IDispatch)][Out][Optional][In] ref object oFormToCenterOn);

	/// <summary>
	/// DeletePositionForm is the last vtable entry, so any member added to this interface has to go
	/// after it to leave existing slots intact.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809365)]
	bool DeletePositionForm();
}
