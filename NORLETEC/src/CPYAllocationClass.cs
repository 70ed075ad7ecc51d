/*
 * Exposes a COM class to .NET as a managed type, so .NET code can create it and call into it.
 * Every member is an extern declaration with no managed body, and the runtime's COM interop routes
 * each call to the native object. The members cover several jobs: field values and foreign-key
 * lookups by field constant, field metadata and per-user display settings, validation and rules,
 * saving and field transactions, import settings, and permission checks. Most calls take an int
 * field constant, which ties the groups together. The same constant read through get_Name or
 * FieldNumberFromName can be used for value, metadata and validation calls.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport together with the Guid means that creating this class with new makes the runtime
    /// create the COM object registered under that CLSID, not a managed object.
    /// ClassInterfaceType.None means no class interface is generated, so COM callers reach the
    /// object only through the interfaces listed after the colon.
    /// </summary>
    [Guid("59E66D7E-494F-4A93-A039-B3E920B1C998"), ComImport, ClassInterface(ClassInterfaceType.None)]
    public class CPYAllocationClass : _CPYAllocation, CPYAllocation, IBBFKDataHelper, IBBMetaField, IBBDataObject, IBBSpecificRule, IBBImport, IBBImportBrowseField, IBBUIConfirmed, IBBPermissionInfo
    {
        /// <summary>
        /// This is the explicit IBBDataObject indexer, so it is only reachable through an
        /// IBBDataObject reference. DispId 0 makes it the default member for late-bound callers.
        /// The int selects the field, and get and set read or write that field's value as an
        /// object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Missing7 through Missing33 take consecutive dispatch IDs from 0x60020000 to 0x6002001a.
        /// Each is flagged restricted and has no parameters or result. PreserveSig on a void method
        /// keeps the runtime from turning a failure HRESULT into an exception, so a failure in any
        /// of them goes unreported to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020000), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020001)]
        public virtual extern void Missing8();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020002), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020003)]
        public virtual extern void Missing10();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020004)]
        public virtual extern void Missing11();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020005), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing12();
        [DispId(0x60020006), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing13();
        [DispId(0x60020007), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing14();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020008), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing15();
        [DispId(0x60020009), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing16();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000a)]
        public virtual extern void Missing17();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000b), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing18();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000c), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing19();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000d)]
        public virtual extern void Missing20();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000e), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing21();
        [DispId(0x6002000f), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing22();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020010)]
        public virtual extern void Missing23();
        [DispId(0x60020011), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing24();
        [DispId(0x60020012), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing25();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020013)]
        public virtual extern void Missing26();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020014), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing27();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020015), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing28();
        [DispId(0x60020016), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing29();
        [DispId(0x60020017), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing30();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020018)]
        public virtual extern void Missing31();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020019), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing32();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002001a)]
        public virtual extern void Missing33();
        /// <summary>
        /// This public Validate has DispId 0x6003005d and is separate from the explicit
        /// IBBDataObject.Validate declared further down. Which one runs depends on whether the
        /// caller holds the class type or the interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005d)]
        public virtual extern void Validate();
        /// <summary>
        /// The getter and setter share DispId 0x68030000, which makes them one COM property named
        /// AttRec.
        /// </summary>
        [SpecialName, DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_AttRec();
        /// <summary>
        /// The setter takes the bool by reference, so the native side can write a value back into
        /// the caller's variable.
        /// </summary>
        [DispId(0x68030000), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_AttRec([In, Out] ref bool __MIDL_2984);
        /// <summary>
        /// The value travels as a VARIANT through the ref object. The same field constant and
        /// translation type given to get_FieldValue read the value back.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0925);
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        /// <summary>
        /// Check this first: get_FKMetaObjectID and get_FKObjectFieldConstant describe the target
        /// of a foreign key and only make sense for a field where this returns true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);
        /// <summary>
        /// This returns a field constant belonging to the foreign object, not to this one. It
        /// depends on the translation type, so two translation types can name different target
        /// fields.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        /// <summary>
        /// The default comes back as a VARIANT, so its runtime type depends on the field.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        /// <summary>
        /// This returns an int field number for the given EBBSpecialFields value, to be used like
        /// any other field constant.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_Required([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        /// <summary>
        /// This maps a field name to its field constant, the reverse of get_Name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        /// <summary>
        /// The User* getters and setters work in pairs keyed by field constant. Each setter takes
        /// the new flag, and its getter reads it back.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        /// <summary>
        /// Display text is marshalled as a BSTR in both directions. set_DisplayText changes the
        /// text that this getter later returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        /// <summary>
        /// Save has no result. CanBeSaved and PrepareForSave are separate calls that a caller can
        /// make beforehand.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        /// <summary>
        /// The minimum and maximum numeric limits are both ints, so a field's allowed range is read
        /// with two calls using the same field constant.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        /// <summary>
        /// This asks about one property of a field, given by eFieldProperty, while get_UserCanEdit
        /// asks about the field as a whole.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        /// <summary>
        /// With the default false the call passes bNonModal as false. Pass true to request the
        /// non-modal form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] bool bNonModal = false);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataObject.Validate();
        /// <summary>
        /// This is flagged both hidden and restricted, so type-library browsers and late-bound
        /// scripts do not see it.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// Begin, Commit and Rollback are three separate calls. Nothing here pairs them, so the
        /// caller must end each Begin with exactly one Commit or Rollback.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
        /// <summary>
        /// Count, Description and Valid form the rule interface. Count gives the number of rules,
        /// and the other two take a rule number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string Description([In] int lRuleNumber);
        /// <summary>
        /// lInvalidField is an optional ref int. When it is passed, the native side can report
        /// through it which field broke the rule.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        /// <summary>
        /// PrepareForSave is declared apart from Save and CanBeSaved, and nothing here calls it
        /// automatically before saving.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        /// <summary>
        /// Both out values are optional refs. A caller can omit them and use only the bool, or pass
        /// them to get the reason code and BSTR message when the answer is false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeDeleted([In, Optional, Out] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        /// <summary>
        /// CanLoad differs from the other permission checks by taking the ID of the record to test.
        /// Its reason and message parameters work the same way as in CanBeSaved.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanLoad([In] int lID, [In, Optional, Out] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// CanAdd reports its refusal through the same optional reason and message pair used by
        /// CanBeSaved and CanBeDeleted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    }
}
