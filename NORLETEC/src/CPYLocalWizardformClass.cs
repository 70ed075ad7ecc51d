/*
 * Exposes a COM form object to managed code: the runtime creates the native object from the class
 * ID and forwards every call to it, since no member has a managed body. Callers set the data
 * objects (the main DataObject plus the local and state tax objects) and call Init with a session
 * context before showing the form. After that they call one of the ShowForm variants, then
 * CloseDown. The same operations are reachable through the class itself and through IBBUIForm,
 * where some members are implemented explicitly.
 */
namespace NORLETEC {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with this Guid makes new activate the registered COM class with that ID.
    /// ClassInterfaceType.None means no extra class interface is generated, so only the listed
    /// interfaces are exposed.
    /// </summary>
    [Guid("84A1B876-C050-46F8-9620-BA83885A4E18")]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class CPYLocalWizardformClass : _CPYLocalWizardform, CPYLocalWizardform, IBBUIForm {
        
        /// <summary>
        /// PreserveSig keeps the native signature exactly, so a failure code from the call is not
        /// turned into an exception. FRestricted marks the member as hidden from scripting and
        /// browsing clients.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743809)]
        public virtual extern void Missing8();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743810)]
        public virtual extern void Missing9();
        
        /// <summary>
        /// The getter and setter share DispId 1745027074, which makes them the read and write
        /// halves of one COM property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [SpecialName()]
        public virtual extern IBBDataObject get_LocalTaxObject();
        
        /// <summary>
        /// The object is passed by reference with In and Out marshalling, so the native side can
        /// hand back a different reference than the one supplied.
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern void set_LocalTaxObject(
                        [In, Out()]
                        [MarshalAs(UnmanagedType.Interface)]
                        ref IBBDataObject __MIDL_3868);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        public virtual extern void CloseDown();
        
        /// <summary>
        /// This overload passes the session context in only; the overload further down passes it by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        public virtual extern void Init(
                        [In()]
                        [MarshalAs(UnmanagedType.Interface)]
                        IBBSessionContext oSC);
        
        /// <summary>
        /// Only bModal declares a default (false), so omitting it shows the form non-modally. The
        /// form to center on is marshalled as IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        public virtual extern void ShowForm(
                    [Optional()]
                    [DefaultParameterValue(false)]
                    [In()]
                    bool bModal,
                    [Optional()]
                    [In(), Out()]
                    [MarshalAs(UnmanagedType.IDispatch)]
                    ref object oFormToCenterOn,
                    [Optional()]
                    [In()]
                    bool bDoNotCloseDataObject,
                    [Optional()]
                    [In(), Out()]
                    [MarshalAs(UnmanagedType.Interface)]
                  ref IBBMoveServer oMoveServer);
        
        /// <summary>
        /// The bool result comes from the native form; these declarations do not show which button
        /// maps to which value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        public virtual extern bool ShowFormOKCancel(
                    [Optional()]
                    [In(), Out()]
                    [MarshalAs(UnmanagedType.IDispatch)]
                    ref object oFormToCenterOn);
        
        /// <summary>
        /// This property uses its own DispId, 1745027072, distinct from the local tax property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [SpecialName()]
        public virtual extern IBBDataObject get_stateTaxObject();
        
        [DispId(1745027072)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern void set_stateTaxObject(
                        [In, Out()]
                        [MarshalAs(UnmanagedType.Interface)]
                        ref IBBDataObject __MIDL_3871);
        
        /// <summary>
        /// No DispId is given here, so dispatch callers resolve this property by name rather than
        /// by a fixed ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [SpecialName()]
        public virtual extern IBBDataObject get_DataObject();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern void set_DataObject(
                        [In, Out()]
                        [MarshalAs(UnmanagedType.Interface)]
                        ref IBBDataObject __MIDL_0637);
        
        /// <summary>
        /// Explicit implementation: this CloseDown runs only when the object is called through an
        /// IBBUIForm reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.CloseDown();
        
        /// <summary>
        /// Passing the context by reference with In and Out lets the native Init replace the
        /// caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init(
                        [In, Out()]
                        [MarshalAs(UnmanagedType.Interface)]
                        ref IBBSessionContext oSC);
        
        /// <summary>
        /// Same signature as the public ShowForm, but it is selected only through an IBBUIForm
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.ShowForm(
                    [Optional()]
                    [DefaultParameterValue(false)]
                    [In()]
                    bool bModal,
                    [Optional()]
                    [In(), Out()]
                    [MarshalAs(UnmanagedType.IDispatch)]
                    ref object oFormToCenterOn,
                    [Optional()]
                    [In()]
                    bool bDoNotCloseDataObject,
                    [Optional()]
                    [In(), Out()]
                    [MarshalAs(UnmanagedType.Interface)]
                  ref IBBMoveServer oMoveServer);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBUIForm.ShowFormOKCancel(
                    [Optional()]
                    [In(), Out()]
                    [MarshalAs(UnmanagedType.IDispatch)]
                    ref object oFormToCenterOn);
        
        /// <summary>
        /// Declared only as a public member, so there is no explicit interface counterpart here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ShowFormDeleteOnly(
                    [Optional()]
                    [In(), Out()]
                    [MarshalAs(UnmanagedType.IDispatch)]
                    ref object oFormToCenterOn);
    }
}
