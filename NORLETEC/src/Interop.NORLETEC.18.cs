/*
 * Declares two COM classes whose methods have no managed bodies. Each extern member is marked
 * InternalCall with runtime code type, so the runtime forwards every call to the COM object
 * created from the class Guid. CPYTrackActionFormClass exposes a track ID and completion type
 * alongside the Init, ShowForm and CloseDown members of IBBUIForm. CPYTrackChecklistFormClass
 * exposes checklist collections, a checklist object and a parent data object with its own Init,
 * ShowForm and CloseDown.
 */
namespace NORLETEC
{
	using global::System;
	using global::System.Diagnostics;
	using global::System.Diagnostics.CodeAnalysis;
	using global::System.Runtime.CompilerServices;
	using global::System.Runtime.InteropServices;

	/// <summary>
	/// The Guid is the CLSID the runtime uses to create the COM object. FCanCreate allows
	/// construction with new. ClassInterfaceType.None means callers see only the listed interfaces,
	/// not a generated class interface.
	/// </summary>
	[Guid("C0A18B9F-431B-4B78-9B0D-426DC243C0F7")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class CPYTrackActionFormClass : _CPYTrackActionForm, CPYTrackActionForm, IBBUIForm
	{
		/// <summary>
		/// PreserveSig stops a failing HRESULT from these three slots being raised as an exception.
		/// FRestricted hides them from late-bound callers.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610743808)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing7();

		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743809)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void Missing8();

		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743810)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void Missing9();

		/// <summary>
		/// The getter and setter share DispId 1745027076, which marks them as the get and put
		/// halves of one COM property.
		/// </summary>
		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		public virtual extern int get_TrackCompltType();

		/// <summary>
		/// The new value is passed by reference with In/Out marshaling, so the COM side can write
		/// back into the caller's variable. Pass a local, not a field that must stay unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(1745027076)]
		public virtual extern void set_TrackCompltType([In][Out] ref int __MIDL_3812);

		[DispId(1745027075)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		public virtual extern int get_TrackID();

		[DispId(1745027075)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		public virtual extern void set_TrackID([In][Out] ref int __MIDL_3814);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809353)]
		public virtual extern void CloseDown();

		/// <summary>
		/// This overload takes the session context by value, while the other Init takes it by ref.
		/// Whether the argument is passed with ref decides which overload runs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809354)]
		public virtual extern void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);

		/// <summary>
		/// Every parameter after bModal is optional, and bModal defaults to false. Because the
		/// remaining parameters are In/Out refs, values the form writes to the center-on object,
		/// move server or bOKClicked are copied back to the caller.
		/// </summary>
		[DispId(1610809356)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In][Out][Optional][MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer, [In][Out][Optional] ref bool bOKClicked);

		/// <summary>
		/// The center-on form is marshaled as an IDispatch pointer and passed by ref. The bool
		/// result comes straight from the COM method.
		/// </summary>
		[DispId(1610809357)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern bool ShowFormOKCancel([In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IBBDataObject get_DataObject();

		/// <summary>
		/// As with the other setters, the data object is passed by ref as an interface pointer, so
		/// the caller's reference may be replaced.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		public virtual extern void set_DataObject([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_0637);

		/// <summary>
		/// This explicit implementation is reachable only through an IBBUIForm reference. Calling
		/// CloseDown on the class type binds to the public DispId 1610809353 method instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern void IBBUIForm.CloseDown();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);

		/// <summary>
		/// Unlike the other ShowForm overload, this one takes bDoNotCloseDataObject by value and
		/// has no trailing ref bool flag.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In][Optional] bool bDoNotCloseDataObject, [In][Out][Optional][MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);

		/// <summary>
		/// This is an explicit IBBUIForm implementation. A call through the class type resolves to
		/// the public ShowFormOKCancel with DispId 1610809357.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		extern bool IBBUIForm.ShowFormOKCancel([In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern bool ShowFormDeleteOnly([In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
	}
	/// <summary>
	/// The CoClass CPYTrackChecklistForm.
	/// </summary>

	[Guid("CE8743AC-728C-47BA-B075-CC3A1A91FCCD")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComConversionLoss]
	public class CPYTrackChecklistFormClass : _CPYTrackChecklistForm, CPYTrackChecklistForm
	{
		/// <summary>
		/// The getter and setter share DispId 1745027077. The collection crosses as an interface
		/// pointer, and the setter passes it by ref.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1745027077)]
		public virtual extern IBBDataCollection get_CheckListObjects();

		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		public virtual extern void set_CheckListObjects([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBDataCollection __MIDL_3826);

		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IBBDataObject get_Checklist();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(1745027076)]
		public virtual extern void set_Checklist([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_3828);

		/// <summary>
		/// The parent data object is a separate property from the checklist object, with its own
		/// DispId 1745027074.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1745027074)]
		public virtual extern IBBDataObject get_ParentDataObj();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(1745027074)]
		public virtual extern void set_ParentDataObj([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_3830);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809354)]
		public virtual extern void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);

		[DispId(1610809355)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void CloseDown();

		/// <summary>
		/// bFirstRecord is an optional In/Out ref with default false, so the form can report a
		/// value back through the caller's variable.
		/// </summary>
		[DispId(1610809357)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In][Out][Optional][MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer, [In][Out][Optional][DefaultParameterValue(false)] ref bool bFirstRecord);
	}
}
