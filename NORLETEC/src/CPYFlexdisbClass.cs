/*
 * Declares a managed wrapper for a COM class, so that managed code can create the object with new
 * and call into it. Every member is extern, so no managed logic runs here: the runtime forwards
 * each call to the COM object through the interface that declares the member. The class implements
 * CPYFlexdisb and _CPYFlexdisb plus thirteen other interfaces. Members shared by several
 * interfaces appear once as public methods and again as explicit implementations. Field-level
 * members take an integer field constant. Indexed properties appear as get_/set_ accessor methods
 * because C# cannot declare named properties with parameters.
 */
namespace NORLETEC {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes new create the registered COM class identified by that CLSID
    /// rather than a managed object, and FCanCreate marks the class as creatable.
    /// ClassInterfaceType.None means no class interface is generated. Callers reach members either
    /// through the public methods below or through the listed interfaces. Editing the Guid would
    /// bind the wrapper to a different COM class.
    /// </summary>
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("90A17860-55B7-4D5D-89AC-019C0EEC2544")]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPYFlexdisbClass : _CPYFlexdisb, CPYFlexdisb, IBBDeletionRule, IBBUIConfirmed, IBBTopObject, IBBDataObject, IBBSpecificRule, IBBImport, IBBPermissionInfo, IBBFieldDefer, IBBGACD, IBBFieldsDefaults, IBBMetaField, IBBTopLockable, IBBFKDataHelper {
        /// <summary>
        /// Explicit indexer for IBBDataObject, reachable only through a reference typed as that
        /// interface. DispId 0 makes it the default member for late-bound callers. The key is a
        /// field constant and the value is object, so the COM side decides the runtime type of each
        /// field.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// First of 48 restricted void members, Missing7 through Missing54, with consecutive
        /// DispIds 1610743808 through 1610743855. PreserveSig stops a failing HRESULT from being
        /// turned into an exception, and because the return type is void that status is dropped.
        /// FRestricted keeps the members out of reach of macro-level callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743808)]
        public virtual extern void Missing7();
        
        /// <summary>
        /// The order of the three attributes differs from member to member in this series and has
        /// no effect. Within the series, each DispId is one higher than the previous one.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743809)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing8();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743810)]
        public virtual extern void Missing9();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743811)]
        public virtual extern void Missing10();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743812)]
        public virtual extern void Missing11();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743813)]
        public virtual extern void Missing12();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743814)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing13();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743815)]
        public virtual extern void Missing14();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743816)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing15();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743817)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing16();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743818)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing17();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743819)]
        public virtual extern void Missing18();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743820)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing19();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743821)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing20();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743822)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing21();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743823)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing22();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743824)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing23();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743825)]
        public virtual extern void Missing24();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743826)]
        public virtual extern void Missing25();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743827)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing26();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743828)]
        public virtual extern void Missing27();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743829)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing28();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743830)]
        public virtual extern void Missing29();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743831)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing30();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743832)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing31();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743833)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing32();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743834)]
        public virtual extern void Missing33();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743835)]
        public virtual extern void Missing34();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743836)]
        public virtual extern void Missing35();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743837)]
        public virtual extern void Missing36();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743838)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing37();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743839)]
        public virtual extern void Missing38();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743840)]
        public virtual extern void Missing39();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743841)]
        public virtual extern void Missing40();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743842)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing41();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743843)]
        public virtual extern void Missing42();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743844)]
        public virtual extern void Missing43();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743845)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing44();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743846)]
        public virtual extern void Missing45();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743847)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing46();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743848)]
        public virtual extern void Missing47();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743849)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing48();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743850)]
        public virtual extern void Missing49();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743851)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing50();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743852)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing51();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743853)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing52();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743854)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing53();
        
        /// <summary>
        /// Last of the restricted series. The members after it use DispIds from separate ranges.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743855)]
        public virtual extern void Missing54();
        
        /// <summary>
        /// The session context is passed by ref and marshaled as [In, Out] interface, so the COM
        /// object may replace the reference held in the caller's variable. Callers must therefore
        /// pass an assignable variable, not an expression.
        /// </summary>
        [DispId(1610809428)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        
        /// <summary>
        /// Public CloseDown. IBBTopObject and IBBDataObject also have explicit CloseDown
        /// implementations further down, and a call made through either interface reference goes to
        /// that interface's member rather than to this one.
        /// </summary>
        [DispId(1610809429)]
        public virtual extern void CloseDown();
        
        /// <summary>
        /// Overload of Load with two optional by-ref flags. The single-argument Load further down
        /// is a separate member, and C# picks between the two by argument count. Because the flags
        /// are [In, Out], the COM object can write values back into the caller's variables.
        /// </summary>
        [DispId(1610809430)]
        public virtual extern void Load([In] int lID, [In, Out, Optional] ref bool bReadOnly, [In, Out, Optional] ref bool bEmpload);
        
        /// <summary>
        /// Public Save. IBBTopObject and IBBMetaField each have their own explicit Save as well.
        /// </summary>
        [DispId(1610809431)]
        public virtual extern void Save();
        
        [DispId(1610809432)]
        public virtual extern void Validate();
        
        [DispId(1610809433)]
        public virtual extern void Delete();
        
        /// <summary>
        /// This field accessor takes the EPYFLEXDISBSFields enum rather than the plain int used by
        /// most field members here. The getter and the setter share DispId 1745027154, which is how
        /// COM ties the two accessors of one property together.
        /// </summary>
        [DispId(1745027154)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_StaticEntryField([In] EPYFLEXDISBSFields lFieldConstant);
        
        /// <summary>
        /// The second parameter carries the value being assigned to the field named by the first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027154)]
        [SpecialName]
        public virtual extern void set_StaticEntryField([In] EPYFLEXDISBSFields lFieldConstant, [In] int __MIDL_4368);
        
        /// <summary>
        /// Getter half of ReadOnlyMode. It shares DispId 1745027153 with the setter below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027153)]
        public virtual extern bool get_ReadOnlyMode();
        
        /// <summary>
        /// Unlike most setters here, the value is passed by ref with [In, Out]. A caller must
        /// supply a bool variable rather than a literal, and the COM object may change that
        /// variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027153)]
        [SpecialName]
        public virtual extern void set_ReadOnlyMode([In, Out] ref bool __MIDL_4370);
        
        /// <summary>
        /// Returns whether an add is allowed. On the two optional by-ref parameters, the COM object
        /// can hand back a bbCantSaveReasons value and a message, which is marshaled as a BSTR.
        /// </summary>
        [DispId(1610809434)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Same reason-and-message pattern as CanAdd, applied to deletion.
        /// </summary>
        [DispId(1610809435)]
        public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Same reason-and-message pattern, applied to saving.
        /// </summary>
        [DispId(1610809436)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Like the other permission checks, but it also takes the ID of the record in question,
        /// the same kind of ID that Load accepts.
        /// </summary>
        [DispId(1610809437)]
        public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The distributions object is passed by ref as an interface, so the COM object may fill or
        /// replace it. The integer identifies the parent record.
        /// </summary>
        [DispId(1610809485)]
        public virtual extern void PopulateDistribution([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDistributions moInvoiceDist, [In] int lParentID);
        
        /// <summary>
        /// The invoice ID is [In, Out] by ref, so besides the bool result the COM object can write
        /// a different ID back into the caller's variable.
        /// </summary>
        [DispId(1610809489)]
        public virtual extern bool CheckForInvID([In, Out] ref int lInvoiceID);
        
        /// <summary>
        /// Count has no DispId attribute. Together with Description and the single-argument Valid
        /// below, it serves whichever listed interface declares these signatures. IBBSpecificRule
        /// gets its own explicit Count and Description further down.
        /// </summary>
        public virtual extern int Count();
        
        /// <summary>
        /// The rule number selects the rule, and the returned description is marshaled from a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);
        
        public virtual extern bool Valid([In] int lRuleNumber);
        
        /// <summary>
        /// Explicit Init for IBBTopObject, used only when the object is called through that
        /// interface type. It has the same by-ref session-context signature as the public Init.
        /// </summary>
        extern void IBBTopObject.Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        
        /// <summary>
        /// Single-argument Load overload. It takes only the ID and has no read-only flag
        /// parameters.
        /// </summary>
        public virtual extern void Load([In] int lID);
        
        extern void IBBTopObject.Delete();
        
        extern void IBBTopObject.Save();
        
        extern void IBBTopObject.CloseDown();
        
        /// <summary>
        /// bNonModal defaults to false, so a call with no argument passes false to the COM object.
        /// </summary>
        public virtual extern void QuickView([In] bool bNonModal = false);
        
        extern void IBBDataObject.Validate();
        
        /// <summary>
        /// Marked both restricted and hidden in the type library, so macro-level callers cannot
        /// reach it and browsers do not list it. It is still callable through an IBBDataObject
        /// reference.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden)]
        extern void IBBDataObject.CloseDown();
        
        /// <summary>
        /// Takes a single field constant, unlike the whole-object Validate.
        /// </summary>
        public virtual extern void ValidateField([In] int lFieldConstant);
        
        /// <summary>
        /// One of three transaction-named members, along with Commit and Rollback. How they
        /// interact is decided by the COM object, not by this wrapper.
        /// </summary>
        public virtual extern void BeginFieldsTransaction();
        
        public virtual extern void CommitFieldsTransaction();
        
        public virtual extern void RollbackFieldsTransaction();
        
        /// <summary>
        /// Explicit IBBSpecificRule members. They are separate from the public Count and
        /// Description even though the signatures match.
        /// </summary>
        extern int IBBSpecificRule.Count();
        
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBSpecificRule.Description([In] int lRuleNumber);
        
        /// <summary>
        /// Valid overload with an optional by-ref out slot. Through it, the COM object can report a
        /// field constant alongside the bool result.
        /// </summary>
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        
        public virtual extern void PrepareForSave();
        
        /// <summary>
        /// The import property is chosen by EImportProperties. The result is marshaled as a
        /// VARIANT, so its runtime type varies with the property requested.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        
        [SpecialName]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        
        /// <summary>
        /// The key is a child ID rather than a field constant. The returned description is
        /// marshaled from a BSTR.
        /// </summary>
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        
        /// <summary>
        /// Explicit IBBPermissionInfo implementations with the same signatures as the public
        /// permission checks above. These four are used only when the object is held as an
        /// IBBPermissionInfo.
        /// </summary>
        extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Takes no arguments and returns nothing. Any effect lies on the COM side.
        /// </summary>
        public virtual extern void DeferFields();
        
        public virtual extern void RequestException([In] int lFieldConstant);
        
        /// <summary>
        /// The GACD members are keyed by field constant. This one returns a bool, and
        /// get_GACDAvailableOptions returns an int.
        /// </summary>
        [SpecialName]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);
        
        [SpecialName]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
        
        [SpecialName]
        public virtual extern bool get_ChildCanBeDefaulted([In] int lChildObject);
        
        /// <summary>
        /// Returns the default for a field as a VARIANT, so the caller must check the runtime type
        /// of the object it receives.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        
        [SpecialName]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        
        [SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        
        [SpecialName]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        
        /// <summary>
        /// Turns an EBBSpecialFields value into an integer field number, which can then be used as
        /// the field constant for the other members.
        /// </summary>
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
        /// The name is marshaled as a BSTR, and the resulting number is the same kind of field
        /// constant the field members take.
        /// </summary>
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        
        [SpecialName]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        
        /// <summary>
        /// UserRequired, UserHidden, UserLookup and DisplayText each come as a get_/set_ pair. In
        /// each pair, the field constant comes first and the value last.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        
        /// <summary>
        /// The DisplayText value is marshaled as a BSTR in both directions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        
        /// <summary>
        /// Explicit IBBMetaField.Save. It is reached through an IBBMetaField reference, separately
        /// from the public Save and IBBTopObject.Save.
        /// </summary>
        extern void IBBMetaField.Save();
        
        [SpecialName]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        
        [SpecialName]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        
        [SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        
        /// <summary>
        /// The numeric range accessors for a field return int. The minimum and maximum come from
        /// separate calls.
        /// </summary>
        [SpecialName]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        
        [SpecialName]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        
        /// <summary>
        /// Keyed by two arguments: the field constant and the EBBFieldProperties value naming which
        /// property of that field is asked about.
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
        /// Takes only an ID. It is a separate entry from the Load overloads with their read-only
        /// flag.
        /// </summary>
        public virtual extern void LoadReadOnly([In] int lID);
        
        /// <summary>
        /// Setter with two keys, the field constant and an EBBFKTranslationTypes value. The new
        /// value comes last, passed by ref as a VARIANT, so the caller must supply an object
        /// variable.
        /// </summary>
        [SpecialName]
        public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0925);
        
        /// <summary>
        /// Getter counterpart of set_FieldValue with the same two keys. It returns a VARIANT whose
        /// type depends on the field and the translation type chosen.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName]
        public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        
        /// <summary>
        /// Returns a bbMetaObjects value for the field constant passed in.
        /// </summary>
        [SpecialName]
        public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);
        
        /// <summary>
        /// Keyed like get_FieldValue, by field constant plus translation type. It returns an
        /// integer field constant.
        /// </summary>
        [SpecialName]
        public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
    }
}
