/*
 * Exposes a COM component to managed code: the class has no managed bodies, and every member is an
 * extern runtime call that the CLR forwards to the COM object created for the CLSID in the Guid
 * attribute. Creating it with new activates that COM class. A caller then reads and writes field
 * values through the IBBDataObject indexer, and field metadata and per-user settings through the
 * get_ and set_ accessors. Validation and permission checks go through the rule and Can methods,
 * and persistence through Save and the fields-transaction calls. The wrapper declares no fields,
 * so all state, call-order rules and failure behavior live in the COM object.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The Guid is the CLSID used when new activates the object, so changing it binds to a
    /// different COM class, or fails if none is registered under it. ClassInterfaceType.None stops
    /// the CLR from generating a class interface, so COM clients see only the listed interfaces.
    /// ComImport marks the implementation as unmanaged, which is why no member here may have a
    /// body.
    /// </summary>
    [Guid("830E7A9F-8962-4EBB-BDE7-1C0EE7167952")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class CPYPayTypesLocalCodeClass : _CPYPayTypesLocalCode, CPYPayTypesLocalCode, IBBSpecificRule, IBBGACD, IBBDataObject, IBBImport, IBBMetaField, IBBPermissionInfo, IBBFieldDefer, IBBUIConfirmed
    {
        /// <summary>
        /// Explicit IBBDataObject indexer, so it can only be reached through an IBBDataObject
        /// reference, not through the class type. DispId 0 is the dispatch default member, so a
        /// late-bound client that indexes the object without naming a member lands here. The key is
        /// an int field constant, and values cross as object, so the COM side receives VARIANTs and
        /// does any type checking itself.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Thirty methods, Missing7 through Missing36, follow with consecutive DispIds from
        /// 1610743808 to 1610743837. TypeLibFunc 1 is TypeLibFuncFlags.FRestricted. PreserveSig
        /// makes each signature match the unmanaged one exactly, so with a void return any HRESULT
        /// the call produces is discarded rather than thrown as an exception.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing7();

        [DispId(1610743809)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing8();

        [DispId(1610743810)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing9();

        [DispId(1610743811)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing10();

        [DispId(1610743812)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing11();

        [DispId(1610743813)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing12();

        [DispId(1610743814)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing13();

        [DispId(1610743815)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing14();

        [DispId(1610743816)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing15();

        [DispId(1610743817)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing16();

        [DispId(1610743818)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing17();

        [DispId(1610743819)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing18();

        [DispId(1610743820)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing19();

        [DispId(1610743821)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing20();

        [DispId(1610743822)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing21();

        [DispId(1610743823)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing22();

        [DispId(1610743824)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing23();

        [DispId(1610743825)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing24();

        [DispId(1610743826)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing25();

        [DispId(1610743827)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing26();

        [DispId(1610743828)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing27();

        [DispId(1610743829)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing28();

        [DispId(1610743830)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing29();

        [DispId(1610743831)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing30();

        [DispId(1610743832)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing31();

        [DispId(1610743833)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing32();

        [DispId(1610743834)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing33();

        [DispId(1610743835)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing34();

        [DispId(1610743836)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing35();

        /// <summary>
        /// Last entry of the consecutive run. The accessor pair below uses a DispId outside this
        /// range.
        /// </summary>
        [DispId(1610743837)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing36();

        /// <summary>
        /// Getter half of StaticEntryField, keyed by an EPYCOMPTYPESLOCALCODEFields value rather
        /// than a plain int. It shares DispId 1745027135 with the setter below, and IDispatch tells
        /// the two apart by invoke kind (property get versus put), so the pair must keep the same
        /// id.
        /// </summary>
        [DispId(1745027135)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_StaticEntryField([In()] EPYCOMPTYPESLOCALCODEFields lFieldConstant);

        /// <summary>
        /// Setter half: the second argument is the int written to the field named by the first.
        /// Because the key is the enum type, a caller holding a raw int field constant has to cast
        /// it.
        /// </summary>
        [DispId(1745027135)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_StaticEntryField([In()] EPYCOMPTYPESLOCALCODEFields lFieldConstant, [In()] int __MIDL_3088);

        /// <summary>
        /// Public CanAdd carries a DispId, while the explicit IBBPermissionInfo.CanAdd further down
        /// is a separate entry point. Both trailing parameters are marshaled in and out. The
        /// denial-reason enum and the BSTR message are copied back after the call, so the caller
        /// reads whatever the COM object wrote from the same variables it passed.
        /// </summary>
        [DispId(1610809409)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanAdd([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] [Optional()] ref string sDeniedMsg);

        /// <summary>
        /// Same shape as CanAdd, but for deletion. The bool result and any reason or message
        /// written back all come from the COM object.
        /// </summary>
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeDeleted([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] [Optional()] ref string sDeniedMsg);

        /// <summary>
        /// Save-permission check with the same in/out pair. The wrapper does not tie it to Save, so
        /// calling one never triggers the other here.
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeSaved([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] [Optional()] ref string sDeniedMsg);

        /// <summary>
        /// The only permission check that takes a record id. lID is passed by value, ahead of the
        /// in/out reason and message.
        /// </summary>
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanLoad([In()] int lID, [In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] [Optional()] ref string sDeniedMsg);

        /// <summary>
        /// Takes no arguments and returns an int from the COM object. Nothing is cached, so each
        /// call crosses into COM.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Count();

        /// <summary>
        /// Returns a BSTR, marshaled to a managed string, for the rule selected by lRuleNumber. The
        /// wrapper does not check the range of rule numbers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In()] int lRuleNumber);

        /// <summary>
        /// lInvalidField is marshaled in and out, so the COM object can hand back a field number
        /// alongside the bool result for rule lRuleNumber.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Valid([In()] int lRuleNumber, [In()] [Out()] [Optional()] ref int lInvalidField);

        /// <summary>
        /// The get_ and set_ members are the raw property accessors of the COM interfaces, called
        /// as ordinary methods from C#. Many of them take the same int field constant the indexer
        /// uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_IsGACDField([In()] int lFieldConstant);

        /// <summary>
        /// Keyed by a child id rather than a field constant, and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In()] int lChildID);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_GACDAvailableOptions([In()] int lFieldConstant);

        /// <summary>
        /// bNonModal defaults to false, and C# compiles that default into each call site, so
        /// QuickView() with no argument sends false to COM.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void QuickView([In()] bool bNonModal = false);

        /// <summary>
        /// Neither Validate nor ValidateField below returns a value. Because PreserveSig is not
        /// set, a failing HRESULT from either reaches the caller as a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Validate();

        /// <summary>
        /// TypeLibFunc 65 combines FRestricted (1) and FHidden (64), so CloseDown carries both
        /// flags.
        /// </summary>
        [TypeLibFunc(((short)(65)))]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CloseDown();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ValidateField([In()] int lFieldConstant);

        /// <summary>
        /// BeginFieldsTransaction, CommitFieldsTransaction and RollbackFieldsTransaction are three
        /// independent COM calls. The wrapper keeps no state pairing them, so matching each begin
        /// with a commit or rollback is left to the caller and the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void BeginFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CommitFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RollbackFieldsTransaction();

        /// <summary>
        /// Separate from Save further down. The wrapper enforces no order between the two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrepareForSave();

        /// <summary>
        /// An object return marked UnmanagedType.Struct is marshaled as a VARIANT. Its managed type
        /// therefore depends on what the COM object stores for the given EImportProperties value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In()] EImportProperties lPropertyType);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_IsImportField([In()] int lFieldConstant);

        /// <summary>
        /// Also returned as a VARIANT, so the result may be any boxed type, or null when the
        /// VARIANT is empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_FieldIsForeignKey([In()] int lFieldConstant);

        /// <summary>
        /// Returns an EFormatDescriptors enum value for the field instead of a string or number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MaxFieldLength([In()] int lFieldConstant);

        /// <summary>
        /// Keyed by an EBBSpecialFields value instead of a field constant, and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_SpecialFieldNumber([In()] EBBSpecialFields SpecialField);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_TableNumber([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_Required([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UpdateIfNotDirty([In()] int lFieldConstant);

        /// <summary>
        /// The only member that looks a field up by string. Whatever it returns for an unknown name
        /// is decided by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int FieldNumberFromName([In()] [MarshalAs(UnmanagedType.BStr)] string sName);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_StaticTableNumber([In()] int lFieldConstant);

        /// <summary>
        /// UserRequired, UserHidden and UserLookup each come as a get/set pair keyed by field
        /// constant. The setter's second argument is the bool to store.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserRequired([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_UserRequired([In()] int lFieldConstant, [In()] bool __MIDL_0522);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserHidden([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_UserHidden([In()] int lFieldConstant, [In()] bool __MIDL_0524);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserLookup([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_UserLookup([In()] int lFieldConstant, [In()] bool __MIDL_0526);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In()] int lFieldConstant);

        /// <summary>
        /// The new text is marshaled as a BSTR, so a null managed string arrives on the COM side as
        /// a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_DisplayText([In()] int lFieldConstant, [In()] [MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);

        /// <summary>
        /// Declared here without arguments and without a result. A failed save can surface only as
        /// a COMException from the returned HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Save();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_UserTableNumber([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserCanEdit([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ReadOnly([In()] int lFieldConstant);

        /// <summary>
        /// Both numeric bounds come back as int, so any range reported through them fits within
        /// 32-bit signed values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MinNumericValue([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MaxNumericValue([In()] int lFieldConstant);

        /// <summary>
        /// Unlike the other per-field checks, it also takes an EBBFieldProperties value, so the
        /// answer is given per field and per property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserCanEditProperty([In()] int lFieldConstant, [In()] EBBFieldProperties eFieldProperty);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ValidForSystem([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ValidForObjectState([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bbSearchTypes get_FieldSearchType([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_Sequence([In()] int lFieldConstant);

        /// <summary>
        /// Takes no arguments, so it acts on whatever field state the COM object holds at that
        /// moment.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DeferFields();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RequestException([In()] int lFieldConstant);

        /// <summary>
        /// Explicit IBBPermissionInfo implementations. A call through an IBBPermissionInfo
        /// reference binds here, while a call on the class type binds to the public methods above.
        /// These lack the DispId attributes the public versions carry, and the wrapper routes
        /// neither version to the other: each goes straight to the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeSaved([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] [Optional()] ref string sDeniedMsg);

        /// <summary>
        /// Delete-permission entry point for IBBPermissionInfo callers, with the same in/out reason
        /// and message as the public CanBeDeleted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeDeleted([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] [Optional()] ref string sDeniedMsg);

        /// <summary>
        /// Load-permission entry point for IBBPermissionInfo callers. It takes lID by value, like
        /// the public CanLoad.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanLoad([In()] int lID, [In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] [Optional()] ref string sDeniedMsg);

        /// <summary>
        /// Add-permission entry point for IBBPermissionInfo callers. Any reason or message written
        /// back comes from the COM object, as with the public CanAdd.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanAdd([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] [Optional()] ref string sDeniedMsg);
    }
}
