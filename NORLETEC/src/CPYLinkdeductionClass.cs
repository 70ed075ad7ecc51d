/*
 * Exposes a native COM class to .NET code: `new` asks COM to create the object registered under
 * the class GUID, and every extern member forwards to that object, so no member has a managed body
 * or field. The class declares no class interface of its own, so callers work through the listed
 * interfaces and their dispatch IDs. Most members take an integer field constant and return
 * metadata, permission or rule results for that field. All state lives in the native object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// ComImport ties this type to the GUID below, which is used as the class id when an instance
    /// is created. If no COM class with that id is registered, creation fails.
    /// ClassInterfaceType.None means no class interface is generated, so the implemented interfaces
    /// are the only way to reach the members.
    /// </summary>
    [ComImport]
    [Guid("3C5539A7-38BB-4383-BC0D-DC4670C6BAE5")]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPYLinkdeductionClass : _CPYLinkdeduction, CPYLinkdeduction, IBBSpecificRule, IBBDataObject, IBBWarningRule, IBBMetaField, IBBPermissionInfo, IBBFieldDefer, IBBUIConfirmed, IBBImport
    {
        /// <summary>
        /// This is an explicit IBBDataObject implementation, so it is reachable only through an
        /// IBBDataObject reference. DispId 0 makes it the default member, so late-bound callers
        /// reach it by indexing the object directly. The object value crosses as a VARIANT, and its
        /// runtime type depends on what the native side stores for the field.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        // Methods
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(0x60020000)]
        public virtual extern void Missing7();

        /// <summary>
        /// Missing7 through Missing36 take dispatch IDs 0x60020000 to 0x6002001D in order, one
        /// each. TypeLibFunc(1) is the restricted flag. PreserveSig stops the runtime from turning
        /// a failing HRESULT into an exception, and because the return type is void that result
        /// never reaches the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020001)]
        [TypeLibFunc(1)]
        public virtual extern void Missing8();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x60020002)]
        public virtual extern void Missing9();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020003), TypeLibFunc(1)]
        public virtual extern void Missing10();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020004), TypeLibFunc(1)]
        public virtual extern void Missing11();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x60020005)]
        public virtual extern void Missing12();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020006), TypeLibFunc(1)]
        public virtual extern void Missing13();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x60020007)]
        public virtual extern void Missing14();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x60020008)]
        public virtual extern void Missing15();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020009), TypeLibFunc(1)]
        public virtual extern void Missing16();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002000A), TypeLibFunc(1)]
        public virtual extern void Missing17();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002000B), TypeLibFunc(1)]
        public virtual extern void Missing18();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x6002000C)]
        public virtual extern void Missing19();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002000D), TypeLibFunc(1)]
        public virtual extern void Missing20();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002000E), TypeLibFunc(1)]
        public virtual extern void Missing21();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002000F), TypeLibFunc(1)]
        public virtual extern void Missing22();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020010), TypeLibFunc(1)]
        public virtual extern void Missing23();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020011), TypeLibFunc(1)]
        public virtual extern void Missing24();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020012), TypeLibFunc(1)]
        public virtual extern void Missing25();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x60020013)]
        public virtual extern void Missing26();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x60020014)]
        public virtual extern void Missing27();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020015), TypeLibFunc(1)]
        public virtual extern void Missing28();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020016), TypeLibFunc(1)]
        public virtual extern void Missing29();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x60020017)]
        public virtual extern void Missing30();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x60020018)]
        public virtual extern void Missing31();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020019), TypeLibFunc(1)]
        public virtual extern void Missing32();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x6002001A)]
        public virtual extern void Missing33();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1), DispId(0x6002001B)]
        public virtual extern void Missing34();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002001C), TypeLibFunc(1)]
        public virtual extern void Missing35();

        /// <summary>
        /// Missing36 holds the last ID of that run, 0x6002001D. The members after it use separate
        /// dispatch ID ranges.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002001D), TypeLibFunc(1)]
        public virtual extern void Missing36();

        /// <summary>
        /// Members without PreserveSig have a failing HRESULT thrown as a COMException rather than
        /// returned. This getter is keyed by the EPYLINKDEDUCTIONSFields enum, while the other
        /// field members take a plain int constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803003B), SpecialName]
        public virtual extern int get_StaticEntryField([In] EPYLINKDEDUCTIONSFields lFieldConstant);

        /// <summary>
        /// This setter shares dispatch ID 0x6803003B with the getter above, which is how COM binds
        /// the two as one indexed property. The value being assigned, __MIDL_3404, is passed after
        /// the key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803003B), SpecialName]
        public virtual extern void set_StaticEntryField([In] EPYLINKDEDUCTIONSFields lFieldConstant, [In] int __MIDL_3404);

        /// <summary>
        /// The four permission checks share one shape: a bool result plus two optional In/Out ref
        /// arguments. Because the type is ComImport, C# lets callers omit those ref arguments. When
        /// they are passed, whatever the native side writes into them is visible to the caller
        /// after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003003D)]
        public virtual extern bool CanAdd([In, Optional, Out]  ref bbCantSaveReasons lDeniedReason, [In, MarshalAs(UnmanagedType.BStr), Optional, Out]  ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003003E)]
        public virtual extern bool CanBeDeleted([In, Optional, Out]  ref bbCantSaveReasons lDeniedReason, [In, MarshalAs(UnmanagedType.BStr), Out, Optional]  ref string sDeniedMsg);

        /// <summary>
        /// The sDeniedMsg argument is marshaled as a BSTR in both directions. Any string the native
        /// code writes back replaces the caller's value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003003F)]
        public virtual extern bool CanBeSaved([In, Out, Optional]  ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), Optional, Out, In]  ref string sDeniedMsg);

        /// <summary>
        /// CanLoad takes the record id lID ahead of the ref pair, so the check is made per id
        /// rather than for the object as a whole.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030040)]
        public virtual extern bool CanLoad([In] int lID, [In, Out, Optional]  ref bbCantSaveReasons lDeniedReason, [In, MarshalAs(UnmanagedType.BStr), Out, Optional]  ref string sDeniedMsg);

        /// <summary>
        /// These public Count, Description and Valid members serve any listed interface that has no
        /// explicit binding below. IBBWarningRule has its own explicit members, so the same call
        /// made through an IBBWarningRule reference goes to a separate native member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();

        /// <summary>
        /// The rule description comes back as a BSTR converted to a managed string. The rule number
        /// is passed through unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);

        /// <summary>
        /// lInvalidField is optional and In/Out, so the native side can report a field constant
        /// back. A caller that omits it gets no field reported.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional]  ref int lInvalidField);

        /// <summary>
        /// bNonModal defaults to false, so QuickView() with no argument sends false to the native
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] bool bNonModal = false);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();

        /// <summary>
        /// TypeLibFunc(0x41) combines the restricted flag (0x1) with the hidden flag (0x40).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(0x41)]
        public virtual extern void CloseDown();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);

        /// <summary>
        /// Begin, Commit and Rollback take no arguments and return nothing. Any pending field state
        /// they act on is therefore held inside the native object, not passed by the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();

        /// <summary>
        /// This is an explicit IBBWarningRule binding, reached only through a cast to that
        /// interface. A plain call to Count on the class uses the public member instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern int IBBWarningRule.Count();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBWarningRule.Description([In] int lRuleNumber);

        /// <summary>
        /// This has the same signature as the public Valid, including the optional In/Out
        /// lInvalidField, but it is bound to the warning-rule interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBWarningRule.Valid([In] int lRuleNumber, [In, Out, Optional]  ref int lInvalidField);

        /// <summary>
        /// UnmanagedType.Struct on an object return means a VARIANT. The managed type of the
        /// default value depends on the variant type the native code sets, and a caller must check
        /// it before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);

        /// <summary>
        /// This is the only metadata getter keyed by EBBSpecialFields rather than by a field
        /// constant. It returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_TableNumber([In] int lFieldConstant);

        /// <summary>
        /// The field name comes back as a BSTR. FieldNumberFromName below takes a name and returns
        /// an int field number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_Required([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);

        /// <summary>
        /// sName is marshaled to a BSTR on the way in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);

        /// <summary>
        /// Each setter pairs with the getter above it and takes the same field constant first, then
        /// the new value. The same pattern holds for UserHidden, UserLookup and DisplayText.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);

        /// <summary>
        /// The display text is converted to a BSTR for the call. The parameter name __MIDL_0528
        /// carries the value being assigned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [MarshalAs(UnmanagedType.BStr), In] string __MIDL_0528);

        /// <summary>
        /// Save takes no arguments and returns nothing. A failure from the native object surfaces
        /// only as a thrown COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);

        /// <summary>
        /// The minimum and maximum numeric values are both returned as int per field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);

        /// <summary>
        /// This getter is keyed by a field constant and an EBBFieldProperties value together, so
        /// each property of each field gets its own answer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);

        /// <summary>
        /// This getter is keyed by a child id rather than a field constant. It returns a BSTR
        /// description.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_Sequence([In] int lFieldConstant);

        /// <summary>
        /// These explicit IBBPermissionInfo bindings mirror the public CanBeSaved, CanBeDeleted,
        /// CanLoad and CanAdd. A call through an IBBPermissionInfo reference reaches these rather
        /// than the public ones.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional]  ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)]  ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([In, Optional, Out]  ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)]  ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional]  ref bbCantSaveReasons lDeniedReason, [In, MarshalAs(UnmanagedType.BStr), Optional, Out]  ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([In, Optional, Out]  ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), Optional, Out, In]  ref string sDeniedMsg);

        /// <summary>
        /// DeferFields takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DeferFields();

        /// <summary>
        /// RequestException takes only a field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RequestException([In] int lFieldConstant);

        /// <summary>
        /// PrepareForSave takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();

        /// <summary>
        /// The import property selected by lPropertyType comes back as a VARIANT. As with
        /// get_DefaultValue, the caller must check the runtime type before using it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);

        /// <summary>
        /// get_IsImportField answers a yes-or-no question per field constant for the IBBImport side
        /// of the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
    }
}
