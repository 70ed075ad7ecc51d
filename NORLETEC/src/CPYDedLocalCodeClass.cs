    /*
     * Binds managed code to a COM coclass so that creating the type and calling any member goes
     * through the runtime's COM interop rather than managed bodies. The class holds no fields and
     * every member is extern with InternalCall, so all state lives in the COM object and each call
     * is marshalled to it. Strings travel as BSTR, object results as VARIANT, and a failing
     * HRESULT is raised as an exception except where PreserveSig is set. Several methods appear
     * both publicly and as explicit interface implementations, so which slot is called depends on
     * the reference type the caller holds.
     */
    namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the class identifier the runtime uses to create the COM object when the class is
    /// constructed; ClassInterfaceType.None exposes no extra class interface, so callers see only
    /// the interfaces listed here.
    /// </summary>
    [ComImport, Guid("2A3E6665-6B51-4011-A67C-995342CD6901"), ClassInterface(ClassInterfaceType.None)]
    public class CPYDedLocalCodeClass : _CPYDedLocalCode, CPYDedLocalCode, IBBUIConfirmed, IBBWarningRule, IBBMetaField, IBBDataObject, IBBSpecificRule, IBBImport, IBBGACD, IBBPermissionInfo
    {
        /// <summary>
        /// DispId 0 marks the default member for late-bound callers, so indexing a dispatch
        /// reference with a field constant reaches this get/set pair; from C# it is reachable only
        /// through an IBBDataObject reference because it is an explicit implementation.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Missing7 through Missing33 carry consecutive dispatch ids 0x60020000 to 0x6002001a, 27
        /// methods in all, and are flagged restricted, so type-library browsers and scripting
        /// clients do not list them. PreserveSig keeps the native signature as written, so the
        /// runtime turns no HRESULT into an exception here; with a void return the caller learns
        /// nothing about success.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020000)]
        public virtual extern void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020001)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020002)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020003)]
        public virtual extern void Missing10();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020004)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020005)]
        public virtual extern void Missing12();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020006)]
        public virtual extern void Missing13();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020007)]
        public virtual extern void Missing14();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020008)]
        public virtual extern void Missing15();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020009)]
        public virtual extern void Missing16();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000a)]
        public virtual extern void Missing17();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000b)]
        public virtual extern void Missing18();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000c)]
        public virtual extern void Missing19();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000d)]
        public virtual extern void Missing20();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000e)]
        public virtual extern void Missing21();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000f)]
        public virtual extern void Missing22();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020010)]
        public virtual extern void Missing23();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020011)]
        public virtual extern void Missing24();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020012)]
        public virtual extern void Missing25();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020013)]
        public virtual extern void Missing26();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020014)]
        public virtual extern void Missing27();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020015)]
        public virtual extern void Missing28();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020016)]
        public virtual extern void Missing29();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020017)]
        public virtual extern void Missing30();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020018)]
        public virtual extern void Missing31();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020019)]
        public virtual extern void Missing32();
        /// <summary>
        /// Missing33 ends the restricted run at 0x6002001a; the members after it use other dispatch
        /// id ranges or none at all.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002001a)]
        public virtual extern void Missing33();
        /// <summary>
        /// Getter and setter share DispId 0x68030040, as a COM property get/put pair does, so
        /// late-bound access treats them as one indexed property keyed by an
        /// EPYCOMPTYPESLOCALCODEFields value.
        /// </summary>
        [DispId(0x68030040), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_StaticEntryField([In] EPYCOMPTYPESLOCALCODEFields lFieldConstant);
        /// <summary>
        /// __MIDL_3506 is the int being assigned to the field chosen by lFieldConstant.
        /// </summary>
        [DispId(0x68030040), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_StaticEntryField([In] EPYCOMPTYPESLOCALCODEFields lFieldConstant, [In] int __MIDL_3506);
        /// <summary>
        /// CanAdd, CanBeDeleted, CanBeSaved and CanLoad return a bool and take lDeniedReason and
        /// sDeniedMsg as optional in/out references, so the COM object can write a reason code and
        /// a BSTR message back into the caller's variables; the managed side adds no check of its
        /// own.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        public virtual extern bool CanAdd([In, Optional, Out] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        public virtual extern bool CanBeDeleted([In, Optional, Out] ref bbCantSaveReasons lDeniedReason, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        public virtual extern bool CanBeSaved([Optional, Out, In] ref bbCantSaveReasons lDeniedReason, [Optional, Out, MarshalAs(UnmanagedType.BStr), In] ref string sDeniedMsg);
        /// <summary>
        /// CanLoad differs from the other three checks by taking lID as an input ahead of the two
        /// in/out references.
        /// </summary>
        [DispId(0x60030045), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Count, Description and Valid are the public rule members; Description and Valid take an
        /// lRuleNumber, and Valid can hand back lInvalidField through its optional reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber, [In, Optional, Out] ref int lInvalidField);
        /// <summary>
        /// Marshalled as a VARIANT (UnmanagedType.Struct), so the returned object may be any boxed
        /// type the COM object chooses for the given field.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string get_Name([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_Required([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        /// <summary>
        /// Maps a BSTR name to an int; the per-field members in this class all take their field as
        /// an int lFieldConstant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        /// <summary>
        /// In the UserRequired, UserHidden, UserLookup and DisplayText get/set pairs, each setter's
        /// __MIDL parameter is the new value for the field named by lFieldConstant, and DisplayText
        /// passes it as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        /// <summary>
        /// Save takes no arguments and returns nothing; since PreserveSig is not set, a failing
        /// HRESULT from the COM object reaches the caller as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        /// <summary>
        /// Unlike the single-argument getters around it, this check takes both a field constant and
        /// an EBBFieldProperties value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        /// <summary>
        /// Keyed by lChildID rather than by a field constant, and returned as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        /// <summary>
        /// Optional with DefaultParameterValue(false), so a caller writing QuickView() passes
        /// bNonModal as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In, Optional, DefaultParameterValue(false)] bool bNonModal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();
        /// <summary>
        /// Flagged restricted and hidden, so type-library tools and late-bound clients do not list
        /// CloseDown, yet managed code holding the class reference can still call it.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// The class keeps no fields, so nothing on the managed side links Begin, Commit and
        /// Rollback; any required pairing or order of these calls is kept, if at all, by the COM
        /// object they dispatch to.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
        /// <summary>
        /// Explicit IBBSpecificRule implementations with the same signatures as the public Count,
        /// Description and Valid; a call through an IBBSpecificRule reference dispatches through
        /// that interface, while a call on the class reference uses the public members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern int IBBSpecificRule.Count();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern string IBBSpecificRule.Description([In] int lRuleNumber);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBSpecificRule.Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        /// <summary>
        /// PrepareForSave and Save are separate entry points; nothing in this class calls one
        /// before the other, so any order between them is left to the caller and the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();
        /// <summary>
        /// Returns a VARIANT chosen by an EImportProperties value rather than by a field constant.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        /// <summary>
        /// IsImportField, IsGACDField and GACDAvailableOptions take the same int field constant as
        /// the metadata getters above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
        /// <summary>
        /// Explicit IBBPermissionInfo versions of the four permission checks, with the same
        /// parameters as the public ones but reached only through an IBBPermissionInfo reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([Optional, Out, In] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([In, Optional, Out] ref bbCantSaveReasons lDeniedReason, [Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// The parameter attributes here list In, Out, Optional and MarshalAs in a different order
        /// than the public CanAdd, which has no effect on how the arguments are marshalled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([Optional, Out, In] ref bbCantSaveReasons lDeniedReason, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    }
}
