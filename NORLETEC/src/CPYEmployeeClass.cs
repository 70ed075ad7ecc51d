#pragma warning disable 1591

namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The class ID COM uses to find and create the object. Changing it makes new instances resolve
    /// to a different registered class, or fail to be created at all.
    /// </summary>
    [Guid("9F662F16-7CD4-442F-A6B7-CCADB8055DC7")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class CPYEmployeeClass : _CPYEmployee, CPYEmployee, IBBTopObject, IBBUIConfirmed, IBBDataObject, IBBPropBag, IBBWarningRule, IBBFieldDefer, IBBImport, IBBGACD, IBBSpecificRule, IBBPermissionInfo, IBBFKDataHelper, IBBFieldsDefaults, IBBTopLockable, IBBMetaField, IBBPYEmployeeEx
    {
        /// <summary>
        /// DispId 0 is the COM default member, so late-bound callers reach this integer-keyed
        /// indexer without naming it. Because it is an explicit implementation, C# code must cast
        /// to IBBDataObject before it can write `obj[field]`.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Starts a run of 69 parameterless members, Missing7 through Missing75, with consecutive
        /// DispIds 0x60020000 to 0x60020044. FRestricted hides each of them from scripting clients.
        /// PreserveSig with a void return means any failure code the COM side reports for these
        /// calls is dropped, not thrown.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020000), PreserveSig]
        public virtual extern void Missing7();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020001), PreserveSig]
        public virtual extern void Missing8();
        [DispId(0x60020002), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing9();
        [DispId(0x60020003), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing10();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020004), PreserveSig]
        public virtual extern void Missing11();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020005), PreserveSig]
        public virtual extern void Missing12();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020006), PreserveSig]
        public virtual extern void Missing13();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020007), PreserveSig]
        public virtual extern void Missing14();
        [DispId(0x60020008), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing15();
        [DispId(0x60020009), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing16();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000a), PreserveSig]
        public virtual extern void Missing17();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000b), PreserveSig]
        public virtual extern void Missing18();
        [DispId(0x6002000c), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing19();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000d), PreserveSig]
        public virtual extern void Missing20();
        [DispId(0x6002000e), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing21();
        [DispId(0x6002000f), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing22();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020010), PreserveSig]
        public virtual extern void Missing23();
        [DispId(0x60020011), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing24();
        [DispId(0x60020012), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing25();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020013), PreserveSig]
        public virtual extern void Missing26();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020014), PreserveSig]
        public virtual extern void Missing27();
        [DispId(0x60020015), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing28();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020016), PreserveSig]
        public virtual extern void Missing29();
        [DispId(0x60020017), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing30();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020018), PreserveSig]
        public virtual extern void Missing31();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020019), PreserveSig]
        public virtual extern void Missing32();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002001a), PreserveSig]
        public virtual extern void Missing33();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002001b), PreserveSig]
        public virtual extern void Missing34();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002001c), PreserveSig]
        public virtual extern void Missing35();
        [DispId(0x6002001d), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing36();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002001e), PreserveSig]
        public virtual extern void Missing37();
        [DispId(0x6002001f), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing38();
        [DispId(0x60020020), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing39();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020021), PreserveSig]
        public virtual extern void Missing40();
        [DispId(0x60020022), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing41();
        [DispId(0x60020023), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing42();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020024), PreserveSig]
        public virtual extern void Missing43();
        [DispId(0x60020025), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing44();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020026), PreserveSig]
        public virtual extern void Missing45();
        [DispId(0x60020027), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing46();
        [DispId(0x60020028), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing47();
        [DispId(0x60020029), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing48();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002002a), PreserveSig]
        public virtual extern void Missing49();
        [DispId(0x6002002b), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing50();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002002c), PreserveSig]
        public virtual extern void Missing51();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002002d), PreserveSig]
        public virtual extern void Missing52();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002002e), PreserveSig]
        public virtual extern void Missing53();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002002f), PreserveSig]
        public virtual extern void Missing54();
        [DispId(0x60020030), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing55();
        [DispId(0x60020031), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing56();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020032), PreserveSig]
        public virtual extern void Missing57();
        [DispId(0x60020033), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing58();
        [DispId(0x60020034), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing59();
        [DispId(0x60020035), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing60();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020036), PreserveSig]
        public virtual extern void Missing61();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020037), PreserveSig]
        public virtual extern void Missing62();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020038), PreserveSig]
        public virtual extern void Missing63();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020039), PreserveSig]
        public virtual extern void Missing64();
        [DispId(0x6002003a), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing65();
        [DispId(0x6002003b), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing66();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002003c), PreserveSig]
        public virtual extern void Missing67();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002003d), PreserveSig]
        public virtual extern void Missing68();
        [DispId(0x6002003e), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing69();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002003f), PreserveSig]
        public virtual extern void Missing70();
        [DispId(0x60020040), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing71();
        [DispId(0x60020041), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing72();
        [DispId(0x60020042), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing73();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020043), PreserveSig]
        public virtual extern void Missing74();
        [DispId(0x60020044), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing75();
        /// <summary>
        /// The session context is passed In/Out by reference, so after the call the caller's
        /// variable may refer to whatever object the COM side wrote back.
        /// </summary>
        [DispId(0x60030082)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        [DispId(0x60030083)]
        public virtual extern void CloseDown();
        /// <summary>
        /// With one argument, C# binds to the Load(int) overload below, because a candidate that
        /// needs no omitted optional parameter wins. This overload is reached only when bReadOnly
        /// is passed explicitly, and the COM side can then write that flag back.
        /// </summary>
        [DispId(0x60030084)]
        public virtual extern void Load([In] int lID, [In, Out, Optional] ref bool bReadOnly);
        [DispId(0x60030085)]
        public virtual extern void Validate();
        [DispId(0x60030086)]
        public virtual extern void Delete();
        /// <summary>
        /// The get and put accessors share DispId 0x68030072 and are told apart by COM invoke kind.
        /// No C# property wraps them, so callers use get_StaticEntryField and set_StaticEntryField
        /// as plain methods, keyed by the EPYEMPLOYEESFields enum.
        /// </summary>
        [SpecialName, DispId(0x68030072)]
        public virtual extern int get_StaticEntryField([In] EPYEMPLOYEESFields lFieldConstant);
        [SpecialName, DispId(0x68030072)]
        public virtual extern void set_StaticEntryField([In] EPYEMPLOYEESFields lFieldConstant, [In] int __MIDL_4054);
        /// <summary>
        /// Shares DispId 0x68030071 with set_ReadOnlyMode below. That setter takes its bool by
        /// reference, so the COM side can change the caller's variable.
        /// </summary>
        [SpecialName, DispId(0x68030071)]
        public virtual extern bool get_ReadOnlyMode();
        [DispId(0x60030087)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBName IndividualNameObject();
        [SpecialName, DispId(0x68030071)]
        public virtual extern void set_ReadOnlyMode([In, Out] ref bool __MIDL_4056);
        /// <summary>
        /// Returns the yes/no answer. The reason code and BSTR message are In/Out by reference, so
        /// the COM side can write them back into the caller's variables. The same pattern holds for
        /// CanBeDeleted, CanBeSaved and CanLoad.
        /// </summary>
        [DispId(0x60030088)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(0x60030089)]
        public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(0x6003008a)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Unlike the three methods above, this one is asked about a particular record ID, not the
        /// currently loaded object.
        /// </summary>
        [DispId(0x6003008b)]
        public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Returns the photo object as a COM interface reference, not a copy held on the managed
        /// side.
        /// </summary>
        [DispId(0x600300cf)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYEmployeephoto PhotoObject();
        [DispId(0x600300d0)]
        public virtual extern void Save();
        /// <summary>
        /// The result crosses as COM CURRENCY, a 64-bit integer scaled by 10,000. So 52,000.1234
        /// travels as 520001234, and anything beyond four decimal places is lost. The as-of date is
        /// a string, not a DateTime. The two ref arguments may be overwritten by the COM side.
        /// </summary>
        [DispId(0x600300dc)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal GetScheduledAnnualTotalGross([In, MarshalAs(UnmanagedType.BStr)] string sAsOfDate, [In, Out, Optional, DefaultParameterValue(0)] ref int lEmpPayTypeID, [In, Out, Optional] ref int lPayTypeCategory, [In, Optional] int lRecordType);
        /// <summary>
        /// Takes the same CURRENCY type that GetScheduledAnnualTotalGross returns, so that value
        /// can be passed in directly. lTotalHours is by reference, defaults to 0, and may be
        /// written back.
        /// </summary>
        [DispId(0x600300dd)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal GetAverageHourlyGross([In, MarshalAs(UnmanagedType.Currency)] decimal cScheduledAnnualTotalGross, [In, Out, Optional, DefaultParameterValue(0)] ref int lTotalHours);
        /// <summary>
        /// Getter and setter share DispId 0x6803000d. The setter takes the collection interface by
        /// reference.
        /// </summary>
        [DispId(0x6803000d), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYEmpAttends get_EmpAttendanceRecords();
        [DispId(0x6803000d), SpecialName]
        public virtual extern void set_EmpAttendanceRecords([In, Out, MarshalAs(UnmanagedType.Interface)] ref CPYEmpAttends __MIDL_4082);
        /// <summary>
        /// The put accessor takes its bool by reference, and it shares DispId 0x6803000b with
        /// get_FromCalcs.
        /// </summary>
        [DispId(0x6803000b), SpecialName]
        public virtual extern void set_FromCalcs([In, Out] ref bool __MIDL_4085);
        [SpecialName, DispId(0x6803000b)]
        public virtual extern bool get_FromCalcs();
        /// <summary>
        /// Explicit implementations like this one run only through an IBBTopObject reference. Calls
        /// on a CPYEmployeeClass reference bind to the public Init, Load, Delete, Save and
        /// CloseDown declared above.
        /// </summary>
        extern void IBBTopObject.Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        public virtual extern void Load([In] int lID);
        extern void IBBTopObject.Delete();
        extern void IBBTopObject.Save();
        extern void IBBTopObject.CloseDown();
        /// <summary>
        /// bNonModal defaults to false when omitted.
        /// </summary>
        public virtual extern void QuickView([In] bool bNonModal = false);
        extern void IBBDataObject.Validate();
        /// <summary>
        /// Hidden and restricted in the type library. It is reachable only through an IBBDataObject
        /// reference, separately from the public CloseDown and the IBBTopObject one.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FRestricted)]
        extern void IBBDataObject.CloseDown();
        /// <summary>
        /// Field constants are plain ints here, unlike the EPYEMPLOYEESFields enum used by
        /// StaticEntryField and the CPYEmployee indexer.
        /// </summary>
        public virtual extern void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// Begin, commit and rollback are three separate COM calls. Nothing on the managed side
        /// tracks whether a transaction is open.
        /// </summary>
        public virtual extern void BeginFieldsTransaction();
        public virtual extern void CommitFieldsTransaction();
        public virtual extern void RollbackFieldsTransaction();
        public virtual extern void Reset();
        /// <summary>
        /// Count, Description and Valid take a rule number. IBBSpecificRule has its own explicit
        /// copies of them further down.
        /// </summary>
        public virtual extern int Count();
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);
        /// <summary>
        /// lInvalidField is optional and In/Out by reference, so the COM side can report which
        /// field broke the rule.
        /// </summary>
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        public virtual extern void DeferFields();
        public virtual extern void RequestException([In] int lFieldConstant);
        public virtual extern void PrepareForSave();
        /// <summary>
        /// The property value comes back as a VARIANT, so its runtime type depends on what the COM
        /// side puts in it.
        /// </summary>
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        [SpecialName]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        [SpecialName]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);
        [SpecialName]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
        /// <summary>
        /// These explicit IBBSpecificRule and IBBPermissionInfo members run only through an
        /// interface reference. They take precedence over the matching public methods for those
        /// interfaces.
        /// </summary>
        extern int IBBSpecificRule.Count();
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBSpecificRule.Description([In] int lRuleNumber);
        extern bool IBBSpecificRule.Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// The value being put is the last argument, passed as a VARIANT by reference. The get
        /// accessor below takes the same field constant and translation type.
        /// </summary>
        [SpecialName]
        public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0925);
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        [SpecialName]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        /// <summary>
        /// Returns a bbMetaObjects value for a foreign-key field. Pair it with
        /// get_FKObjectFieldConstant to reach the matching field on that object.
        /// </summary>
        [SpecialName]
        public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);
        [SpecialName]
        public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        [SpecialName]
        public virtual extern bool get_ChildCanBeDefaulted([In] int lChildObject);
        /// <summary>
        /// A separate entry point from Load and its optional bReadOnly flag, taking only the record
        /// ID.
        /// </summary>
        public virtual extern void LoadReadOnly([In] int lID);
        /// <summary>
        /// Returns a VARIANT, so a field's default may be any COM-representable type.
        /// </summary>
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        [SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        [SpecialName]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        [SpecialName]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        [SpecialName]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);
        [SpecialName]
        public virtual extern bool get_Required([In] int lFieldConstant);
        [SpecialName]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        /// <summary>
        /// The reverse of get_Name: it maps a BSTR field name back to its integer field constant.
        /// </summary>
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        [SpecialName]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        [SpecialName]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        /// <summary>
        /// Unlike the ReadOnlyMode and FromCalcs setters, the user-level setters here and for
        /// UserHidden and UserLookup take their bool by value.
        /// </summary>
        [SpecialName]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        [SpecialName]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        [SpecialName]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        [SpecialName]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        [SpecialName]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        /// <summary>
        /// The text crosses as a BSTR.
        /// </summary>
        [SpecialName]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        /// <summary>
        /// A third Save entry point. It runs only through an IBBMetaField reference, separately
        /// from the public Save and the IBBTopObject one.
        /// </summary>
        extern void IBBMetaField.Save();
        [SpecialName]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        [SpecialName]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        [SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        /// <summary>
        /// Numeric bounds are 32-bit ints, so fractional limits cannot be expressed through these
        /// two accessors.
        /// </summary>
        [SpecialName]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        [SpecialName]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        /// <summary>
        /// Asks about one field and one property of it, the EBBFieldProperties value, at a time.
        /// </summary>
        [SpecialName]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        [SpecialName]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        [SpecialName]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        [SpecialName]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        [SpecialName]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        /// <summary>
        /// DateTime arguments cross as COM DATE values. dPay crosses as CURRENCY and dHours as a
        /// double, both by reference, so the results come back through them. The trailing arguments
        /// default to true, false, false and an empty string.
        /// </summary>
        public virtual extern void GetPercentageHourlyInfo([In] DateTime dStartDate, [In] DateTime dEndDate, [In] int lComptypeId, [In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal dPay, [In, Out] ref double dHours, [In] bool bIncludeTimesheetTypes = true, [In] bool bForceHourlyMode = false, [In] bool bConfigCompType = false, [In, MarshalAs(UnmanagedType.BStr)] string sOnlyTheseEmpCompTypeIDs = "");
        public virtual extern void RefreshChild([In] int lChildID);
        /// <summary>
        /// Unlike GetScheduledAnnualTotalGross, the pay type ID and category go in by value. Extra
        /// filters arrive as BSTR strings that default to empty, and lEmpBenID defaults to 0.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal GetScheduledAnnualGross([In, MarshalAs(UnmanagedType.BStr)] string sAsOfDate, [In, Optional, DefaultParameterValue(0)] int lEmpPayTypeID, [In, Optional] int lPayTypeCategory, [In, MarshalAs(UnmanagedType.BStr)] string sPayTypeIDs = "", [In, MarshalAs(UnmanagedType.BStr)] string sPayCategoriesIDs = "", [In] int lEmpBenID = 0);
        /// <summary>
        /// oParent is optional but passed by reference as an interface. bPrimaryOnly defaults to
        /// false.
        /// </summary>
        public virtual extern void UpdateDefaultDistributions([In, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent, [In] bool bPrimaryOnly = false);
        public virtual extern void UpdateCompensationSchedules([In] int lScheduleID);
        /// <summary>
        /// Both arguments are marshalled as IDispatch references passed by reference, so the COM
        /// side can fill or replace the objects the caller supplies.
        /// </summary>
        public virtual extern void GetPayDateAndPEDate([In, MarshalAs(UnmanagedType.IDispatch)] ref object dPayDates, [In, MarshalAs(UnmanagedType.IDispatch)] ref object dPEDates);
        public virtual extern void RefreshTaxes();
        /// <summary>
        /// bEvent defaults to false when the argument is omitted.
        /// </summary>
        public virtual extern void FromEvent([In] bool bEvent = false);
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ZeroDefaultHoursPayTypes();
        /// <summary>
        /// Takes the same schedule ID as UpdateCompensationSchedules, plus an optional as-of date
        /// passed as a BSTR.
        /// </summary>
        public virtual extern void UpdateCompensationSchedulesEx([In] int lScheduleID, [In, Optional, MarshalAs(UnmanagedType.BStr)] string AsOfDate);
        /// <summary>
        /// The enum-keyed indexer exchanges VARIANT values. It is an explicit implementation, so C#
        /// callers must cast to CPYEmployee before indexing.
        /// </summary>
        extern object CPYEmployee.this[[In] EPYEMPLOYEESFields lFieldConstant] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
        /// <summary>
        /// Get-only and explicit, so it can be read only through a CPYEmployee reference. It
        /// returns a live COM interface.
        /// </summary>
        extern IBBAddressHeaders CPYEmployee.AddressHeaders { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
