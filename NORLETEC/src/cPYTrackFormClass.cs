/*
 * Wraps a COM coclass for a track form; every member is extern, so calls go straight to the COM
 * object created from the class Guid. It exposes a TrackObject property, a DataObject property and
 * the form lifecycle of Init, ShowForm, ShowFormOKCancel, ShowFormDeleteOnly and CloseDown.
 * CloseDown, ShowForm and ShowFormOKCancel are declared both publicly and as explicit IBBUIForm
 * members. Init has a by-value overload and a by-ref overload.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Without a class interface, a caller sees only _cPYTrackForm, cPYTrackForm and IBBUIForm on
    /// the created object.
    /// </summary>
    [ComImport]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("1D97469F-21EB-475C-8B85-66ACD5E0D35B")]
    public class cPYTrackFormClass : _cPYTrackForm, cPYTrackForm, IBBUIForm
    {
        /// <summary>
        /// These three restricted placeholders use PreserveSig, so any HRESULT they return is
        /// neither checked nor thrown.
        /// </summary>
        [TypeLibFunc((short) 1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020000)]
        public virtual extern void Missing7();
        [DispId(0x60020001)]
        [TypeLibFunc((short) 1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing8();
        [TypeLibFunc((short) 1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020002)]
        public virtual extern void Missing9();
        /// <summary>
        /// get_TrackObject and set_TrackObject share DispId 0x68030001, and SpecialName marks them
        /// as accessors of the same property. The setter takes the value by ref, as a by-reference
        /// property put does.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x68030001)]
        [SpecialName]
        public virtual extern IBBDataObject get_TrackObject();
        [SpecialName]
        [DispId(0x68030001)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_TrackObject([In, MarshalAs(UnmanagedType.Interface), Out] ref IBBDataObject __MIDL_3837);
        /// <summary>
        /// The managed side enforces no call order, since every method forwards to the COM object.
        /// </summary>
        [DispId(0x60030008)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CloseDown();
        [DispId(0x60030009)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        /// <summary>
        /// bModal has an explicit default of false. bDoNotCloseDataObject has none, so when it is
        /// omitted the compiler supplies false. oFormToCenterOn is marshaled as an IDispatch
        /// pointer, which limits it to objects COM can expose through IDispatch.
        /// </summary>
        [DispId(0x6003000b)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ShowForm([In, DefaultParameterValue(false), Optional] bool bModal, [Optional, In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oFormToCenterOn, [Optional, In] bool bDoNotCloseDataObject, [In, Out, MarshalAs(UnmanagedType.Interface), Optional] ref IBBMoveServer oMoveServer);
        /// <summary>
        /// Returns the COM object's answer as a VARIANT_BOOL mapped to bool.
        /// </summary>
        [DispId(0x6003000c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ShowFormOKCancel([Optional, Out, MarshalAs(UnmanagedType.IDispatch), In] ref object oFormToCenterOn);
        /// <summary>
        /// DataObject has no DispId attribute, so it is bound by interface slot.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern IBBDataObject get_DataObject();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_DataObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_0637);
        /// <summary>
        /// This explicit implementation serves calls made through an IBBUIForm reference, which are
        /// dispatched through that interface instead of the class's own members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBUIForm.CloseDown();
        /// <summary>
        /// Same as the Init above except the session context is passed by ref, so the callee may
        /// overwrite the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBUIForm.ShowForm([In, DefaultParameterValue(false), Optional] bool bModal, [Optional, In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oFormToCenterOn, [Optional, In] bool bDoNotCloseDataObject, [Optional, In, MarshalAs(UnmanagedType.Interface), Out] ref IBBMoveServer oMoveServer);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBUIForm.ShowFormOKCancel([Optional, MarshalAs(UnmanagedType.IDispatch), Out, In] ref object oFormToCenterOn);
        /// <summary>
        /// Like ShowFormOKCancel, this takes only an optional form to center on and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ShowFormDeleteOnly([Optional, MarshalAs(UnmanagedType.IDispatch), Out, In] ref object oFormToCenterOn);
    }
}
