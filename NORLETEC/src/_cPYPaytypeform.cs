/*
 * Declares the hidden dual COM interface of a pay-type form, which managed code drives through
 * runtime-forwarded calls. Its members cover starting with Init and a session context, reading or
 * attaching the record through the PayTypeObject property, and opening the form with ShowForm or
 * ShowFormOKCancel. CloseDown finishes the form. The interface itself enforces no order among
 * these calls.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("7B0FF3BF-5204-4078-9172-E0F24B65E865")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[ComImport]
public interface _cPYPaytypeform
{
	/// <summary>
	/// Missing7 through Missing12 fill six vtable slots so that the property accessors and methods
	/// after them line up with the native layout. Reordering or removing any of them misroutes
	/// every later call.
	/// </summary>
	[DispId(1610743808)]
	[PreserveSig]
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void Missing7();

	[DispId(1610743809)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[PreserveSig]
	[TypeLibFunc(1)]
	void Missing8();

	[DispId(1610743810)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[PreserveSig]
	[TypeLibFunc(1)]
	void Missing9();

	[PreserveSig]
	[DispId(1610743811)]
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void Missing10();

	[TypeLibFunc(1)]
	[DispId(1610743812)]
	[PreserveSig]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void Missing11();

	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743813)]
	[PreserveSig]
	void Missing12();

	/// <summary>
	/// get_PayTypeObject and set_PayTypeObject share one DispId, so dispatch callers see a single
	/// property. The setter takes the object by reference in both directions, so the callee may
	/// replace the caller's variable.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[SpecialName]
	[return: MarshalAs(UnmanagedType.Interface)]
	[DispId(1745027076)]
	IBBDataObject get_PayTypeObject();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[SpecialName]
	[DispId(1745027076)]
	void set_PayTypeObject([In][MarshalAs(UnmanagedType.Interface)][Out] ref IBBDataObject __MIDL_3853);

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809353)]
	void CloseDown();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809354)]
	void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);

	/// <summary>
	/// Only bModal has an explicit default of false; the other parameters are Optional with none.
	/// Both ref parameters are marshaled in and out, so the form can write back to them.
	/// </summary>
	[DispId(1610809356)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [In][MarshalAs(UnmanagedType.IDispatch)][Out][Optional] ref object oFormToCenterOn, [In][Optional] bool bDoNotCloseDataObject, [In][MarshalAs(UnmanagedType.Interface)][Out][Optional] ref IBBMoveServer oMoveServer);

	/// <summary>
	/// oFormToCenterOn is marshaled as IDispatch, so whatever is passed must be reachable through
	/// dispatch. The result comes back as a bool.
	/// </summary>
	[DispId(1610809357)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	bool ShowFormOKCancel([In][MarshalAs(UnmanagedType.IDispatch)][Out][Optional] ref object oFormToCenterOn);
}
