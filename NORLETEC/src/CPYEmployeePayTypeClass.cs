/*
 * Declares the managed side of a COM class that is identified by its Guid. Every member is an
 * extern with a runtime-supplied body, so each call is forwarded to the COM object, and no logic
 * or state lives in this code. The class implements sixteen interfaces. Where two of them declare
 * a member with the same name and signature, one copy is public and the other is an explicit
 * interface implementation. The caller's static type then decides which declaration a call binds
 * to: the class itself, or a cast to that interface.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// TypeLibType 2 is TypeLibTypeFlags.FCanCreate and ClassInterface 0 is
    /// ClassInterfaceType.None, so no class interface is generated and callers work through the
    /// listed interfaces. ComImport together with the Guid makes a plain new expression create the
    /// COM object by that CLSID instead of building a managed instance. Changing the Guid would
    /// point every new instance at a different COM class.
    /// </summary>
    [TypeLibType(((short) 2))]
    [Guid("25C1F308-A8B5-4F01-8EEF-77892E917693")]
    [ClassInterface(((short) 0))]
    [ComImport]
    public class CPYEmployeePayTypeClass : _CPYEmployeePayType, CPYEmployeePayType, IBBFKDataHelper, IBBMetaField, IBBUIConfirmed, IBBPermissionInfo, IBBPYEmpCompTypeEx, IBBTopLockable, IBBWarningRule, IBBTopObject, IBBDeletionRule, IBBImport, IBBFieldsDefaults, IBBSpecificRule, IBBDataObject, IBBGACD
    {
        /// <summary>
        /// The indexer takes a field constant and reads or writes that field as an object. It
        /// carries DispId 0, the default member for late-bound callers. It is an explicit
        /// IBBDataObject member, so C# code must cast to IBBDataObject to index the object;
        /// indexing the class directly does not compile.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Missing7 starts a run that ends at Missing60. Every member in the run takes no
        /// arguments, returns nothing and has TypeLibFunc 1, which is TypeLibFuncFlags.FRestricted.
        /// PreserveSig tells the runtime not to turn a failing HRESULT into an exception for these
        /// calls, so any failure code goes back unchecked.
        /// </summary>
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020000)]
        public virtual extern void Missing7();
        /// <summary>
        /// The DispIds in the run rise by one per name: MissingN carries 0x60020000 plus (N minus
        /// 7). Missing8 therefore gets 0x60020001, and the rule holds through to Missing60.
        /// </summary>
        [DispId(0x60020001)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing8();
        [DispId(0x60020002)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing9();
        [DispId(0x60020003)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing10();
        [TypeLibFunc(((short) 1))]
        [DispId(0x60020004)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing11();
        [DispId(0x60020005)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing12();
        [DispId(0x60020006)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing13();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        [DispId(0x60020007)]
        public virtual extern void Missing14();
        [TypeLibFunc(((short) 1))]
        [DispId(0x60020008)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing15();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020009)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing16();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        [DispId(0x6002000a)]
        public virtual extern void Missing17();
        /// <summary>
        /// Worked check of the numbering rule: Missing18 gives 18 minus 7 = 11, which is 0xb, so
        /// its DispId is 0x6002000b. Inserting or renumbering a member here would break that
        /// one-to-one mapping for late-bound callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        [DispId(0x6002000b)]
        public virtual extern void Missing18();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        [DispId(0x6002000c)]
        public virtual extern void Missing19();
        [DispId(0x6002000d)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing20();
        [DispId(0x6002000e)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing21();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6002000f)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing22();
        [TypeLibFunc(((short) 1))]
        [DispId(0x60020010)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing23();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020011)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing24();
        [DispId(0x60020012)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing25();
        [TypeLibFunc(((short) 1))]
        [DispId(0x60020013)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing26();
        [DispId(0x60020014)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing27();
        [DispId(0x60020015)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing28();
        [DispId(0x60020016)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing29();
        /// <summary>
        /// The attributes on these members appear in varying orders. C# gives attribute order no
        /// meaning, so reordering them changes nothing; the DispId value is what identifies each
        /// member.
        /// </summary>
        [TypeLibFunc(((short) 1))]
        [DispId(0x60020017)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing30();
        [DispId(0x60020018)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing31();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020019)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing32();
        [TypeLibFunc(((short) 1))]
        [DispId(0x6002001a)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing33();
        [DispId(0x6002001b)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing34();
        [DispId(0x6002001c)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing35();
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6002001d)]
        public virtual extern void Missing36();
        [DispId(0x6002001e)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing37();
        [DispId(0x6002001f)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing38();
        [DispId(0x60020020)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing39();
        [DispId(0x60020021)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing40();
        [DispId(0x60020022)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing41();
        [DispId(0x60020023)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing42();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        [DispId(0x60020024)]
        public virtual extern void Missing43();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020025)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing44();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020026)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing45();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020027)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing46();
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020028)]
        public virtual extern void Missing47();
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020029)]
        public virtual extern void Missing48();
        [DispId(0x6002002a)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing49();
        [DispId(0x6002002b)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing50();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6002002c)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing51();
        [TypeLibFunc(((short) 1))]
        [DispId(0x6002002d)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing52();
        [DispId(0x6002002e)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing53();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        [DispId(0x6002002f)]
        public virtual extern void Missing54();
        [DispId(0x60020030)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 1))]
        public virtual extern void Missing55();
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020031)]
        public virtual extern void Missing56();
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020032)]
        public virtual extern void Missing57();
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60020033)]
        public virtual extern void Missing58();
        [DispId(0x60020034)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing59();
        /// <summary>
        /// Missing60 closes the run: 60 minus 7 = 53, which is 0x35, matching its DispId
        /// 0x60020035.
        /// </summary>
        [DispId(0x60020035)]
        [TypeLibFunc(((short) 1))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing60();
        /// <summary>
        /// Init takes the session context by reference in both directions, so the COM side may
        /// replace the caller's reference. An explicit IBBTopObject.Init with the same signature
        /// also exists, and a call made through that interface binds there, not here.
        /// </summary>
        [DispId(0x60030075)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030076)]
        public virtual extern void CloseDown();
        /// <summary>
        /// This Load takes an ID and an optional by-reference read-only flag. It overloads the
        /// single-argument Load further down, and the presence of the second argument picks the
        /// overload. LoadReadOnly takes only the ID and is a separate entry point.
        /// </summary>
        [DispId(0x60030077)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Load([In] int lID, [In, Optional, Out] ref bool bReadOnly);
        /// <summary>
        /// This public Save is separate from the explicit IBBMetaField.Save and IBBTopObject.Save.
        /// A call on the class binds here, while a call through either interface binds to that
        /// interface's declaration.
        /// </summary>
        [DispId(0x60030078)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Save();
        [DispId(0x60030079)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Validate();
        [DispId(0x6003007a)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Delete();
        /// <summary>
        /// Getter and setter share DispId 0x68030073, and SpecialName marks them as property
        /// accessors. They are declared as plain methods, so C# code calls get_StaticEntryField and
        /// set_StaticEntryField by name. The index is the EPYEMPLOYEECOMPTYPESFields enum, not the
        /// plain int used by the metadata members below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(0x68030073)]
        public virtual extern int get_StaticEntryField([In] EPYEMPLOYEECOMPTYPESFields lFieldConstant);
        [DispId(0x68030073)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_StaticEntryField([In] EPYEMPLOYEECOMPTYPESFields lFieldConstant, [In] int __MIDL_4232);
        [DispId(0x68030072)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ReadOnlyMode();
        /// <summary>
        /// Unlike the StaticEntryField setter, this property setter takes its value by reference.
        /// The caller must pass a variable, which the COM side may change. The same pattern repeats
        /// for FromCalcs, PayDate, Saved, Continue, Distribute, FromGroupAssignment and
        /// IsTimesheetCalcs.
        /// </summary>
        [SpecialName]
        [DispId(0x68030072)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_ReadOnlyMode([In, Out] ref bool __MIDL_4234);
        /// <summary>
        /// CanAdd returns whether the action is allowed and reports the reason code and message
        /// through optional by-reference parameters. The message crosses as a BSTR. CanBeDeleted,
        /// CanBeSaved and CanLoad follow the same shape, and CanLoad also takes the record ID.
        /// Explicit IBBPermissionInfo copies of all four appear further down.
        /// </summary>
        [DispId(0x6003007b)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        [DispId(0x6003007c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003007d)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        [DispId(0x6003007e)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300b0)]
        public virtual extern void ApplyConfigPayTypeDefaults();
        /// <summary>
        /// Returns the annotation as a BSTR for the given employee ID. bDisplayOn is passed by
        /// reference, so the COM side can both read and update the caller's flag.
        /// </summary>
        [DispId(0x600300b1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetEmployeeAnnotation([In] int lEmployeeID, [In, Out] ref bool bDisplayOn);
        [DispId(0x600300b2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetScheduleID();
        /// <summary>
        /// The Currency marshalling carries the result as a 64-bit integer scaled by 10000, so the
        /// decimal keeps at most four fractional digits. For example, 1234.5678 travels as
        /// 12345678. The as-of date is passed as a string, not a DateTime.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Currency)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300b6)]
        public virtual extern decimal ProjectedAnnualGross([MarshalAs(UnmanagedType.BStr), In] string sAsOfDate);
        /// <summary>
        /// The employee ID goes in by reference, and the result comes back as the CPYEmployee
        /// interface marshalled as a COM interface pointer.
        /// </summary>
        [DispId(0x68030014)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYEmployee get_Employee([In, Out] ref int lID);
        /// <summary>
        /// Takes a schedule ID and an optional flag. A call made through IBBPYEmpCompTypeEx binds
        /// to the explicit declaration with the same signature further down, not to this one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300b8)]
        public virtual extern void LoadConfigScheduleSchedules([In] int lScheduleID, [In, Optional] bool bIgnoreScheduleType);
        [DispId(0x600300bb)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DistributeEvenly();
        /// <summary>
        /// This overload takes the period date by reference and returns an int. Its namesake
        /// further down takes the date by value and returns EST_PY7ScheduleStatus. C# chooses
        /// between them by the ref keyword at the call site, so dropping or adding ref silently
        /// changes both the call and the result type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300bc)]
        public virtual extern int CheckEffectiveDates([MarshalAs(UnmanagedType.BStr), In, Out] ref string sPeriodDate);
        /// <summary>
        /// FromCalcs shares DispId 0x68030013 across its getter and by-reference setter.
        /// </summary>
        [SpecialName]
        [DispId(0x68030013)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_FromCalcs();
        [DispId(0x68030013)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_FromCalcs([In, Out] ref bool __MIDL_4250);
        /// <summary>
        /// PayDate is held as a BSTR string in both directions, and the setter takes it by
        /// reference.
        /// </summary>
        [DispId(0x68030012)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName]
        public virtual extern string get_PayDate();
        [SpecialName]
        [DispId(0x68030012)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_PayDate([In, Out, MarshalAs(UnmanagedType.BStr)] ref string __MIDL_4252);
        /// <summary>
        /// Saved pairs its getter and setter under DispId 0x68030011.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(0x68030011)]
        public virtual extern bool get_Saved();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(0x68030011)]
        public virtual extern void set_Saved([In, Out] ref bool __MIDL_4254);
        /// <summary>
        /// Continue pairs its getter and setter under DispId 0x68030010.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030010)]
        [SpecialName]
        public virtual extern bool get_Continue();
        [SpecialName]
        [DispId(0x68030010)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_Continue([In, Out] ref bool __MIDL_4256);
        /// <summary>
        /// UpdateEffectiveDates has an explicit IBBPYEmpCompTypeEx twin, and a call through that
        /// interface reaches the twin.
        /// </summary>
        [DispId(0x600300bd)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UpdateEffectiveDates();
        /// <summary>
        /// Distribute pairs its getter and setter under DispId 0x6803000f.
        /// </summary>
        [SpecialName]
        [DispId(0x6803000f)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_Distribute();
        [DispId(0x6803000f)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_Distribute([In, Out] ref bool __MIDL_4258);
        /// <summary>
        /// Returns a Currency-marshalled decimal limited to four fractional digits, as with the
        /// other money results here.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Currency)]
        [DispId(0x600300be)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern decimal GetPaidToDate();
        /// <summary>
        /// The setter is declared before its getter. Both share DispId 0x6803000e, and their order
        /// in the source has no effect.
        /// </summary>
        [DispId(0x6803000e)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_FromGroupAssignment([In, Out] ref bool __MIDL_4262);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6803000e)]
        [SpecialName]
        public virtual extern bool get_FromGroupAssignment();
        /// <summary>
        /// IsTimesheetCalcs pairs its getter and setter under DispId 0x6803000d.
        /// </summary>
        [DispId(0x6803000d)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_IsTimesheetCalcs();
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6803000d)]
        public virtual extern void set_IsTimesheetCalcs([In, Out] ref bool __MIDL_4263);
        /// <summary>
        /// PeriodsPaid returns an int count, while GetAmountPaid returns a Currency decimal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300c1)]
        public virtual extern int PeriodsPaid();
        [return: MarshalAs(UnmanagedType.Currency)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300c2)]
        public virtual extern decimal GetAmountPaid();
        /// <summary>
        /// From here on, most members carry no DispId attribute. set_FieldValue addresses a field
        /// by an int constant plus a translation type and takes the value by reference.
        /// UnmanagedType.Struct on an object marshals it as a VARIANT.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0925);
        /// <summary>
        /// Reads a field as a VARIANT using the same field constant and translation type that the
        /// setter above takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName]
        public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        /// <summary>
        /// These three members take a field constant and report foreign-key facts about that field:
        /// whether it is one, the meta-object it points to, and the target field constant. The
        /// target constant also depends on the translation type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        /// <summary>
        /// Returns a field's default value as a VARIANT, so the caller must check its runtime type.
        /// </summary>
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        /// <summary>
        /// This member is indexed by an EBBSpecialFields value, not by a field constant, and it
        /// returns an int field number.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName]
        public virtual extern string get_Name([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_Required([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        /// <summary>
        /// FieldNumberFromName lacks SpecialName, so it is an ordinary method rather than a
        /// property accessor. It maps a BSTR name to a field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int FieldNumberFromName([MarshalAs(UnmanagedType.BStr), In] string sName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        /// <summary>
        /// The UserRequired, UserHidden and UserLookup setters take the field constant and a bool
        /// by value, unlike the earlier property setters, which take their value by reference.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        /// <summary>
        /// DisplayText reads and writes a BSTR per field constant, and its setter takes the text by
        /// value.
        /// </summary>
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [MarshalAs(UnmanagedType.BStr), In] string __MIDL_0528);
        /// <summary>
        /// This is the explicit IBBMetaField.Save. A call on an IBBMetaField reference binds here,
        /// while a call on the class binds to the public Save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBMetaField.Save();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        /// <summary>
        /// The minimum and maximum numeric values are returned as int for a given field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        /// <summary>
        /// Takes both a field constant and an EBBFieldProperties value, so permission can be
        /// answered per property of a field.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        /// <summary>
        /// Indexed by a child ID, not a field constant, and returns a BSTR description.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        /// <summary>
        /// These four members are explicit IBBPermissionInfo implementations with the same
        /// signatures as the public CanBeSaved, CanBeDeleted, CanLoad and CanAdd above. Callers
        /// holding an IBBPermissionInfo reference reach these.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, MarshalAs(UnmanagedType.BStr), Optional, Out] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        /// <summary>
        /// By default, COM interop marshals DateTime as an OLE DATE. The two trailing flags default
        /// to false when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IsValidForCalculation([In] DateTime dStartDate, [In] DateTime dEndDate, [In] bool bAsRecalc = false, [In] bool bTimesheetCalc = false);
        /// <summary>
        /// The first flag is required. The second defaults to false, and the DateTime is optional
        /// with no explicit default. DistributeByPercent further down has exactly the same
        /// parameter shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DistributeEvenlyEx([In] bool bUseOriginalCompTypeSchedule, [In, Optional, DefaultParameterValue(false)] bool bUseOverwriteScheduleFrom, [In, Optional] DateTime dOverwriteScheduleFrom);
        /// <summary>
        /// Returns the result through the IBBDataObject interface. bReadOnly defaults to false when
        /// the caller omits it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern IBBDataObject GetOriginalCompType([In] bool bReadOnly = false);
        /// <summary>
        /// Takes the source as an IBBDataObject interface pointer. bOverwriteExistingSchedule
        /// defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CreateCompTypeCopy([MarshalAs(UnmanagedType.Interface), In] IBBDataObject oDupCompType, [In] bool bOverwriteExistingSchedule = false);
        /// <summary>
        /// The first two flags are required and passed by value. The two by-reference flags default
        /// to false, and the two dates are optional by-reference parameters, so the COM side can
        /// write back to any of them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void LoadDefaultSchedule([In] bool bTryOriginalFirst, [In] bool bLoadOnlyScheduled, [In, Optional, DefaultParameterValue(false), Out] ref bool bDeleteExistingSchedule, [In, Out, Optional, DefaultParameterValue(false)] ref bool bUseCalculationRange, [In, Optional, Out] ref DateTime dtStartDate, [In, Out, Optional] ref DateTime dtEndDate);
        /// <summary>
        /// This explicit IBBPYEmpCompTypeEx copy matches the public LoadConfigScheduleSchedules
        /// signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBPYEmpCompTypeEx.LoadConfigScheduleSchedules([In] int lScheduleID, [In, Optional] bool bIgnoreScheduleType);
        /// <summary>
        /// This is the by-value overload of CheckEffectiveDates, and it returns the
        /// EST_PY7ScheduleStatus enum instead of an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern EST_PY7ScheduleStatus CheckEffectiveDates([MarshalAs(UnmanagedType.BStr), In] string sPeriodDate);
        /// <summary>
        /// ScheduleDetails is a get-only explicit property of IBBPYEmpCompTypeEx. It returns an
        /// IBBDataCollection and can only be read through a cast to that interface.
        /// </summary>
        extern IBBDataCollection IBBPYEmpCompTypeEx.ScheduleDetails { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBPYEmpCompTypeEx.UpdateEffectiveDates();
        /// <summary>
        /// Same parameter shape and defaults as DistributeEvenlyEx.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DistributeByPercent([In] bool bUseOriginalCompTypeSchedule, [In, Optional, DefaultParameterValue(false)] bool bUseOverwriteScheduleFrom, [In, Optional] DateTime dOverwriteScheduleFrom);
        /// <summary>
        /// LoadReadOnly takes only the record ID and has no by-reference flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void LoadReadOnly([In] int lID);
        /// <summary>
        /// The public Count, Description and the two-argument Valid sit beside explicit
        /// IBBSpecificRule versions with identical signatures. Calls through IBBSpecificRule reach
        /// the explicit ones.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Count();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);
        /// <summary>
        /// Valid takes a rule number from the same numbering used by Count and Description. It can
        /// report the offending field through the optional by-reference int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        /// <summary>
        /// These explicit IBBTopObject members duplicate the public Init, Delete, Save and
        /// CloseDown signatures. Which declaration is called depends on whether the reference is
        /// typed as IBBTopObject.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopObject.Init([MarshalAs(UnmanagedType.Interface), In, Out] ref IBBSessionContext oSessionContext);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Load([In] int lID);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopObject.Delete();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopObject.Save();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopObject.CloseDown();
        /// <summary>
        /// This rule set has explicit Count and Description but a public single-argument Valid.
        /// Valid therefore differs from the two-argument overload only by not reporting an invalid
        /// field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IBBDeletionRule.Count();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBDeletionRule.Description([In] int lRuleNumber);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Valid([In] int lRuleNumber);
        /// <summary>
        /// PrepareForSave takes no parameters and returns nothing, so any result is visible only
        /// through later calls on the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrepareForSave();
        /// <summary>
        /// Indexed by an EImportProperties value and returns a VARIANT, so the caller must check
        /// the runtime type.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        /// <summary>
        /// Indexed by a child-object number, not a field constant.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ChildCanBeDefaulted([In] int lChildObject);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IBBSpecificRule.Count();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBSpecificRule.Description([In] int lRuleNumber);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBSpecificRule.Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        /// <summary>
        /// bNonModal defaults to false when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void QuickView([In] bool bNonModal = false);
        /// <summary>
        /// This explicit IBBDataObject.Validate is distinct from the public Validate, and a call
        /// through IBBDataObject binds here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBDataObject.Validate();
        /// <summary>
        /// TypeLibFunc 0x41 combines FRestricted (0x01) with FHidden (0x40), so this CloseDown is
        /// both restricted and hidden in the type library, unlike the public and IBBTopObject
        /// versions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short) 0x41))]
        extern void IBBDataObject.CloseDown();
        /// <summary>
        /// Validates a single field chosen by its field constant, where Validate checks the whole
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// Begin, Commit and Rollback take no arguments and return nothing. Nothing in this code
        /// links them to each other, so any state held between them lives in the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void BeginFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CommitFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RollbackFieldsTransaction();
        /// <summary>
        /// Both GACD members take a field constant. One answers whether the field takes part, and
        /// the other returns its available options as an int.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
    }
}
