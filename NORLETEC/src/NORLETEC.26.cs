/*
 * Declares three COM interfaces that .NET code uses to call into COM components: a collection of
 * CPYEmpDepPos items, and two form objects that each expose a data object and a data collection.
 * The interop layer binds each call by vtable position and dispatch id, so the declaration order
 * and the DispId values must match the component's type library. The collection interface also
 * supports enumeration through IEnumerable, with the runtime adapting the COM enumerator. Both
 * form interfaces offer Init with a session context, ShowForm or ShowFormOKCancel, and CloseDown.
 */
namespace NORLETEC {
    using System;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Collections;
    
    
    /// <summary>
    /// Collection interface over CPYEmpDepPos objects; DefaultMember("Item") together with Item's
    /// DispId(0) makes Item the default member, so late-bound callers can index the collection
    /// directly.
    /// </summary>
    [ComImport()]
    [Guid("B1CA74AF-3C21-4A48-A9B5-0061B6C4C370")]
    [DefaultMember("Item")]
    [TypeLibType(((short)(4304)))]
    public interface _CPYEmpDepPositions : IEnumerable {

        /// <summary>
        /// A ComImport interface lays out its vtable in declaration order, so the parameterless
        /// entries Missing7 through Missing18 fill the slots before Add; removing or reordering
        /// them would move every later method onto the wrong slot.
        /// </summary>
        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743808)]
        void Missing7();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743809)]
        void Missing8();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743810)]
        void Missing9();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743811)]
        void Missing10();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743812)]
        void Missing11();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743813)]
        void Missing12();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743814)]
        void Missing13();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743815)]
        void Missing14();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743816)]
        void Missing15();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743817)]
        void Missing16();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743818)]
        void Missing17();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743819)]
        void Missing18();
        
        [DispId(1610809356)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYEmpDepPos Add();
        
        [DispId(1610809357)]
        int Count();
        
        /// <summary>
        /// Takes a plain int id, while Item and Remove take an object marshaled as a VARIANT.
        /// </summary>
        [DispId(1610809360)]
        bool IsMember(
            [In()] int lID);
        
        /// <summary>
        /// DispId 0 is the COM default-member id; vIndex crosses as a VARIANT, so a boxed int or a
        /// string both marshal, and the component decides how the value is interpreted.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYEmpDepPos Item(
            [MarshalAs(UnmanagedType.Struct)] [In()] object vIndex);
        
        /// <summary>
        /// Keys comes back as a VARIANT surfaced as object, so the caller must cast it or inspect
        /// its runtime type.
        /// </summary>
        [DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        
        /// <summary>
        /// DispId -4 is the standard COM new-enumerator id; the custom marshaler wraps the returned
        /// COM enumerator as a .NET IEnumerator, and new hides IEnumerable.GetEnumerator so that
        /// foreach over this interface type binds here.
        /// </summary>
        [TypeLibFunc(((short)(64)))]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarsh" +
            "aler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f" +
            "7f11d50a3a")]
        new IEnumerator GetEnumerator();
        
        [DispId(1610809367)]
        void Remove(
            [MarshalAs(UnmanagedType.Struct)] [In()] object vObjectOrKey);
        
        [DispId(1610809368)]
        void RemoveAll();
        
        /// <summary>
        /// These take no arguments and return nothing, and PreserveSig is not set, so a failing
        /// HRESULT reaches the caller only as an exception thrown by interop.
        /// </summary>
        [DispId(1610809371)]
        void BeginCollectionTransaction();
        
        [DispId(1610809372)]
        void CommitCollectionTransaction();
        
        [DispId(1610809373)]
        void RollbackCollectionTransaction();
        
        /// <summary>
        /// Each Can method returns a bool and may report a bbCantSaveReasons value and a text
        /// through its optional ref parameters; the text is marshaled as a BSTR in both directions.
        /// </summary>
        [DispId(1610809383)]
        bool CanAdd(
            [In(), Out(), Optional()] ref bbCantSaveReasons lDeniedReason, 
            [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string sDeniedMsg);
        
        /// <summary>
        /// Unlike the other checks, CanLoad also takes a parent id as an int.
        /// </summary>
        [DispId(1610809384)]
        bool CanLoad(
            [In()] int lParentID, 
            [In(), Out(), Optional()] ref bbCantSaveReasons lDeniedReason, 
            [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string sDeniedMsg);
        
        [DispId(1610809385)]
        bool CanBeDeleted(
            [In(), Out(), Optional()] ref bbCantSaveReasons lDeniedReason, 
            [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string sDeniedMsg);
        
        [DispId(1610809386)]
        bool CanBeSaved(
            [In(), Out(), Optional()] ref bbCantSaveReasons lDeniedReason, 
            [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string sDeniedMsg);
        
        [DispId(1610809387)]
        void DistributeEvenlyInternal(
            [In()] double cTotal);
    }
    
    /// <summary>
    /// Form interface whose data object and data collection are each exposed as a pair of get_ and
    /// set_ accessors that share one DispId, forming a single COM property.
    /// </summary>
    [ComImport()]
    [Guid("48D56815-93D4-4C7B-97D1-0FCF4A3D4FD4")]
    [TypeLibType(((short)(4304)))]
    public interface _CPYEmpEFTBankForm {

        /// <summary>
        /// As in the collection interface, these three entries keep the vtable slots ahead of the
        /// accessors and must stay in place.
        /// </summary>
        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743808)]
        void Missing7();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743809)]
        void Missing8();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743810)]
        void Missing9();
        
        [DispId(1745027076)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_EmpEFTBankObject();
        
        /// <summary>
        /// The setter takes the value by ref with In and Out, so the component can replace the
        /// caller's reference during the call.
        /// </summary>
        [DispId(1745027076)]
        void set_EmpEFTBankObject(
            [In(), Out(), MarshalAs(UnmanagedType.Interface)] ref IBBDataObject value);
        
        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataCollection get_EmpEFTBankCollection();
        
        [DispId(1745027075)]
        void set_EmpEFTBankCollection(
            [In(), Out(), MarshalAs(UnmanagedType.Interface)] ref IBBDataCollection value);
        
        [DispId(1610809355)]
        void CloseDown();
        
        /// <summary>
        /// Takes only the session context, whereas _CPYEmpEmrContactForm's Init also takes a data
        /// object.
        /// </summary>
        [DispId(1610809356)]
        void Init(
            [In(), MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        
        /// <summary>
        /// bModal defaults to false through DefaultParameterValue; the form to center on crosses as
        /// IDispatch and the move server as an interface pointer, both by ref so that changed
        /// references come back to the caller.
        /// </summary>
        [DispId(1610809358)]
        void ShowForm(
            [In(), Optional(), DefaultParameterValue(false)] bool bModal, 
            [In(), Out(), MarshalAs(UnmanagedType.IDispatch), Optional()] ref object oFormToCenterOn, 
            [In(), Optional()] bool bDoNotCloseDataObject, 
            [In(), Out(), MarshalAs(UnmanagedType.Interface), Optional()] ref IBBMoveServer oMoveServer);
        
        /// <summary>
        /// Returns a bool from the form, with the form to center on passed by ref as IDispatch.
        /// </summary>
        [DispId(1610809359)]
        bool ShowFormOKCancel(
            [In(), Out(), MarshalAs(UnmanagedType.IDispatch), Optional()] ref object oFormToCenterOn);
    }

    /// <summary>
    /// Same shape as _CPYEmpEFTBankForm: a data object and a data collection exposed through paired
    /// get_ and set_ accessors.
    /// </summary>
    [ComImport()]
    [Guid("9F9A4D58-9D4E-4A9A-AED0-D38647033012")]
    [TypeLibType(((short)(4304)))]
    public interface _CPYEmpEmrContactForm {

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743808)]
        void Missing7();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743809)]
        void Missing8();

        [PreserveSig()]
        [TypeLibFunc(((short)(1)))]
        [DispId(1610743810)]
        void Missing9();
        
        [DispId(1745027076)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_EmpEmerContactObject();
        
        [DispId(1745027076)]
        void set_EmpEmerContactObject(
            [In(), Out(), MarshalAs(UnmanagedType.Interface)] ref IBBDataObject value);
        
        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataCollection get_EmpEmerContactCollection();
        
        [DispId(1745027075)]
        void set_EmpEmerContactCollection(
            [In(), Out(), MarshalAs(UnmanagedType.Interface)] ref IBBDataCollection value);
        
        [DispId(1610809353)]
        void CloseDown();
        
        /// <summary>
        /// The data object is passed by ref with In and Out, so the reference the caller holds may
        /// be replaced when Init returns.
        /// </summary>
        [DispId(1610809354)]
        void Init(
            [In(), MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, 
            [In(), Out(), MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oEmployee);
        
        /// <summary>
        /// Same parameter list as the other form's ShowForm; only the DispId differs.
        /// </summary>
        [DispId(1610809356)]
        void ShowForm(
            [In(), Optional(), DefaultParameterValue(false)] bool bModal, 
            [In(), Out(), MarshalAs(UnmanagedType.IDispatch), Optional()] ref object oFormToCenterOn, 
            [In(), Optional()] bool bDoNotCloseDataObject, 
            [In(), Out(), MarshalAs(UnmanagedType.Interface), Optional()] ref IBBMoveServer oMoveServer);
        
        [DispId(1610809357)]
        bool ShowFormOKCancel(
            [In(), Out(), MarshalAs(UnmanagedType.IDispatch), Optional()] ref object oFormToCenterOn);
    }
}
