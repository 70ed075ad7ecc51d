/*
 * Declares a managed wrapper for a COM coclass whose members are all extern. The runtime creates
 * the COM object from the class Guid and forwards each call through the interfaces the class
 * lists, so no managed logic runs here. The members cover a stateTaxObject property, the form
 * lifecycle (Init, ShowForm or one of its OK/Cancel or delete-only variants, CloseDown) and a
 * DataObject property. Several members appear twice: once with a DispId for the class's own
 * interfaces, and once for IBBUIForm.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with ClassInterfaceType.None means instances come from CoCreateInstance on this
    /// Guid and expose only the listed interfaces, with no generated class interface; FCanCreate
    /// marks the coclass as creatable.
    /// </summary>
    [ComImport]
    [Guid("AADAB985-5A5B-4493-BEFB-F11CFB994250")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class cPYStateTaxFormClass : _cPYStateTaxForm, cPYStateTaxForm, IBBUIForm
    {
        /// <summary>
        /// TypeLibFunc 1 is the restricted flag, which hides these three members from late-bound
        /// clients. PreserveSig keeps a failing HRESULT from becoming an exception, so for these
        /// void methods it is discarded.
        /// </summary>
        [DispId(0x60020000)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc((short) 1)]
        public virtual extern void Missing7();
        [DispId(0x60020001)]
        [TypeLibFunc((short) 1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing8();
        [DispId(0x60020002)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc((short) 1)]
        public virtual extern void Missing9();
        /// <summary>
        /// The getter and setter share DispId 0x68030001, so late-bound clients see them as one
        /// property.
        /// </summary>
        [DispId(0x68030001)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern IBBDataObject get_stateTaxObject();
        [DispId(0x68030001)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_stateTaxObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_3864);
        /// <summary>
        /// The bodies are extern, so nothing on the managed side checks that Init ran before
        /// ShowForm or that CloseDown runs only once; any such rule is up to the COM object.
        /// </summary>
        [DispId(0x60030008)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CloseDown();
        [DispId(0x60030009)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        /// <summary>
        /// bModal defaults to false. bDoNotCloseDataObject is Optional with no default, so an
        /// omitted value arrives as false. An omitted oMoveServer passes null, and an omitted
        /// oFormToCenterOn passes Type.Missing from C#.
        /// </summary>
        [DispId(0x6003000b)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [Optional, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [Optional, MarshalAs(UnmanagedType.Interface), In, Out] ref IBBMoveServer oMoveServer);
        /// <summary>
        /// The bool result is marshaled as a COM VARIANT_BOOL.
        /// </summary>
        [DispId(0x6003000c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ShowFormOKCancel([Optional, MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oFormToCenterOn);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject get_DataObject();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_DataObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_0637);
        /// <summary>
        /// Explicit IBBUIForm implementations are reached only through an IBBUIForm reference,
        /// which calls through that interface rather than the class's own.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBUIForm.CloseDown();
        /// <summary>
        /// This overload carries no DispId and differs from the Init above only in passing the
        /// session context by ref, so the COM side can replace the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Init([Out, In, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBUIForm.ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [Optional, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [Optional, In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBUIForm.ShowFormOKCancel([Optional, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ShowFormDeleteOnly([Optional, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }
}
