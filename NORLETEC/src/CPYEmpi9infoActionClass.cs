namespace NORLETEC {
    /// <summary>
    /// A runtime-callable wrapper over a COM coclass. ComImport together with the Guid makes `new
    /// CPYEmpi9infoActionClass()` activate the COM object with that CLSID. Every member below is
    /// extern with no managed body, so the runtime forwards each call to the COM object.
    /// ClassInterface((short)0) is ClassInterfaceType.None, so no class interface is generated and
    /// the object is reached through the listed interfaces. TypeLibType((short)2) is
    /// TypeLibTypeFlags.FCanCreate, which marks the coclass as creatable.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.ClassInterface((short)0)]
    [System.Runtime.InteropServices.Guid("A11F29AE-0D8B-47AD-A14A-5930BE0D8EBE")]
    [System.Runtime.InteropServices.TypeLibType((short)2)]
    public class CPYEmpi9infoActionClass : NORLETEC._CPYEmpi9infoAction, NORLETEC.CPYEmpi9infoAction, NORLETEC.IBBMetaField, NORLETEC.IBBGACD, NORLETEC.IBBPermissionInfo, NORLETEC.IBBDeletionRule, NORLETEC.IBBImport, NORLETEC.IBBSpecificRule, NORLETEC.IBBTopObject, NORLETEC.IBBAction, NORLETEC.IBBTopLockable, NORLETEC.IBBUIConfirmed, NORLETEC.IBBDataObject {
        /// <summary>
        /// An explicit IBBDataObject indexer. DispId(0) makes it the default member for IDispatch
        /// callers, so a late-bound call that names no member lands here. From C# it is reachable
        /// only through an IBBDataObject reference, as in `((IBBDataObject)o)[n] = v`, where n is
        /// an int field constant. The value crosses as a VARIANT, so the COM object decides which
        /// .NET types it accepts and returns; the CLR boxes what comes back.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Missing7 through Missing48 carry consecutive DispIds from 1610743808 upward and
        /// TypeLibFunc((short)1), which is TypeLibFuncFlags.FRestricted, so the type library hides
        /// them from macro-language callers. PreserveSig stops the runtime from turning a failing
        /// HRESULT into an exception. Because the return type is void, these calls hand no status
        /// back to the caller. Late-bound callers look members up by DispId rather than by name, so
        /// each number must stay exactly as declared.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743808)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing7();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743809)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing8();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743810)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing9();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743811)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing10();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743812)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing11();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743813)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing12();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743814)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing13();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743815)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing14();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743816)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing15();
        
        /// <summary>
        /// Same shape as the rest of this run: restricted, PreserveSig, no arguments, no result.
        /// Its DispId, 1610743817, is one more than Missing15's.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743817)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing16();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743818)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing17();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743819)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing18();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743820)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing19();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743821)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing20();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743822)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing21();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743823)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing22();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743824)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing23();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743825)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing24();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743826)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing25();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743827)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing26();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743828)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing27();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743829)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing28();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743830)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing29();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743831)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing30();
        
        /// <summary>
        /// Still part of the consecutive restricted run. Reordering these declarations does not
        /// change their DispIds, because the attribute fixes each number.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743832)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing31();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743833)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing32();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743834)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing33();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743835)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing34();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743836)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing35();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743837)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing36();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743838)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing37();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743839)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing38();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743840)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing39();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743841)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing40();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743842)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing41();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743843)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing42();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743844)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing43();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743845)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing44();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743846)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing45();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743847)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing46();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743848)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing47();
        
        /// <summary>
        /// Last of the restricted run, at DispId 1610743849. The members after it lack PreserveSig,
        /// so from here on a failing HRESULT is raised as a .NET exception instead of being
        /// dropped.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610743849)]
        [System.Runtime.InteropServices.TypeLibFunc((short)1)]
        public virtual extern void Missing48();
        
        /// <summary>
        /// Returns the COM object's answer on whether a new record may be added. Both parameters
        /// are optional in/out refs, so whatever the caller passes goes to the object, and whatever
        /// the object writes into the reason code and the BSTR message is copied back into the
        /// caller's variables. IBBPermissionInfo has its own explicit CanAdd further down, and a
        /// call through that interface binds there instead of here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809421)]
        public virtual extern bool CanAdd([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Same in/out pair as CanAdd. Further down, IBBPermissionInfo and IBBAction each have an
        /// explicit CanBeDeleted. A call made through a class reference binds to this public
        /// member, while a call through either interface binds to that interface's explicit member,
        /// even though the signatures are identical.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809422)]
        public virtual extern bool CanBeDeleted([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Mirrors CanBeDeleted, with explicit twins for IBBPermissionInfo and IBBAction. Which
        /// member runs depends on the static type of the reference, not on the runtime object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809423)]
        public virtual extern bool CanBeSaved([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The only permission check that takes an input key. The int is passed in only, and the
        /// two denial parameters travel both ways. The explicit IBBPermissionInfo.CanLoad names its
        /// first parameter lID rather than lParentID, so a C# named argument has to use the name of
        /// the member actually being called, for example `lParentID: 7` here and `lID: 7` through
        /// the interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809424)]
        public virtual extern bool CanLoad([System.Runtime.InteropServices.In] int lParentID, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Unlike the explicit IBBTopObject.Delete and IBBAction.Delete, which return void, this
        /// public Delete returns a VARIANT (UnmanagedType.Struct on an object return). Only callers
        /// holding a class reference receive that value. The CLR converts it to a boxed .NET value,
        /// or to null for an empty VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809425)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object Delete();
        
        /// <summary>
        /// The session context is passed by ref as a COM interface pointer in both directions.
        /// After the call, the caller's variable holds whatever interface the object wrote back,
        /// which may not be the reference that went in.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809427)]
        public virtual extern void Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref NORLETEC.IBBSessionContext oSessionContext);
        
        /// <summary>
        /// This overload competes with the one-argument Load(int) further down. C# prefers a
        /// candidate that needs no default values, so `Load(5)` binds to Load(int), not to this
        /// method with bReadOnly false. To reach this overload, pass both arguments, as in `Load(5,
        /// false)` or `Load(5, true)`.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809429)]
        public virtual extern void Load([System.Runtime.InteropServices.In] int lID, [System.Runtime.InteropServices.In] bool bReadOnly = false);
        
        /// <summary>
        /// Public Save, which is distinct from the explicit IBBMetaField.Save, IBBTopObject.Save
        /// and IBBAction.Save. Without PreserveSig, a failing HRESULT from the object is raised as
        /// a .NET exception, so callers need to handle that exception rather than check a return
        /// value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809430)]
        public virtual extern void Save();
        
        /// <summary>
        /// Public CloseDown. The explicit IBBTopObject, IBBAction and IBBDataObject versions are
        /// separate members, so the static type of the reference chooses which one the runtime
        /// dispatches.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809436)]
        public virtual extern void CloseDown();
        
        /// <summary>
        /// The setter half of an indexed property. It shares DispId 1745027104 with
        /// get_StaticEntryField below, and together they form one put/get pair in the type library.
        /// C# cannot declare a named indexed property on a class, so the pair appears as two
        /// SpecialName methods: `set_StaticEntryField(field, 3)` writes 3, and a later get for the
        /// same field asks the COM object again, because no managed storage exists here.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027104)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_StaticEntryField([System.Runtime.InteropServices.In] NORLETEC.EACTIONSFields lFieldConstant, [System.Runtime.InteropServices.In] int __MIDL_4001);
        
        /// <summary>
        /// The getter for the pair above. It is keyed by the EACTIONSFields enum, whereas the
        /// IBBMetaField getters that follow take a plain int. C# enums are not range-checked, so
        /// any int cast to EACTIONSFields is passed through unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027104)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_StaticEntryField([System.Runtime.InteropServices.In] NORLETEC.EACTIONSFields lFieldConstant);

        /// <summary>
        /// Returns a VARIANT that the CLR unboxes into whichever .NET type matches its variant
        /// type, or null when the VARIANT is empty. Callers should therefore test the runtime type
        /// before casting, because fields differ in what they hold.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// This run of get_ methods answers questions about one field, identified by an int field
        /// constant, the same key type the IBBDataObject indexer takes. Each one is a separate COM
        /// call, so results are not cached on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_FieldIsForeignKey([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// The enum result is marshaled as its underlying int. A value the COM object returns that
        /// EFormatDescriptors does not name still arrives unchanged, so a switch over it needs a
        /// default branch.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern NORLETEC.EFormatDescriptors get_FormatDescriptor([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// A plain int from the object. This wrapper enforces no length, so checking a string
        /// against it before assigning it through the indexer is the caller's job.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_MaxFieldLength([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Keyed by EBBSpecialFields instead of a field constant, and it returns an int. As with
        /// every enum parameter here, undefined enum values reach the object unchecked.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_SpecialFieldNumber([System.Runtime.InteropServices.In] NORLETEC.EBBSpecialFields SpecialField);
        
        /// <summary>
        /// get_StaticTableNumber and get_UserTableNumber further down take the same key but are
        /// separate COM members, so equal results for a given field are up to the object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_TableNumber([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// The BSTR result becomes a .NET string, and a null BSTR arrives as null.
        /// FieldNumberFromName has the opposite shape, taking a name and returning an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Name([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Read-only here, whereas UserRequired below has both a getter and a setter. Only the
        /// User-prefixed flag can be changed through this wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_Required([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// A bool per field constant, fetched from the object on every call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UpdateIfNotDirty([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Not a SpecialName accessor, so it is an ordinary method. The name is marshaled as a
        /// BSTR, and a null C# string goes across as a null BSTR. The result for a name the object
        /// does not know is decided entirely by the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sName);
        
        /// <summary>
        /// A third table-number query alongside get_TableNumber and get_UserTableNumber, keyed the
        /// same way.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_StaticTableNumber([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Getter half of the UserRequired pair. The setter below takes the field constant first
        /// and the new bool value second.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserRequired([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// `__MIDL_0522` is the value being assigned. For example, `set_UserRequired(f, true)`
        /// followed by `get_UserRequired(f)` asks the object again rather than reading a managed
        /// copy.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_UserRequired([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] bool __MIDL_0522);
        
        /// <summary>
        /// Getter half of the UserHidden pair, with its setter immediately after.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserHidden([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Assigns UserHidden for one field constant, with the bool passed in only.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_UserHidden([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] bool __MIDL_0524);
        
        /// <summary>
        /// Getter half of the UserLookup pair.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserLookup([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Assigns UserLookup for one field constant, following the same argument order as the
        /// other setters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_UserLookup([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] bool __MIDL_0526);
        
        /// <summary>
        /// The BSTR getter of the DisplayText pair, returning a .NET string or null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Sets DisplayText. The new text is marshaled as a BSTR, so a null string is sent as a
        /// null BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_DisplayText([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string __MIDL_0528);
        
        /// <summary>
        /// The explicit IBBMetaField.Save, distinct from the public Save. It runs only when Save is
        /// invoked through an IBBMetaField reference, for example after changing the User-prefixed
        /// settings through that interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBMetaField.Save();
        
        /// <summary>
        /// The table-number query for the User side of the metadata, keyed by the same field
        /// constant.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_UserTableNumber([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Unlike the User-prefixed flags above, this one has no setter in this wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserCanEdit([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// A per-field read-only flag. It is a different member from the IBBAction.ReadOnlyMode
        /// property, which has no key.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_ReadOnly([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Both bounds are 32-bit ints, so range checks built on them cover only the int span, from
        /// −2147483648 to 2147483647.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_MinNumericValue([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// The upper bound, paired with get_MinNumericValue, and fetched by a separate COM call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_MaxNumericValue([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Takes two keys, a field constant and an EBBFieldProperties value, so the answer can
        /// differ per property of the same field.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserCanEditProperty([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] NORLETEC.EBBFieldProperties eFieldProperty);
        
        /// <summary>
        /// A bool per field constant, computed by the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_ValidForSystem([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// A bool per field constant. It is a separate call from get_ValidForSystem, so the two
        /// flags can differ.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_ValidForObjectState([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Keyed by a child ID, not a field constant. The result is a BSTR that becomes a .NET
        /// string or null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([System.Runtime.InteropServices.In] int lChildID);
        
        /// <summary>
        /// Returns a bbSearchTypes enum, which is not range-checked on arrival.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern NORLETEC.bbSearchTypes get_FieldSearchType([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// An int per field constant, taken as the object reports it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_Sequence([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Use GACD as the name stands. This bool getter and the int getter below both take a field
        /// constant.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_IsGACDField([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// An int per field constant. Any meaning of its bits is defined by the COM object, not by
        /// this wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_GACDAvailableOptions([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// The explicit IBBPermissionInfo version of CanBeSaved. It is bound only when the call
        /// goes through an IBBPermissionInfo reference, and it has the same in/out denial pair as
        /// the public method.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBPermissionInfo.CanBeSaved([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The explicit IBBPermissionInfo CanBeDeleted, with the same parameter marshaling as the
        /// public and IBBAction versions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBPermissionInfo.CanBeDeleted([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The explicit IBBPermissionInfo CanLoad. Its key parameter is named lID, which matters
        /// only for named arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBPermissionInfo.CanLoad([System.Runtime.InteropServices.In] int lID, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The explicit IBBPermissionInfo CanAdd, bound when calling through that interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBPermissionInfo.CanAdd([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The public rule count. IBBSpecificRule has its own explicit Count further down. The rule
        /// numbers given to Description and Valid are not range-checked here, so out-of-range
        /// handling is up to the object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Count();
        
        /// <summary>
        /// Returns the text for one rule number as a BSTR converted to a .NET string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string Description([System.Runtime.InteropServices.In] int lRuleNumber);
        
        /// <summary>
        /// One of two Valid overloads. A call with one int argument binds here, while the overload
        /// that also takes a ref int can report the offending field.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([System.Runtime.InteropServices.In] int lRuleNumber);
        
        /// <summary>
        /// A separate call from Save. The wrapper itself imposes no call order, so any sequencing
        /// with Save is enforced, if at all, by the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();
        
        /// <summary>
        /// Keyed by EImportProperties, and returns a VARIANT that the CLR converts to a boxed .NET
        /// value or null. Callers should check its type before casting.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_Property([System.Runtime.InteropServices.In] NORLETEC.EImportProperties lPropertyType);
        
        /// <summary>
        /// A bool per field constant, reported by the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_IsImportField([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// The explicit IBBSpecificRule.Count, reached only through an IBBSpecificRule reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int NORLETEC.IBBSpecificRule.Count();
        
        /// <summary>
        /// The explicit IBBSpecificRule.Description, which returns a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        extern string NORLETEC.IBBSpecificRule.Description([System.Runtime.InteropServices.In] int lRuleNumber);
        
        /// <summary>
        /// lInvalidField is an optional in/out int. The caller's value goes in, and whatever field
        /// constant the object writes comes back in the same variable. A call such as `Valid(r, ref
        /// f)` binds here, and `Valid(r)` binds to the other overload.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([System.Runtime.InteropServices.In] int lRuleNumber, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref int lInvalidField);
        
        /// <summary>
        /// The explicit IBBTopObject.Init, which marshals the session context by ref as an
        /// interface pointer just like the public Init.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopObject.Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref NORLETEC.IBBSessionContext oSessionContext);
        
        /// <summary>
        /// The one-argument Load overload. The call `Load(5)` resolves here ahead of Load(int, bool
        /// = false), because C# prefers a candidate that needs no default values.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Load([System.Runtime.InteropServices.In] int lID);
        
        /// <summary>
        /// The explicit IBBTopObject.Delete. It returns void, so the VARIANT that the public Delete
        /// yields is not available through this interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopObject.Delete();
        
        /// <summary>
        /// The explicit IBBTopObject.Save, bound when Save is called through an IBBTopObject
        /// reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopObject.Save();
        
        /// <summary>
        /// The explicit IBBTopObject.CloseDown, one of the four CloseDown members on this class.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopObject.CloseDown();
        
        /// <summary>
        /// The explicit IBBAction indexer, keyed by the EACTIONSFields enum rather than the int
        /// used by the IBBDataObject indexer. Both accessors carry the value as a VARIANT, and the
        /// indexer is reachable only as `((IBBAction)o)[field]`.
        /// </summary>
        extern object NORLETEC.IBBAction.this[[System.Runtime.InteropServices.In] NORLETEC.EACTIONSFields cmp] {
            // The getter returns a VARIANT that the CLR converts into a boxed .NET value, or null
            // when the VARIANT is empty.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            // The setter value is marshaled in only as a VARIANT. The CLR picks the variant type
            // from the boxed .NET value supplied.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// The explicit IBBAction CanBeDeleted, with the same optional in/out denial pair.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBAction.CanBeDeleted([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The explicit IBBAction CanBeSaved, bound only through an IBBAction reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBAction.CanBeSaved([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The explicit IBBAction CloseDown.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBAction.CloseDown();
        
        /// <summary>
        /// The explicit IBBAction Delete. It returns void, unlike the public Delete.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBAction.Delete();
        
        /// <summary>
        /// The explicit IBBAction Init, which passes the session context by ref so the caller's
        /// reference can be replaced.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBAction.Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref NORLETEC.IBBSessionContext oSessionContext);
        
        /// <summary>
        /// C# ignores a default value written on an explicit interface implementation. When calling
        /// through IBBAction, the default for bReadOnly comes from that interface's own
        /// declaration, not from the `= false` here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBAction.Load([System.Runtime.InteropServices.In] int lID, [System.Runtime.InteropServices.In] bool bReadOnly = false);
        
        /// <summary>
        /// A keyless bool property that exists only on IBBAction. It is separate from the per-field
        /// get_ReadOnly and from LoadReadOnly.
        /// </summary>
        extern bool NORLETEC.IBBAction.ReadOnlyMode {
            // The getter asks the COM object on each read.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter marshals the bool in only.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            set;
        }
        
        /// <summary>
        /// The explicit IBBAction Save.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBAction.Save();
        
        /// <summary>
        /// A load that takes only an ID. It is a separate COM member from Load(int, bool), so
        /// passing true to that overload is not guaranteed to behave the same way.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void LoadReadOnly([System.Runtime.InteropServices.In] int lID);
        
        /// <summary>
        /// `QuickView()` passes false for bNonModal, because C# fills in the declared default at
        /// the call site.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([System.Runtime.InteropServices.In] bool bNonModal = false);
        
        /// <summary>
        /// Takes no arguments and returns nothing. Without PreserveSig, a validation failure the
        /// object reports as a failing HRESULT surfaces as a .NET exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Validate();

        /// <summary>
        /// The explicit IBBDataObject CloseDown. TypeLibFunc((short)65) combines FRestricted (1)
        /// and FHidden (64), so browsers and macro callers do not see it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc((short)65)]
        extern void NORLETEC.IBBDataObject.CloseDown();
        
        /// <summary>
        /// Checks a single field constant and, like Validate, reports failure only through an
        /// exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([System.Runtime.InteropServices.In] int lFieldConstant);
        
        /// <summary>
        /// Begins a fields transaction on the COM object. The wrapper keeps no state, so pairing
        /// this call with a commit or rollback is the caller's responsibility.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();
        
        /// <summary>
        /// Commits the fields transaction inside the COM object. Nothing on the managed side tracks
        /// whether a transaction was begun.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();
        
        /// <summary>
        /// Rolls the fields transaction back inside the COM object, with any error raised as an
        /// exception rather than returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
    }
}
