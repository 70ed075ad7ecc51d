/*
 * Exposes a COM record object to .NET code: creating an instance asks COM for the object
 * registered under the GUID below, and every member forwards to that object. No member has a body.
 * Each method, accessor and indexer is extern with InternalCall, so the runtime marshals arguments
 * as each parameter's attributes say and calls the COM side. The class implements fifteen
 * interfaces that overlap in names such as Init, Save, Delete, CloseDown, Validate and the Can…
 * permission checks. Where they overlap, a public virtual member serves calls made on the class,
 * and an explicit implementation serves calls made through the named interface. Record loading,
 * saving, validation, deletion, field metadata, foreign-key translation, import properties and
 * rule checks all pass through these members to the same underlying COM instance.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// ComImport together with the Guid attribute makes `new CPYCalculationClass()` create the COM
    /// class with that CLSID. If that class is not registered, construction throws a COMException.
    /// FCanCreate marks the type as creatable. ClassInterfaceType.None stops the runtime from
    /// generating a class interface, so COM callers reach this object only through the interfaces
    /// listed in the base list.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("C81F8252-1099-4EA3-B946-B02A9B0F9AB1")]
    public class CPYCalculationClass : _CPYCalculation, CPYCalculation, IBBTopObject, IBBDeletionRule, IBBSpecificRule, IBBPYCalculationEx, IBBDataObject, IBBWeakObj, IBBImport, IBBPermissionInfo, IBBImportBrowseField, IBBMetaField, IBBFKDataHelper, IBBUIConfirmed, IBBTopLockable
    {
        /// <summary>
        /// DISPID 0 is the automation default member, so late-bound clients can index the object
        /// directly. This indexer is an explicit IBBDataObject implementation, so C# code can reach
        /// it only through a reference typed as IBBDataObject. It takes an int field constant, and
        /// the object value crosses as a VARIANT in both the getter and the setter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Missing7 through Missing57 are 51 parameterless void methods with consecutive dispatch
        /// IDs from 0x60020000 to 0x60020032. FRestricted keeps them from being called by
        /// automation and scripting clients. PreserveSig with a void return means the runtime
        /// throws no exception for a failing HRESULT from any of them.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020000)]
        public virtual extern void Missing7();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020001)]
        public virtual extern void Missing8();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020002)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020003)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing10();
        [DispId(0x60020004)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020005)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing12();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020006)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing13();
        [DispId(0x60020007)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing14();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020008)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing15();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020009)]
        public virtual extern void Missing16();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x6002000A)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing17();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002000B)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing18();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x6002000C)]
        public virtual extern void Missing19();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x6002000D)]
        public virtual extern void Missing20();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002000E)]
        public virtual extern void Missing21();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x6002000F)]
        public virtual extern void Missing22();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020010)]
        public virtual extern void Missing23();
        [DispId(0x60020011)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing24();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020012)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing25();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020013)]
        public virtual extern void Missing26();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020014)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing27();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020015)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing28();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020016)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing29();
        [DispId(0x60020017)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing30();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020018)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing31();
        [DispId(0x60020019)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing32();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002001A)]
        public virtual extern void Missing33();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002001B)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing34();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x6002001C)]
        public virtual extern void Missing35();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002001D)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing36();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x6002001E)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing37();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002001F)]
        public virtual extern void Missing38();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020020)]
        public virtual extern void Missing39();
        [DispId(0x60020021)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing40();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020022)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing41();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020023)]
        public virtual extern void Missing42();
        [DispId(0x60020024)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing43();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020025)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing44();
        [DispId(0x60020026)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing45();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020027)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing46();
        [DispId(0x60020028)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing47();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(0x60020029)]
        public virtual extern void Missing48();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002002A)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing49();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002002B)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing50();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002002C)]
        public virtual extern void Missing51();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002002D)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing52();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002002E)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing53();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002002F)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing54();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020030)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing55();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020031)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing56();
        /// <summary>
        /// Last of the restricted run, at DISPID 0x60020032. The attribute order varies from one
        /// entry to the next, but that order has no effect on how the runtime reads the attributes.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020032)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing57();

        /// <summary>
        /// The session context is passed by reference in both directions. After the call, the
        /// caller's variable holds whatever interface pointer the COM side leaves in it, which may
        /// differ from the one passed.
        /// </summary>
        [DispId(0x60030064)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([MarshalAs(UnmanagedType.Interface), In, Out]ref IBBSessionContext oSessionContext);
        /// <summary>
        /// Public counterpart of the explicit IBBTopObject.CloseDown and IBBDataObject.CloseDown
        /// further down. Which of the three runs depends only on the static type of the reference
        /// used for the call.
        /// </summary>
        [DispId(0x60030065)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CloseDown();
        /// <summary>
        /// bReadOnly is Optional and passed in both directions, so late-bound callers may leave it
        /// out, and a caller that supplies it reads back the value the COM side leaves there. The
        /// single-argument Load further down is a separate overload.
        /// </summary>
        [DispId(0x60030066)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In] int lID, [Optional, In, Out]ref bool bReadOnly);
        /// <summary>
        /// Public Save, with dispatch ID 0x60030068. Calls through IBBTopObject or IBBMetaField go
        /// to the explicit Save implementations for those interfaces instead.
        /// </summary>
        [DispId(0x60030068)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();
        /// <summary>
        /// Calls through an IBBDataObject reference land on the explicit IBBDataObject.Validate
        /// below, not here.
        /// </summary>
        [DispId(0x60030069)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();
        [DispId(0x6003006A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Delete();
        /// <summary>
        /// StaticEntryField is an indexed property split into get_ and set_ accessors that share
        /// DISPID 0x68030062, as automation requires for a property get and put. The index is an
        /// EPYCALCULATIONSFields value and the stored value is an int.
        /// </summary>
        [DispId(0x68030062)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_StaticEntryField([In]EPYCALCULATIONSFields lFieldConstant);
        /// <summary>
        /// The new value is passed by value here, unlike the ReadOnlyMode and Parent setters, which
        /// take theirs by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030062)]
        public virtual extern void set_StaticEntryField([In]EPYCALCULATIONSFields lFieldConstant, [In]int MemberValue);
        /// <summary>
        /// ReadOnlyMode's getter and setter share DISPID 0x68030061, so late binding tells them
        /// apart only by invoke kind.
        /// </summary>
        [DispId(0x68030061)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ReadOnlyMode();
        /// <summary>
        /// The setter takes its bool by reference in both directions, so the caller's variable may
        /// hold a different value after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030061)]
        public virtual extern void set_ReadOnlyMode([In, Out] ref bool MemberValue);
        /// <summary>
        /// CanAdd and the three checks after it return a bool. Each also passes a bbCantSaveReasons
        /// code and a BSTR message by reference in both directions, so the callee can write a
        /// reason into the caller's variables alongside the result. Both arguments are Optional for
        /// late-bound callers.
        /// </summary>
        [DispId(0x6003006B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanAdd([Optional, In, Out]ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)]ref string sDeniedMsg);
        [DispId(0x6003006C)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeDeleted([Optional, In, Out]ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)]ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003006D)]
        public virtual extern bool CanBeSaved([Optional, In, Out]ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)]ref string sDeniedMsg);
        /// <summary>
        /// CanLoad takes the record ID by value ahead of the two optional reason arguments. The
        /// explicit IBBPermissionInfo versions further down have the same parameter list.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003006E)]
        public virtual extern bool CanLoad([In]int lID, [Optional, In, Out]ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)]ref string sDeniedMsg);
        /// <summary>
        /// Parent is an interface-typed property whose get and set share DISPID 0x68030011. The
        /// getter returns a CPYCalcbatch interface pointer.
        /// </summary>
        [DispId(0x68030011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYCalcbatch get_Parent();
        /// <summary>
        /// The new parent is passed by reference as an interface, so the caller's variable may be
        /// replaced by the callee.
        /// </summary>
        [DispId(0x68030011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_Parent([In, MarshalAs(UnmanagedType.Interface), Out]ref CPYCalcbatch MemberValue);
        /// <summary>
        /// Both IBBDataObject arguments go by reference in both directions, so after the call
        /// oCheck and CurrentBank can refer to different objects than the ones passed. lCalcID goes
        /// by value.
        /// </summary>
        [DispId(0x6003009F)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PYCreateCheckDist([In, MarshalAs(UnmanagedType.Interface), Out]ref IBBDataObject oCheck, [In] int lCalcID, [In, Out, MarshalAs(UnmanagedType.Interface)]ref IBBDataObject CurrentBank);
        /// <summary>
        /// Criteria is a BSTR property whose get and set share DISPID 0x68030006.
        /// </summary>
        [DispId(0x68030006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Criteria();
        [DispId(0x68030006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_Criteria([In, MarshalAs(UnmanagedType.BStr), Out]ref string MemberValue);
        /// <summary>
        /// Returns a BSTR and also passes sEndDate and lEmployeeID by reference. The callee may
        /// therefore change both of the caller's variables as well as producing the returned
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300BB)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PayPeriodEndDate([Out, MarshalAs(UnmanagedType.BStr), In]ref string sEndDate, [Out, In]ref int lEmployeeID);
        /// <summary>
        /// The timebatch ID goes by value, so nothing is written back to the caller.
        /// </summary>
        [DispId(0x600300C6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool TimesheetExists([In] int lTimebatchId);
        /// <summary>
        /// Unlike TimesheetExists, this method takes its ID by reference, so the caller's lCalcID
        /// variable may change across the call.
        /// </summary>
        [DispId(0x600300C8)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CalcExists([Out, In]ref int lCalcID);

        /// <summary>
        /// Explicit IBBTopObject.Init. A call through an IBBTopObject reference reaches this member
        /// rather than the public Init, even though both carry the same parameter list.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopObject.Init([MarshalAs(UnmanagedType.Interface), Out, In]ref IBBSessionContext oSessionContext);
        /// <summary>
        /// Single-argument overload of Load. C# picks it when no read-only flag is supplied, and
        /// the call carries no read-only argument to the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In] int lID);
        /// <summary>
        /// The explicit IBBTopObject versions of Delete, Save and CloseDown serve only calls made
        /// through an IBBTopObject-typed reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopObject.Delete();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopObject.Save();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopObject.CloseDown();

        /// <summary>
        /// Public rule members. Count, Description and the one-argument Valid serve any listed
        /// interface that maps to them implicitly. IBBSpecificRule has explicit Count and
        /// Description of its own below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In]int lRuleNumber);
        /// <summary>
        /// Because this Count is an explicit IBBSpecificRule implementation, the result depends on
        /// whether the caller holds the class reference or an IBBSpecificRule reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern int IBBSpecificRule.Count();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBSpecificRule.Description([In] int lRuleNumber);
        /// <summary>
        /// Overload of Valid with an Optional lInvalidField passed by reference, through which the
        /// callee can report a field constant along with the bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber, [Out, In, Optional]ref int lInvalidField);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BuildGrossPayDistributionForConversion();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsGrossPayDistDirty();
        /// <summary>
        /// bNonModal defaults to false, so a C# call with no argument passes false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] bool bNonModal = false);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataObject.Validate();
        /// <summary>
        /// The explicit IBBDataObject.CloseDown is marked restricted and hidden in the type
        /// library. Automation browsers do not show it, but an IBBDataObject reference can still
        /// call it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden)]
        extern void IBBDataObject.CloseDown();

        /// <summary>
        /// ValidateField and the three field-transaction calls after it take no status output and
        /// return nothing, so a caller learns of failure only if the COM side raises an error.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
        /// <summary>
        /// These AddRef and RemoveRef are ordinary methods that take an int argument. They are
        /// separate from IUnknown reference counting, which the runtime handles on its own for this
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AddRef([In] int lChildPtr);
        /// <summary>
        /// bStayalive is passed by reference in both directions, so the callee can write a flag
        /// back alongside removing the reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RemoveRef([In] int lChildPtr, [Out, In]ref bool bStayalive);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void WeakReferenceTerminated([In] int lRefPtr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Terminate();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();
        /// <summary>
        /// Property returns a VARIANT chosen by an EImportProperties value. Callers must cast the
        /// returned object to the type that property carries.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        /// <summary>
        /// Returns a BSTR description keyed by a child ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);

        /// <summary>
        /// The explicit IBBPermissionInfo checks have the same signatures as the public Can…
        /// methods above. A call through an IBBPermissionInfo reference comes here, while a call on
        /// the class reference goes to the public versions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([Out, Optional, In]ref bbCantSaveReasons lDeniedReason, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)]ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([Out, Optional, In]ref bbCantSaveReasons lDeniedReason, [Out, Optional, MarshalAs(UnmanagedType.BStr), In]ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [Out, Optional, In]ref bbCantSaveReasons lDeniedReason, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)]ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([In, Optional, Out]ref bbCantSaveReasons lDeniedReason, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)]ref string sDeniedMsg);

        /// <summary>
        /// The field metadata members from here on all take an int field constant. DefaultValue
        /// returns a VARIANT, so its .NET type depends on the field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        /// <summary>
        /// Maximum length is reported as an int per field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        /// <summary>
        /// Unlike the others, this member takes an EBBSpecialFields value rather than a field
        /// constant and returns an int field number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_Required([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        /// <summary>
        /// Maps a field name to its int constant, which is the inverse of get_Name. The name
        /// crosses as a BSTR passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([MarshalAs(UnmanagedType.BStr), In] string sName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        /// <summary>
        /// The UserRequired, UserHidden and UserLookup flags each come as a get_ and set_ pair.
        /// Each setter takes the field constant and the new bool by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool pbNewValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool pbNewValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool pbNewValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        /// <summary>
        /// The new display text is passed by value as a BSTR, unlike the by-reference string
        /// setters earlier in the class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string pbstrNewValue);
        /// <summary>
        /// Explicit IBBMetaField.Save. A call through an IBBMetaField reference reaches this member
        /// and not the public Save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBMetaField.Save();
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
        /// Takes an EBBFieldProperties value as a second index, so edit permission is checked per
        /// field and per property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_Sequence([In] int lFieldConstant);

        /// <summary>
        /// The value goes by reference as a VARIANT in both directions, together with an
        /// EBBFKTranslationTypes value. The caller's object may therefore be replaced by what the
        /// callee leaves there.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In] [Out, MarshalAs(UnmanagedType.Struct)] ref object pvarNewValue);
        /// <summary>
        /// The getter takes the same field constant and translation type as the setter and returns
        /// the value as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        /// <summary>
        /// Returns the bbMetaObjects identifier for the object a foreign-key field refers to.
        /// get_FKObjectFieldConstant then gives the matching field constant on that object for a
        /// given translation type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        /// <summary>
        /// Separate from the Load overloads above, this member takes only an ID and has no
        /// read-only flag argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LoadReadOnly([In] int lID);
        /// <summary>
        /// Explicit CPYCalculation indexer keyed by EPYCALCULATIONSFields, separate from the
        /// int-keyed IBBDataObject indexer at the top. Which one runs depends on the interface type
        /// the caller holds, and both carry the value as a VARIANT.
        /// </summary>
        extern object CPYCalculation.this[[In] EPYCALCULATIONSFields lFieldConstant] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    }
}
