/*
 * Declares the hidden dual COM interface of a state-tax form, with runtime-forwarded calls into an
 * unmanaged object. It follows the same pattern as the other form interfaces: Init with a session
 * context, a property for the stateTaxObject record, ShowForm or ShowFormOKCancel to display, and
 * CloseDown. Only three leading slots come before the property accessors here.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("DB3BC3C4-09C2-4456-A5F5-BDE7BF34FEB4")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[ComConversionLoss]
[ComImport]
public interface _cPYStateTaxForm
{
	/// <summary>
	/// Missing7 through Missing9 fill three vtable slots. Each later member depends on them staying
	/// in place and in order.
	/// </summary>
	[TypeLibFunc(1)]
	[DispId(1610743808)]
	[PreserveSig]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void Missing7();

	[PreserveSig]
	[DispId(1610743809)]
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void Missing8();

	[PreserveSig]
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743810)]
	void Missing9();

	/// <summary>
	/// The property name stays lowercase as declared, stateTaxObject. Getter and setter share
	/// DispId 1745027073 and so form one dispatch property, and the setter passes the object by
	/// reference in both directions.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[SpecialName]
	[return: MarshalAs(UnmanagedType.Interface)]
	[DispId(1745027073)]
	IBBDataObject get_stateTaxObject();

	[DispId(1745027073)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[SpecialName]
	void set_stateTaxObject([In][MarshalAs(UnmanagedType.Interface)][Out] ref IBBDataObject __MIDL_3864);

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809352)]
	void CloseDown();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809353)]
	void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);

	/// <summary>
	/// Only bModal carries a default of false; the other three are Optional with none. Both ref
	/// arguments may come back changed.
	/// </summary>
	[DispId(1610809355)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [In][MarshalAs(UnmanagedType.IDispatch)][Out][Optional] ref object oFormToCenterOn, [In][Optional] bool bDoNotCloseDataObject, [In][MarshalAs(UnmanagedType.Interface)][Out][Optional] ref IBBMoveServer oMoveServer);

	/// <summary>
	/// The one ref argument is marshaled as IDispatch and may be written back. The call returns a
	/// bool.
	/// </summary>
	[DispId(1610809356)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	bool ShowFormOKCancel([In][MarshalAs(UnmanagedType.IDispatch)][Out][Optional] ref object oFormToCenterOn);
}
