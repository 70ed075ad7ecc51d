/*
 * A managed wrapper over a COM class, through which .NET code reaches an unmanaged object that
 * implements data-object, field-metadata, rule, import, confirmation and permission interfaces. No
 * member has a managed body: each one is extern with InternalCall, so the runtime marshals every
 * call to the COM object and marshals the results back. Field members take an integer field
 * constant, which FieldNumberFromName can produce from a name. The wrapper holds no managed state
 * of its own. Any order between the transaction, validation and save calls is therefore kept by
 * the COM object, not here.
 */
namespace NORLETEC
{
    using System;
    using System.ComponentModel;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport together with the Guid makes the runtime create the underlying COM object when
    /// this class is constructed. ClassInterfaceType.None means no class interface is generated, so
    /// late-bound callers reach members only through the interfaces listed.
    /// </summary>
    [Guid("FE3E8832-8FA8-4A12-B5D1-07909A58C73D"), ClassInterface(ClassInterfaceType.None), ComImport]
    public class CPYComptypeslocalcodeClass : _CPYComptypeslocalcode, CPYComptypeslocalcode, IBBGACD, IBBMetaField, IBBDataObject, IBBSpecificRule, IBBImport, IBBUIConfirmed, IBBPermissionInfo
    {
        /// <summary>
        /// DispId 0 marks this indexer as the default member for late-bound callers. Being an
        /// explicit implementation, it is reachable only through an IBBDataObject reference. Values
        /// travel as VARIANTs and arrive as object, so callers must cast them.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// TypeLibFunc 1 is TypeLibFuncFlags.FRestricted. PreserveSig stops the runtime from
        /// turning a failing HRESULT into an exception, so a failure in this call is not reported
        /// to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020000)]
        public virtual extern void Missing7();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020001), TypeLibFunc((short) 1)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020002), TypeLibFunc((short) 1)]
        public virtual extern void Missing9();
        [DispId(0x60020003), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing10();
        [DispId(0x60020004), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020005)]
        public virtual extern void Missing12();
        [DispId(0x60020006), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing13();
        [DispId(0x60020007), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing14();
        [DispId(0x60020008), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing15();
        [DispId(0x60020009), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing16();
        /// <summary>
        /// These 27 parameterless entries carry the explicit DispIds 0x60020000 through 0x6002001a.
        /// Because each id is stated rather than assigned by position, reordering the declarations
        /// does not change what late-bound callers see.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x6002000a)]
        public virtual extern void Missing17();
        [TypeLibFunc((short) 1), DispId(0x6002000b), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing18();
        [DispId(0x6002000c), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1)]
        public virtual extern void Missing19();
        [TypeLibFunc((short) 1), DispId(0x6002000d), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing20();
        [TypeLibFunc((short) 1), DispId(0x6002000e), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing21();
        [TypeLibFunc((short) 1), DispId(0x6002000f), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing22();
        [DispId(0x60020010), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1)]
        public virtual extern void Missing23();
        [TypeLibFunc((short) 1), DispId(0x60020011), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing24();
        [TypeLibFunc((short) 1), DispId(0x60020012), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing25();
        [TypeLibFunc((short) 1), DispId(0x60020013), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing26();
        [DispId(0x60020014), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1)]
        public virtual extern void Missing27();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020015)]
        public virtual extern void Missing28();
        [TypeLibFunc((short) 1), DispId(0x60020016), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing29();
        [DispId(0x60020017), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1)]
        public virtual extern void Missing30();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020018), TypeLibFunc((short) 1)]
        public virtual extern void Missing31();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020019)]
        public virtual extern void Missing32();
        /// <summary>
        /// As with the rest of this block, the call is restricted and preserves its signature. It
        /// takes no arguments and returns nothing.
        /// </summary>
        [TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x6002001a)]
        public virtual extern void Missing33();
        /// <summary>
        /// The getter and setter share DispId 0x6803003f, which makes them the two accessors of one
        /// indexed property. This property is keyed by the EPYCOMPTYPESLOCALCODEFields enum, not a
        /// plain int, so the value is marshaled as that enum's underlying integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803003f)]
        public virtual extern int get_StaticEntryField([In] EPYCOMPTYPESLOCALCODEFields lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803003f)]
        public virtual extern void set_StaticEntryField([In] EPYCOMPTYPESLOCALCODEFields lFieldConstant, [In] int lValue);
        /// <summary>
        /// The two ref arguments are in/out, so anything the COM object writes to them comes back
        /// to the caller. BStr marshals the message as a BSTR both ways. Optional lets C# callers
        /// of COM methods leave them out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030041)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Unlike the other permission checks, this one also takes lID, which the COM object
        /// receives unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// These metadata getters take no DispId here. Each returns the COM object's answer for the
        /// given field constant without caching it.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
        /// <summary>
        /// MarshalAs Struct returns a VARIANT. The boxed .NET type depends on the variant's type,
        /// and VT_EMPTY arrives as null, so check the result before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        /// <summary>
        /// Maps an EBBSpecialFields value to an int of the same type as the field constants the
        /// other getters take.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_Required([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        /// <summary>
        /// The name is passed as a BSTR, and a null string is sent as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        /// <summary>
        /// The UserRequired, UserHidden and UserLookup pairs each read and write a flag held by the
        /// COM object. A getter reads back whatever the COM object currently stores, because
        /// nothing is cached on the managed side.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool bValue);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool bValue);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool bValue);
        /// <summary>
        /// The text is marshaled as a BSTR in both directions. The setter's value is copied into a
        /// new BSTR for the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string sValue);
        /// <summary>
        /// Without PreserveSig, a failing HRESULT from the COM object surfaces here as an
        /// exception, usually a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        /// <summary>
        /// Unlike the other getters, this one takes a second key. The same field can give different
        /// answers for different EBBFieldProperties values.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        /// <summary>
        /// Optional with DefaultParameterValue(false) means a caller who omits the argument sends
        /// false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In, Optional, DefaultParameterValue(false)] bool bNonModal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();
        /// <summary>
        /// TypeLibFunc 0x41 combines FRestricted (1) and FHidden (0x40). The method stays callable
        /// from .NET but is hidden from type-library browsers.
        /// </summary>
        [TypeLibFunc((short) 0x41), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// Begin, commit and rollback take no arguments and return nothing. Whatever batching of
        /// field changes they provide lives entirely in the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
        /// <summary>
        /// Count, Description and Valid form the rule interface. The rule numbers passed to
        /// Description and Valid are read by the COM object, which decides their meaning.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);
        /// <summary>
        /// lInvalidField is in/out. Whatever the COM object writes to it is copied back, so the
        /// caller's variable can change even though the result is only a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();
        /// <summary>
        /// The import property is returned as a VARIANT chosen by EImportProperties. The boxed type
        /// differs from one property to another.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        /// <summary>
        /// A call made through an IBBPermissionInfo reference binds to these explicit
        /// implementations, not to the public methods of the same names. Both sets are
        /// InternalCall, so either path ends at the COM object, through different interfaces.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Like the other explicit permission checks, this repeats the public signature exactly.
        /// The in/out optional reason and message work the same way here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    }
}
