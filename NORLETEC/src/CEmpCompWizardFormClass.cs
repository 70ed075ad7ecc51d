/*
 * Wraps a creatable COM wizard form that implements _CEmpCompWizardForm, CEmpCompWizardForm and
 * IBBUIForm, so callers can use it as this form or as a generic IBBUIForm. It carries two
 * data-object properties, EmployeeObject and DataObject, whose setters take the value by ref. It
 * also has two Init overloads that C# tells apart only by ref. Every call goes to the COM object,
 * and the shown code enforces no call order.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("D0B9B195-6E5C-4C40-8E99-9475CB6F746C")]
    [ComImport]
    public class CEmpCompWizardFormClass : _CEmpCompWizardForm, CEmpCompWizardForm, IBBUIForm
    {
        // Methods
        [PreserveSig, DispId(1610743808), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();
        /// <summary>
        /// PreserveSig stops any HRESULT from these restricted slots being turned into an
        /// exception.
        /// </summary>
        [PreserveSig, DispId(1610743809), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing8();
        [PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743810)]
        public virtual extern void Missing9();
        [DispId(1610809351)]
        public virtual extern void CloseDown();
        /// <summary>
        /// This is the by-value overload. Init(sc) binds here, while Init(ref sc) binds to the
        /// overload near the end of the class.
        /// </summary>
        [DispId(1610809352)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        [DispId(1610809354)]
        public virtual extern void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        [DispId(1610809355)]
        public virtual extern bool ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        [DispId(1745027072), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject get_EmployeeObject();
        /// <summary>
        /// This setter shares its DispId with get_EmployeeObject, making both accessors of one
        /// dispatch property. The value is passed by ref, so the COM side may rewrite the caller's
        /// variable.
        /// </summary>
        [SpecialName, DispId(1745027072)]
        public virtual extern void set_EmployeeObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_4596);
        /// <summary>
        /// DataObject is a property separate from EmployeeObject, and its accessors carry no DispId
        /// here.
        /// </summary>
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject get_DataObject();
        [SpecialName]
        public virtual extern void set_DataObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_0637);
        /// <summary>
        /// These explicit IBBUIForm members serve calls made through an IBBUIForm reference. A
        /// CEmpCompWizardFormClass reference binds to the public CloseDown, ShowForm and
        /// ShowFormOKCancel instead.
        /// </summary>
        extern void IBBUIForm.CloseDown();
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);
        extern void IBBUIForm.ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        extern bool IBBUIForm.ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        /// <summary>
        /// ShowFormDeleteOnly is public rather than explicit, so it can be called directly from a
        /// CEmpCompWizardFormClass reference.
        /// </summary>
        public virtual extern bool ShowFormDeleteOnly([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }
}
