/*
 * Wraps a creatable COM form class that implements its own _CEmpAssignmentsForm and
 * CEmpAssignmentsForm interfaces as well as IBBUIForm. The same object can therefore be driven
 * either as this form or generically as an IBBUIForm. Each extern member forwards to the COM
 * object, and a failing HRESULT surfaces as an exception except where PreserveSig is set. The
 * shown code enforces no order between Init, ShowForm and CloseDown.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("C4EEC84E-8C77-4BFD-81A0-1A4BC25089CB")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class CEmpAssignmentsFormClass : _CEmpAssignmentsForm, CEmpAssignmentsForm, IBBUIForm
    {
        // Methods
        [PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743808)]
        public virtual extern void Missing7();
        /// <summary>
        /// With PreserveSig, the runtime turns no HRESULT into an exception for these slots.
        /// FRestricted marks them as restricted in the type library.
        /// </summary>
        [PreserveSig, DispId(1610743809), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing8();
        [PreserveSig, DispId(1610743810), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing9();
        [DispId(1610809350)]
        public virtual extern void CloseDown();
        /// <summary>
        /// oEmployee is passed by ref, so the COM form may replace the caller's data object
        /// reference. This overload differs from the later Init, which takes only the session
        /// context by ref.
        /// </summary>
        [DispId(1610809351)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oEmployee);
        /// <summary>
        /// bModal defaults to false. bDoNotCloseDataObject has no default value attribute, so a C#
        /// caller that omits it passes false.
        /// </summary>
        [DispId(1610809353)]
        public virtual extern void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        [DispId(1610809354)]
        public virtual extern bool ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject get_DataObject();
        [SpecialName]
        public virtual extern void set_DataObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_0637);
        /// <summary>
        /// These explicit IBBUIForm implementations serve calls made through an IBBUIForm
        /// reference. A CEmpAssignmentsFormClass reference binds to the public members instead.
        /// </summary>
        extern void IBBUIForm.CloseDown();
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);
        extern void IBBUIForm.ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        extern bool IBBUIForm.ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        public virtual extern bool ShowFormDeleteOnly([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }
}
