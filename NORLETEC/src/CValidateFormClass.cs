/*
 * Makes a creatable COM form class callable from managed code. It is built like the data class:
 * ComImport with the Guid, and every member extern with InternalCall. The form holds a data object
 * and an employee pay-type object, both typed IBBDataObject, plus a delete-only flag. It is driven
 * through Init with a session context and several show calls, two of which return bool. CloseDown,
 * Init and ShowForm are each declared twice, so which declaration a call binds to depends on the
 * reference type or on how the argument is passed.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// FCanCreate marks the coclass as creatable in its type library.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("C3D4768A-C8C9-4839-9330-97E8302247F9")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class CValidateFormClass : _CValidateForm, CValidateForm, IBBUIForm
    {
        /// <summary>
        /// These are restricted placeholder members. Because they are void methods marked
        /// PreserveSig, any failing result is discarded rather than thrown.
        /// </summary>
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743809)]
        public virtual extern void Missing8();

        [DispId(1610743810)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing9();

        /// <summary>
        /// The getter and setter share one DispId, which makes them a single COM property. The
        /// setter takes the object by reference, so the caller must pass a variable, not an
        /// expression.
        /// </summary>
        [SpecialName]
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject get_EmployeePayTypeObject();

        [SpecialName]
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_EmployeePayTypeObject([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oEmployeePayTypeObject);

        /// <summary>
        /// Same getter and setter pattern as the pay-type property, for a bool that the setter also
        /// takes by reference.
        /// </summary>
        [SpecialName]
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_DeleteOnly();

        [DispId(1745027073)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DeleteOnly([In] [Out] ref bool bDeleteOnly);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        public virtual extern void CloseDown();

        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In] [MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);

        /// <summary>
        /// bModal defaults to false through DefaultParameterValue when omitted. The two
        /// by-reference optional arguments need variables when they are supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        public virtual extern void ShowForm([In] [Optional] [DefaultParameterValue(false)] bool bModal, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In] [Optional] bool bDoNotCloseDataObject, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [SpecialName]
        public virtual extern IBBDataObject get_DataObject();

        /// <summary>
        /// Any IBBDataObject fits here, including a CUHICER_DistClass instance, since that class
        /// implements the interface.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DataObject([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDataObject);

        /// <summary>
        /// Reached only through an IBBUIForm reference; a call on the class type binds to the
        /// public CloseDown.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.CloseDown();

        /// <summary>
        /// This overload takes the session context by reference. C# chooses it when the argument is
        /// passed with ref, and chooses the by-value Init otherwise.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.ShowForm([In] [Optional] [DefaultParameterValue(false)] bool bModal, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In] [Optional] bool bDoNotCloseDataObject, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);

        /// <summary>
        /// Unlike ShowForm, this and ShowFormDeleteOnly return a bool and take only the optional
        /// form to centre on.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ShowFormOKCancel([In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ShowFormDeleteOnly([In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }
}
