/*
 * Declares four COM interfaces that .NET code uses to call into an external component: one item
 * object with an indexed integer property, two enumerable collections, and a form object with two
 * object-valued properties. None of them has a managed implementation. Every call is forwarded by
 * the runtime's interop layer to the COM object that backs the reference. The managed side keeps
 * no state of its own. Declaration order inside each interface matters, because each member is
 * bound to the vtable slot given by its position.
 */
namespace NORLETEC
{
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dual, dispatchable and non-extensible interface, so it can be called through its vtable or
    /// through IDispatch using the DispId values below. Callers cannot add members at run time. The
    /// Guid is the interface identifier used when the runtime queries the COM object for this
    /// interface, so it must match the component exactly.
    /// </summary>
    [ComImport]
    [Guid("440BE042-BEC1-4598-9112-DF42F89EFA49")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYLocalTaxRate
    {
        /// <summary>
        /// The twelve restricted void methods, Missing7 through Missing18, are kept only so that
        /// later members fall into the correct vtable slots. Removing or reordering any of them
        /// would shift get_StaticEntryField onto a different native method. PreserveSig means
        /// nothing is done with a returned HRESULT.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing7();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743809)]
        void Missing8();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743810)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing9();
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing10();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743812)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743813)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing12();
        [DispId(1610743814)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing13();
        [DispId(1610743815)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing14();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743816)]
        void Missing15();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743817)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing16();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743818)]
        void Missing17();
        [DispId(1610743819)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing18();
        /// <summary>
        /// Getter of an indexed property, keyed by a value of the EPYLOCALTAXRATESFields enum and
        /// returning a 32-bit integer. C# does not see it as a property, so callers invoke
        /// get_StaticEntryField(field) directly. A failing HRESULT is raised as a COMException
        /// because PreserveSig is absent.
        /// </summary>
        [DispId(1745027120)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.I4)]
        int get_StaticEntryField([In] EPYLOCALTAXRATESFields lFieldConstant);
        /// <summary>
        /// Setter paired with the getter above. It shares the same DispId, and IDispatch tells the
        /// two apart by invoke kind. The enum key comes first and the new integer value second.
        /// </summary>
        [DispId(1745027120)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_StaticEntryField([In] EPYLOCALTAXRATESFields lFieldConstant, [MarshalAs(UnmanagedType.I4), In] int __MIDL_3688);
    }

    /// <summary>
    /// DefaultMember("Item") together with Item's DispId of 0 makes Item the default member, so
    /// late-bound callers can index the collection directly. Inheriting IEnumerable allows foreach
    /// over the collection through GetEnumerator.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("3BE2FF8F-7D13-4DB5-B09D-7A4233676BFD")]
    [DefaultMember("Item")]
    [ComImport]
    public interface _CPYLocalTaxRates : IEnumerable
    {
        /// <summary>
        /// Twelve restricted slot-filling methods, matching those on _CPYLocalTaxRate. They must
        /// stay in this order so that Add and the members after it bind to their intended vtable
        /// entries.
        /// </summary>
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing7();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743809)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing8();
        [DispId(1610743810)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing9();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing10();
        [DispId(1610743812)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743813)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing12();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743814)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing13();
        [DispId(1610743815)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing14();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743816)]
        void Missing15();
        [DispId(1610743817)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing16();
        [DispId(1610743818)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing17();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743819)]
        void Missing18();
        /// <summary>
        /// Returns a new CPYLocalTaxRate from the COM object. The result is marshalled as an
        /// interface pointer, and no parameters are taken.
        /// </summary>
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYLocalTaxRate Add();
        /// <summary>
        /// Declared as a method rather than a property, so callers write Count(). The result is a
        /// plain 32-bit integer.
        /// </summary>
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int Count();
        /// <summary>
        /// Takes a 32-bit id and returns a bool reporting the COM object's answer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        bool IsMember([MarshalAs(UnmanagedType.I4), In] int lID);
        /// <summary>
        /// The VARIANT index lets callers pass any type the COM side accepts, for example an int
        /// position or a string key. Values the object rejects come back as a COMException.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYLocalTaxRate Item([MarshalAs(UnmanagedType.Struct), In] object vIndex);
        /// <summary>
        /// Returns a VARIANT boxed as object. Its actual runtime type depends on what the COM
        /// object puts in it, so callers must check it before casting.
        /// </summary>
        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM. The EnumeratorToEnumVariantMarshaler wraps the
        /// returned IEnumVARIANT as a managed IEnumerator, which is what makes foreach work on this
        /// collection.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", MarshalCookie = "")]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IEnumerator GetEnumerator();
        /// <summary>
        /// Accepts either an object or a key inside a VARIANT. Which forms are valid is decided by
        /// the COM object, and a rejected argument surfaces as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        void Remove([MarshalAs(UnmanagedType.Struct), In] object vObjectOrKey);
        /// <summary>
        /// The three transaction methods take no arguments and return nothing. Any failure they
        /// report is seen only as an exception thrown by the interop layer.
        /// </summary>
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BeginCollectionTransaction();
        [DispId(1610809371)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommitCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        void RollbackCollectionTransaction();
        /// <summary>
        /// The two optional in/out parameters are passed by reference, so the COM object can write
        /// a bbCantSaveReasons value and a BSTR message back into the caller's variables. The bool
        /// return is marshalled as VARIANT_BOOL, where -1 means true and 0 means false.
        /// </summary>
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CanAdd([In, Out, Optional, MarshalAs(UnmanagedType.I4)] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDeniedMsg);
        /// <summary>
        /// Same pattern as CanAdd, with an extra leading 32-bit lParentID passed by value before
        /// the two in/out denial parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809383)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool CanLoad([MarshalAs(UnmanagedType.I4), In] int lParentID, [MarshalAs(UnmanagedType.I4), In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDeniedMsg);
        [DispId(1610809384)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool CanBeDeleted([In, MarshalAs(UnmanagedType.I4), Optional, Out] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDeniedMsg);
        [DispId(1610809385)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool CanBeSaved([Optional, In, Out, MarshalAs(UnmanagedType.I4)] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDeniedMsg);
    }

    /// <summary>
    /// Collection interface with the same default-member and enumeration setup as
    /// _CPYLocalTaxRates. Its members sit at different DispIds and it has fewer filler slots, so
    /// the two interfaces cannot be swapped for one another.
    /// </summary>
    [ComImport]
    [Guid("7DC8E17F-B42E-42B5-88BF-D085E8AEA16E")]
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYLocalTaxes : IEnumerable
    {
        /// <summary>
        /// Only six restricted slot-fillers here, Missing7 through Missing12. Add therefore
        /// occupies an earlier vtable slot than it does in _CPYLocalTaxRates.
        /// </summary>
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing7();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743809)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing8();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743810)]
        void Missing9();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743811)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing10();
        [DispId(1610743812)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing11();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743813)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing12();
        /// <summary>
        /// Returns a new CPYLocalTax interface pointer from the COM object. It takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYLocalTax Add();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        int Count();
        /// <summary>
        /// oSessionContext and oParent are passed by reference as in/out, so the COM object may
        /// replace the caller's references when the call returns. bShowAllLocalTaxes defaults to
        /// false when omitted, while sState and sCriteriaForEffectiveLocals are marshalled as
        /// BSTRs.
        /// </summary>
        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([MarshalAs(UnmanagedType.Interface), In, Out] ref IBBSessionContext oSessionContext, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent, [MarshalAs(UnmanagedType.BStr), Optional, In] string sState, [In, Optional, DefaultParameterValue(false), MarshalAs(UnmanagedType.VariantBool)] bool bShowAllLocalTaxes, [MarshalAs(UnmanagedType.BStr), In, Optional] string sCriteriaForEffectiveLocals);
        /// <summary>
        /// The default member at DispId 0 takes a VARIANT index and returns a CPYLocalTax. Its
        /// marshalling matches the Item method on the rate collection.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYLocalTax Item([MarshalAs(UnmanagedType.Struct), In] object vIndex);
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        /// <summary>
        /// DISPID_NEWENUM enumerator, exposed as an IEnumerator through the same custom marshaler
        /// used by _CPYLocalTaxRates.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", MarshalCookie = "")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        IEnumerator GetEnumerator();
        /// <summary>
        /// The single VARIANT argument carries whatever identifying value the COM object accepts
        /// for removal.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([MarshalAs(UnmanagedType.Struct), In] object vStatusOrKey);
        /// <summary>
        /// Void call with no arguments. Any error it reports reaches the caller only as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        void CloseDown();
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BeginCollectionTransaction();
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommitCollectionTransaction();
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RollbackCollectionTransaction();
        /// <summary>
        /// The four Can* methods here share the signature shape of the rate collection: optional
        /// by-reference reason and message, plus a VARIANT_BOOL result. Only their DispIds differ.
        /// </summary>
        [DispId(1610809371)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CanAdd([Optional, MarshalAs(UnmanagedType.I4), In, Out] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(1610809372)]
        bool CanLoad([MarshalAs(UnmanagedType.I4), In] int lParentID, [Optional, Out, In, MarshalAs(UnmanagedType.I4)] ref bbCantSaveReasons lDeniedReason, [Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string sDeniedMsg);
        [DispId(1610809373)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeDeleted([Optional, MarshalAs(UnmanagedType.I4), Out, In] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(1610809374)]
        bool CanBeSaved([Optional, Out, In, MarshalAs(UnmanagedType.I4)] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        /// <summary>
        /// Maps one 32-bit id to another 32-bit id returned by the COM object. Both values are
        /// marshalled as I4.
        /// </summary>
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetStateTaxIDForLocalTax([MarshalAs(UnmanagedType.I4), In] int lLocalTaxId);
    }

    /// <summary>
    /// Form interface with three restricted filler slots before its first real member. Its two
    /// object-valued properties are exposed as explicit get_/set_ method pairs rather than as C#
    /// properties.
    /// </summary>
    [ComConversionLoss]
    [Guid("BB4E2EFA-2CB0-4A49-9855-81CE45F9E008")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface _CPYLocalWizardform
    {
        /// <summary>
        /// Missing7 through Missing9 reserve the first three slots. Keep them in place so that
        /// get_LocalTaxObject binds to the correct vtable entry.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        void Missing7();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743809)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing8();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743810)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing9();
        /// <summary>
        /// Getter that returns the object as an IBBDataObject interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_LocalTaxObject();
        /// <summary>
        /// The setter takes its value by in/out reference, so the caller must pass a variable, and
        /// the COM object can write a different reference back into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        [SpecialName]
        void set_LocalTaxObject([MarshalAs(UnmanagedType.Interface), In, Out] ref IBBDataObject __MIDL_3868);
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        /// <summary>
        /// Receives the session context by value as an interface pointer, unlike the by-reference
        /// context passed to _CPYLocalTaxes.Init.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        void Init([MarshalAs(UnmanagedType.Interface), In] IBBSessionContext oSC);
        /// <summary>
        /// bModal defaults to false. oFormToCenterOn is marshalled as an IDispatch, and together
        /// with oMoveServer it is passed by reference, so both may be changed by the call.
        /// bDoNotCloseDataObject is optional and carries no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        void ShowForm([Optional, DefaultParameterValue(false), MarshalAs(UnmanagedType.VariantBool), In] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [Optional, In, MarshalAs(UnmanagedType.VariantBool)] bool bDoNotCloseDataObject, [MarshalAs(UnmanagedType.Interface), In, Out, Optional] ref IBBMoveServer oMoveServer);
        /// <summary>
        /// Returns a VARIANT_BOOL decided by the COM object. The optional form to center on is
        /// passed by reference as an IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(1610809357)]
        bool ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        /// <summary>
        /// Getter and setter share DispId 1745027072, in the same pattern as LocalTaxObject. The
        /// property name starts with a lowercase letter, so callers must write get_stateTaxObject
        /// exactly as declared.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_stateTaxObject();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        void set_stateTaxObject([MarshalAs(UnmanagedType.Interface), In, Out] ref IBBDataObject __MIDL_3871);
    }
}
