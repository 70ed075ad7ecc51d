/*
 * Declares a COM-imported class with no managed bodies: every member is extern with InternalCall,
 * so the runtime forwards each call to the COM object created from the class GUID. The members
 * cover permission checks for a record, per-field metadata, a default indexer for reading and
 * writing field values, import properties, numbered rules, and a run of restricted entries.
 * Per-field members are keyed by an int field constant. FieldNumberFromName and
 * get_SpecialFieldNumber each return an int that can serve as that key. The permission checks
 * return a bool and pass a denial reason and message back through optional ref arguments.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterface with value 0 is ClassInterfaceType.None, so no class interface is generated
    /// and members are reached through the listed interfaces. With ComImport and Guid, using new
    /// asks COM to create the object for that CLSID, which throws a COMException if no server is
    /// registered for it.
    /// </summary>
    [ClassInterface((short) 0), ComImport, Guid("72F6DAA8-75AF-4D17-90B7-BB3ED55324F7")]
    public class CPYEmpAPlanDetailClass : _CPYEmpAPlanDetail, CPYEmpAPlanDetail, IBBPermissionInfo, IBBDataObject, IBBUIConfirmed, IBBImport, IBBMetaField, IBBSpecificRule, IBBGACD
    {
        /// <summary>
        /// Explicit IBBDataObject indexer with DispId 0, which makes it the default member for
        /// late-bound callers. The int selects the field and the value travels as an object, so a
        /// setter value must be a type the COM side accepts for that field.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// TypeLibFunc flag 1 is FRestricted, and PreserveSig with a void return means no HRESULT
        /// from the call is turned into an exception. The entries from here down share both traits
        /// and take consecutive DispIds, 0x60020000 for this one.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020000), TypeLibFunc((short) 1)]
        public virtual extern void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020001), TypeLibFunc((short) 1)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020002)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020003), TypeLibFunc((short) 1)]
        public virtual extern void Missing10();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020004)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020005)]
        public virtual extern void Missing12();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020006)]
        public virtual extern void Missing13();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020007)]
        public virtual extern void Missing14();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020008), TypeLibFunc((short) 1)]
        public virtual extern void Missing15();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020009), TypeLibFunc((short) 1)]
        public virtual extern void Missing16();
        /// <summary>
        /// The run continues unchanged, one DispId higher per entry, with no arguments and no
        /// result.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000a), TypeLibFunc((short) 1)]
        public virtual extern void Missing17();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000b), TypeLibFunc((short) 1)]
        public virtual extern void Missing18();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x6002000c)]
        public virtual extern void Missing19();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000d), TypeLibFunc((short) 1)]
        public virtual extern void Missing20();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000e), TypeLibFunc((short) 1)]
        public virtual extern void Missing21();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x6002000f)]
        public virtual extern void Missing22();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020010), TypeLibFunc((short) 1)]
        public virtual extern void Missing23();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020011)]
        public virtual extern void Missing24();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020012), TypeLibFunc((short) 1)]
        public virtual extern void Missing25();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020013), TypeLibFunc((short) 1)]
        public virtual extern void Missing26();
        /// <summary>
        /// Last of the restricted run, at DispId 0x60020014, twenty-one entries after the first.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020014)]
        public virtual extern void Missing27();
        /// <summary>
        /// Getter half of one indexed property, sharing DispId 0x6803003b with the setter below. It
        /// takes the typed field enum rather than a plain int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803003b), SpecialName]
        public virtual extern int get_StaticEntryField([In] EPYEMPLOYEEATTENDANCEPLANDETAILSFields lFieldConstant);
        /// <summary>
        /// Setter half of the same property. The second argument is the int value to store for the
        /// given enum field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803003b), SpecialName]
        public virtual extern void set_StaticEntryField([In] EPYEMPLOYEEATTENDANCEPLANDETAILSFields lFieldConstant, [In] int __MIDL_4449);
        /// <summary>
        /// Both ref arguments are optional. The bool is the answer, and the reason and BStr message
        /// are written back only through the refs the caller passes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003d)]
        public virtual extern bool CanAdd([Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [In, Optional, MarshalAs(UnmanagedType.BStr), Out] ref string sDeniedMsg);
        /// <summary>
        /// Same contract as CanAdd: a bool answer, with the reason and message returned through
        /// optional refs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        public virtual extern bool CanBeDeleted([In, Optional, Out] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003f)]
        public virtual extern bool CanBeSaved([Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Unlike the other checks, this one takes the record ID as an input before the two
        /// optional out-style refs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030040)]
        public virtual extern bool CanLoad([In] int lID, [Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// A call made through an IBBPermissionInfo reference binds to these explicit declarations,
        /// not to the public virtual versions above, even though the signatures match.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([In, Optional, Out] ref bbCantSaveReasons lDeniedReason, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [Optional, Out, MarshalAs(UnmanagedType.BStr), In] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([In, Optional, Out] ref bbCantSaveReasons lDeniedReason, [In, Optional, MarshalAs(UnmanagedType.BStr), Out] ref string sDeniedMsg);
        /// <summary>
        /// Omitting the argument passes false for bNonModal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] bool bNonModal = false);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();
        /// <summary>
        /// TypeLibFunc 0x41 combines FRestricted (0x1) and FHidden (0x40), so this method is hidden
        /// as well as restricted in the type library.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x41)]
        public virtual extern void CloseDown();
        /// <summary>
        /// Takes one field constant, the same int key the indexer and metadata getters use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// This and the two methods after it take and return nothing, so any pending field state
        /// they work on is held by the COM object itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();
        /// <summary>
        /// UnmanagedType.Struct on an object return marshals a VARIANT, so the managed type of the
        /// result depends on which import property is asked for.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        /// <summary>
        /// Keyed by a child ID rather than a field constant. The result comes back as a BStr
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        /// <summary>
        /// Also returned as a VARIANT, so the boxed type depends on the field.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)][MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        /// <summary>
        /// Maps an EBBSpecialFields value to an int field number, which can then be passed to the
        /// per-field getters.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern string get_Name([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_Required([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        /// <summary>
        /// Looks up a field number from its name given as a BStr, giving another way to get the int
        /// key that the indexer takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        /// <summary>
        /// SpecialName marks this get_/set_ pair as accessors of one indexed property. C# cannot
        /// declare that property directly, so callers invoke the methods. The same holds for the
        /// UserHidden, UserLookup and DisplayText pairs.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        /// <summary>
        /// Takes no arguments and returns nothing, so a failed save can only surface as an
        /// exception from the COM call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        /// <summary>
        /// Both numeric bounds come back as 32-bit ints, so a field's limits are expressed within
        /// the int range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        /// <summary>
        /// Takes a second key, an EBBFieldProperties value, so the answer is given per field and
        /// per property of that field.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        /// <summary>
        /// Returns how many rules Description and Valid can be asked about.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string Description([In] int lRuleNumber);
        /// <summary>
        /// The optional ref lInvalidField carries back an int field number alongside the bool
        /// result. The rule is chosen by lRuleNumber.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber, [Optional, Out, In] ref int lInvalidField);
        /// <summary>
        /// Per-field bool keyed by the same field constant as the metadata getters.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);
        /// <summary>
        /// Returns a plain int for the field rather than an enum, so callers must interpret the
        /// value themselves.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
    }
}
