/*
 * Declares the hidden dual COM interface of a schedule form, whose calls the runtime forwards to
 * an unmanaged object. Besides Init, CloseDown, ShowForm and ShowFormOKCancel, it exposes the
 * ScheduleObject record. It also has three bool properties, DeleteOnly, DisableStartDate and Show,
 * each split into get_ and set_ methods that share a DispId. The vtable follows declaration order
 * exactly, including the accessor pairs whose setter comes first.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("2F8D43A3-C815-44F9-98D6-4895024F5B54")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[ComImport]
public interface _cPYScheduleForm
{
	/// <summary>
	/// Missing7 through Missing12 fill six vtable slots so that get_ScheduleObject sits where the
	/// native object expects it.
	/// </summary>
	[TypeLibFunc(1)]
	[DispId(1610743808)]
	[PreserveSig]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void Missing7();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[TypeLibFunc(1)]
	[PreserveSig]
	[DispId(1610743809)]
	void Missing8();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[TypeLibFunc(1)]
	[DispId(1610743810)]
	[PreserveSig]
	void Missing9();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[PreserveSig]
	[DispId(1610743811)]
	[TypeLibFunc(1)]
	void Missing10();

	[DispId(1610743812)]
	[TypeLibFunc(1)]
	[PreserveSig]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void Missing11();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[PreserveSig]
	[TypeLibFunc(1)]
	[DispId(1610743813)]
	void Missing12();

	/// <summary>
	/// The ScheduleObject accessors share DispId 1745027080, so late-bound callers see one
	/// property. The setter hands the object over by reference in both directions.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[return: MarshalAs(UnmanagedType.Interface)]
	[DispId(1745027080)]
	[SpecialName]
	IBBDataObject get_ScheduleObject();

	[DispId(1745027080)]
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void set_ScheduleObject([In][MarshalAs(UnmanagedType.Interface)][Out] ref IBBDataObject __MIDL_3782);

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809357)]
	void CloseDown();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809358)]
	void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);

	/// <summary>
	/// bModal defaults to false, and the remaining parameters are Optional with no explicit
	/// default. Both ref parameters are marshaled in and out.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809360)]
	void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [MarshalAs(UnmanagedType.IDispatch)][In][Out][Optional] ref object oFormToCenterOn, [In][Optional] bool bDoNotCloseDataObject, [MarshalAs(UnmanagedType.Interface)][Out][Optional][In] ref IBBMoveServer oMoveServer);

	/// <summary>
	/// oFormToCenterOn goes across as IDispatch and may be written back; the result is a bool.
	/// </summary>
	[DispId(1610809361)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	bool ShowFormOKCancel([MarshalAs(UnmanagedType.IDispatch)][Out][Optional][In] ref object oFormToCenterOn);

	/// <summary>
	/// Both DeleteOnly accessors use DispId 1745027079, the getter listed first. The setter takes
	/// its bool by reference in both directions.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[SpecialName]
	[DispId(1745027079)]
	bool get_DeleteOnly();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1745027079)]
	[SpecialName]
	void set_DeleteOnly([In][Out] ref bool __MIDL_3785);

	/// <summary>
	/// Here the setter is declared before the getter. The two still form one dispatch property
	/// through the shared DispId 1745027075, but vtable calls follow declaration order, so swapping
	/// the pair would make each call the other native accessor.
	/// </summary>
	[DispId(1745027075)]
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void set_DisableStartDate([In][Out] ref bool __MIDL_3788);

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[SpecialName]
	[DispId(1745027075)]
	bool get_DisableStartDate();

	/// <summary>
	/// Show repeats the setter-first order under DispId 1745027074, and it is the last vtable
	/// entry. Members added later have to come after get_Show to keep existing slots in place.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1745027074)]
	void set_Show([In][Out] ref bool __MIDL_3790);

	[DispId(1745027074)]
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	bool get_Show();
}
