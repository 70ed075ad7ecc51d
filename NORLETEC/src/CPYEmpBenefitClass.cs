/*
 * Wraps a COM object for an employee benefit record: load, save, validate and delete it, read and
 * write its fields by number, query field metadata and permission rules, and distribute or project
 * its amounts over a schedule. Every member is extern with InternalCall, so the runtime forwards
 * each call to the COM object behind this wrapper. It converts arguments on the way: strings to
 * BSTR, bools to VARIANT_BOOL, decimals to COM currency, and objects to VARIANT or interface
 * pointers. All record state lives inside the COM object, and the wrapper keeps none of its own.
 * Any order of calls the object needs, such as a session before loading, is enforced by the COM
 * side and not by these declarations.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// TypeLibType(2) marks the coclass as creatable. Together with ComImport and the Guid, this
    /// means that new CPYEmpBenefitClass() asks COM to create an object with that CLSID, and each
    /// new call yields a separate object. ClassInterfaceType.None means no class interface is
    /// generated. Callers reach the members through this class type or through one of the listed
    /// interfaces. The COM object stays alive until the wrapper is collected or released with
    /// Marshal.ReleaseComObject.
    /// </summary>
    [TypeLibType(2)]
    [ComImport]
    [Guid("0F43645A-0F4C-400D-9CB4-B4E5B3318EB5")]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPYEmpBenefitClass : _CPYEmpBenefit, CPYEmpBenefit, IBBFKDataHelper, IBBMetaField, IBBPermissionInfo, IBBUIConfirmed, IBBPYEmpCompTypeEx, IBBTopLockable, IBBWarningRule, IBBTopObject, IBBDeletionRule, IBBImport, IBBSpecificRule, IBBFieldsDefaults, IBBDataObject, IBBGACD
    {
        /// <summary>
        /// Explicit implementation, so this indexer is reachable only through an IBBDataObject
        /// reference, not through the class type. DispId 0 makes it the default member, so
        /// late-bound callers that write obj(n) land here. The field value crosses in both
        /// directions as a VARIANT, and the int key is passed by value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// This opens a run of 54 members, Missing7 through Missing60, whose DispIds rise by one
        /// each. Each is restricted (TypeLibFunc 1) and takes and returns nothing. Because
        /// PreserveSig is set on a void method, the runtime checks no HRESULT, so a failure inside
        /// any of them never surfaces as an exception to the caller.
        /// </summary>
        [TypeLibFunc(1)]
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing7();
        
        [DispId(1610743809)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing8();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743810)]
        public virtual extern void Missing9();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743811)]
        [TypeLibFunc(1)]
        public virtual extern void Missing10();
        
        [DispId(1610743812)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing11();
        
        [TypeLibFunc(1)]
        [DispId(1610743813)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing12();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(1)]
        [DispId(1610743814)]
        public virtual extern void Missing13();
        
        [TypeLibFunc(1)]
        [DispId(1610743815)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing14();
        
        [DispId(1610743816)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing15();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743817)]
        public virtual extern void Missing16();
        
        [DispId(1610743818)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing17();
        
        [DispId(1610743819)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing18();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743820)]
        [TypeLibFunc(1)]
        public virtual extern void Missing19();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(1)]
        [DispId(1610743821)]
        public virtual extern void Missing20();
        
        [TypeLibFunc(1)]
        [DispId(1610743822)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing21();
        
        [DispId(1610743823)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing22();
        
        [TypeLibFunc(1)]
        [DispId(1610743824)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing23();
        
        [DispId(1610743825)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing24();
        
        [TypeLibFunc(1)]
        [DispId(1610743826)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing25();
        
        [DispId(1610743827)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing26();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743828)]
        [TypeLibFunc(1)]
        public virtual extern void Missing27();
        
        [TypeLibFunc(1)]
        [DispId(1610743829)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing28();
        
        [TypeLibFunc(1)]
        [DispId(1610743830)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing29();
        
        [DispId(1610743831)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing30();
        
        [TypeLibFunc(1)]
        [DispId(1610743832)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing31();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743833)]
        public virtual extern void Missing32();
        
        [TypeLibFunc(1)]
        [DispId(1610743834)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing33();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743835)]
        public virtual extern void Missing34();
        
        [TypeLibFunc(1)]
        [DispId(1610743836)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing35();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743837)]
        public virtual extern void Missing36();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743838)]
        public virtual extern void Missing37();
        
        [TypeLibFunc(1)]
        [DispId(1610743839)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing38();
        
        [TypeLibFunc(1)]
        [DispId(1610743840)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing39();
        
        [DispId(1610743841)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing40();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743842)]
        public virtual extern void Missing41();
        
        [DispId(1610743843)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing42();
        
        [DispId(1610743844)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing43();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743845)]
        public virtual extern void Missing44();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743846)]
        public virtual extern void Missing45();
        
        [TypeLibFunc(1)]
        [DispId(1610743847)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing46();
        
        [DispId(1610743848)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(1)]
        public virtual extern void Missing47();
        
        [DispId(1610743849)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(1)]
        public virtual extern void Missing48();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743850)]
        public virtual extern void Missing49();
        
        [DispId(1610743851)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing50();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(1)]
        [DispId(1610743852)]
        public virtual extern void Missing51();
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743853)]
        public virtual extern void Missing52();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743854)]
        [TypeLibFunc(1)]
        public virtual extern void Missing53();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(1)]
        [DispId(1610743855)]
        public virtual extern void Missing54();
        
        [DispId(1610743856)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing55();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743857)]
        [TypeLibFunc(1)]
        public virtual extern void Missing56();
        
        [TypeLibFunc(1)]
        [DispId(1610743858)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing57();
        
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(1)]
        [DispId(1610743859)]
        public virtual extern void Missing58();
        
        [DispId(1610743860)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(1)]
        public virtual extern void Missing59();
        
        /// <summary>
        /// Last member of the restricted run. The members after it do not use PreserveSig, so a
        /// failing HRESULT from the COM side is turned into a managed exception, usually a
        /// COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(1)]
        [DispId(1610743861)]
        public virtual extern void Missing60();
        
        /// <summary>
        /// The session context is passed in/out as an interface pointer, so the COM side may hand
        /// back a different object in the caller's variable. A call through the class type binds
        /// here. A call through an IBBTopObject reference reaches the explicit Init further down
        /// instead.
        /// </summary>
        [DispId(1610809457)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        
        /// <summary>
        /// The class has three CloseDown entry points: this public one, and the explicit
        /// IBBTopObject and IBBDataObject ones. Which one runs depends only on the static type of
        /// the reference used for the call.
        /// </summary>
        [DispId(1610809458)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CloseDown();
        
        /// <summary>
        /// bReadOnly is in/out: the caller's value is sent, and whatever the COM side writes is
        /// copied back. In C#, Load(5) binds the single-argument Load further down, not this one.
        /// That is because an overload that needs no omitted optional argument beats one that does.
        /// </summary>
        [DispId(1610809459)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In] int lID, [In] [Out] [Optional] ref bool bReadOnly);
        
        /// <summary>
        /// A failure reported by the COM object during save arrives as an exception, not as a
        /// return value. The explicit IBBTopObject.Save and IBBMetaField.Save are separate entry
        /// points.
        /// </summary>
        [DispId(1610809460)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();
        
        /// <summary>
        /// This has no return value, so the outcome is learned only from whether an exception is
        /// thrown.
        /// </summary>
        [DispId(1610809461)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();
        
        /// <summary>
        /// A call through the class type binds here. A call through an IBBTopObject reference
        /// reaches the explicit Delete instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809462)]
        public virtual extern void Delete();
        
        /// <summary>
        /// The enum field constant is passed as a 32-bit integer. The getter and setter share one
        /// DispId, so late-bound callers see a single indexed property.
        /// </summary>
        [DispId(1745027183)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_StaticEntryField([In] [MarshalAs(UnmanagedType.I4)] EPYEMPLOYEECOMPTYPESFields lFieldConstant);
        
        /// <summary>
        /// Unlike most setters in this class, the new value is passed by value, so a literal can be
        /// given directly.
        /// </summary>
        [DispId(1745027183)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_StaticEntryField([In] [MarshalAs(UnmanagedType.I4)] EPYEMPLOYEECOMPTYPESFields lFieldConstant, [In] [MarshalAs(UnmanagedType.I4)] int __MIDL_4125);
        
        /// <summary>
        /// Returns a VARIANT_BOOL. The denial reason and message are in/out, so the caller passes
        /// variables and reads what the COM side wrote into them after the call. A null string
        /// crosses as a null BSTR.
        /// </summary>
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool CanAdd([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Same reason/message contract as CanAdd. The explicit IBBPermissionInfo version is a
        /// separate entry point with the same shape.
        /// </summary>
        [DispId(1610809464)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool CanBeDeleted([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Same in/out reason and message as the other Can methods. A class-typed call binds here,
        /// not to the IBBPermissionInfo one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809465)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool CanBeSaved([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Takes the record ID that a later Load would use, so permission can be checked before
        /// loading. The reason and message follow the same in/out rules as CanAdd.
        /// </summary>
        [DispId(1610809466)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool CanLoad([In] int lID, [In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The target object is marshaled as an IDispatch pointer, so whatever is passed must
        /// expose IDispatch. A managed object gets a COM callable wrapper for this. Being ref, the
        /// variable may come back holding a different object.
        /// </summary>
        [DispId(1610809512)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LoadBenefitIDCombo([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object o, [In] int lBencat);
        
        [DispId(1610809514)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int GetScheduleID();
        
        /// <summary>
        /// The returned BSTR is copied into a managed string and then freed by the runtime.
        /// </summary>
        [DispId(1610809515)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetBenefitCategory([In] [MarshalAs(UnmanagedType.I4)] int lBenID);
        
        /// <summary>
        /// bDisplayOn carries no MarshalAs attribute, but COM interop marshals bool as VARIANT_BOOL
        /// by default. It is in/out, so the COM side can set it alongside the returned text.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetEmployeeAnnotation([In] [MarshalAs(UnmanagedType.I4)] int lEmployeeID, [In] [Out] ref bool bDisplayOn);
        
        /// <summary>
        /// sQuery is optional and in/out. The caller can pass a string and receive a replaced one,
        /// or omit it.
        /// </summary>
        [DispId(1610809523)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool CheckIfBenefitIsLinked([In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sQuery);
        
        [DispId(1610809526)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool CheckBenefitAssigned();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809529)]
        public virtual extern void ApplyConfigBenefitDefaults();
        
        /// <summary>
        /// This overload takes the date string by ref and returns a plain int. The overload further
        /// down takes it by value and returns EST_PY7ScheduleStatus. In C#, writing ref at the call
        /// site selects this one.
        /// </summary>
        [DispId(1610809532)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int CheckEffectiveDates([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sPeriodDate);
        
        /// <summary>
        /// bIgnoreScheduleType is Optional without a default, so a C# caller that omits it sends
        /// false. A class-typed call binds here, not to the explicit IBBPYEmpCompTypeEx version.
        /// </summary>
        [DispId(1610809533)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LoadConfigScheduleSchedules([In] [MarshalAs(UnmanagedType.I4)] int lScheduleID, [In] [MarshalAs(UnmanagedType.VariantBool)] [Optional] bool bIgnoreScheduleType);
        
        /// <summary>
        /// This takes no arguments, unlike DistributeEvenlyEx further down, which adds
        /// schedule-source and overwrite-date options.
        /// </summary>
        [DispId(1610809534)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DistributeEvenly();
        
        /// <summary>
        /// The as-of date travels as a BSTR string, not a DateTime. Amounts cross as COM currency,
        /// a 64-bit count of ten-thousandths. For example, 52000.50 is sent as 520005000, so at
        /// most four decimal places survive. Omitting the optional amount sends zero.
        /// </summary>
        [DispId(1610809535)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal ProjectedAnnualGross([In] [MarshalAs(UnmanagedType.BStr)] string sAsOfDate, [In] [MarshalAs(UnmanagedType.Currency)] [Optional] decimal cSchAnGrossWOPercent);
        
        /// <summary>
        /// The getter and setter share one DispId, so late-bound callers see the two as one
        /// FromCalcs property.
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_FromCalcs();
        
        /// <summary>
        /// The setter takes its value by ref, so a C# caller must pass a variable, for example bool
        /// v = true; set_FromCalcs(ref v). The COM side may also rewrite that variable. The same
        /// applies to the other ref setters below.
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_FromCalcs([In] [MarshalAs(UnmanagedType.VariantBool)] [Out] ref bool __MIDL_4141);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027091)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_PayDate();
        
        /// <summary>
        /// The pay date is a string sent as a BSTR, not a DateTime, so its format is whatever the
        /// COM side parses.
        /// </summary>
        [DispId(1745027091)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_PayDate([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string __MIDL_4143);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027090)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_Saved();
        
        /// <summary>
        /// This is a ref setter like set_FromCalcs, sharing its DispId with get_Saved.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027090)]
        public virtual extern void set_Saved([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool __MIDL_4145);
        
        [DispId(1745027089)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_Continue();
        
        /// <summary>
        /// This is a ref setter sharing its DispId with get_Continue.
        /// </summary>
        [DispId(1745027089)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_Continue([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool __MIDL_4147);
        
        /// <summary>
        /// A class-typed call binds here. An IBBPYEmpCompTypeEx reference reaches the explicit
        /// UpdateEffectiveDates instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809540)]
        public virtual extern void UpdateEffectiveDates();
        
        /// <summary>
        /// Both the amount passed in and the result are COM currency, limited to four decimal
        /// places and to the 64-bit currency range.
        /// </summary>
        [DispId(1610809541)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal ResetPercent([In] [MarshalAs(UnmanagedType.Currency)] decimal cAmount);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(1745027088)]
        public virtual extern bool get_Distribute();
        
        /// <summary>
        /// This is a ref setter sharing its DispId with get_Distribute.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027088)]
        public virtual extern void set_Distribute([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool __MIDL_4150);
        
        /// <summary>
        /// The result is COM currency converted to decimal, so it carries at most four decimal
        /// places.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809542)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal GetPaidToDate();
        
        /// <summary>
        /// This takes its own session context rather than relying on one given to Init. Both
        /// arguments are in/out, so either variable may be replaced by the COM side.
        /// </summary>
        [DispId(1610809548)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ProcessPYConfigCompTypeFilter([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oFilters);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027087)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_ReadOnlyMode();
        
        /// <summary>
        /// This is a ref setter sharing its DispId with get_ReadOnlyMode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027087)]
        public virtual extern void set_ReadOnlyMode([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool __MIDL_4154);
        
        /// <summary>
        /// The setter is declared before its getter, but the shared DispId pairs them regardless of
        /// declaration order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027086)]
        public virtual extern void set_FromGroupAssignment([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool __MIDL_4157);
        
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_FromGroupAssignment();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027085)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_IsTimesheetCalcs();
        
        /// <summary>
        /// This is a ref setter sharing its DispId with get_IsTimesheetCalcs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027085)]
        public virtual extern void set_IsTimesheetCalcs([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool __MIDL_4158);
        
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int PeriodsPaid();
        
        /// <summary>
        /// Like GetPaidToDate, this returns COM currency as decimal.
        /// </summary>
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal GetAmountPaid();
        
        /// <summary>
        /// The field value crosses as a VARIANT passed by ref, so the COM side may rewrite the
        /// caller's variable. The field constant and translation type go by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0925);
        
        /// <summary>
        /// This returns the VARIANT for the field as an object. The runtime unboxes it to the
        /// matching managed type, such as int, string or decimal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        
        /// <summary>
        /// The enum result has no MarshalAs attribute and is marshaled as its underlying integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        
        /// <summary>
        /// The default value comes back as a VARIANT, so its managed type varies by field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        
        /// <summary>
        /// This maps an EBBSpecialFields value to a field constant. The result can then be used
        /// with the other per-field members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_Required([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        
        /// <summary>
        /// The name is sent as a BSTR. The returned int is the field constant that the other
        /// metadata members take.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In] [MarshalAs(UnmanagedType.BStr)] string sName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        
        /// <summary>
        /// The User* getters and setters below take their flag by value as VARIANT_BOOL, unlike the
        /// ref setters above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] [MarshalAs(UnmanagedType.VariantBool)] bool __MIDL_0522);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] [MarshalAs(UnmanagedType.VariantBool)] bool __MIDL_0524);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] [MarshalAs(UnmanagedType.VariantBool)] bool __MIDL_0526);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In] [MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        
        /// <summary>
        /// Explicit, so it runs only through an IBBMetaField reference. It is a different entry
        /// point from the public Save and from IBBTopObject.Save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBMetaField.Save();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        
        /// <summary>
        /// Limits are 32-bit integers, so bounds beyond that range cannot be expressed through this
        /// member or get_MaxNumericValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        
        /// <summary>
        /// This is keyed by a child ID, not by a field constant like its neighbours.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        
        /// <summary>
        /// The four explicit IBBPermissionInfo members here mirror the public Can methods above.
        /// They run only when called through an IBBPermissionInfo reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        extern bool IBBPermissionInfo.CanBeSaved([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        extern bool IBBPermissionInfo.CanBeDeleted([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        extern bool IBBPermissionInfo.CanAdd([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// The DateTime arguments are marshaled as OLE DATE values. Both flags default to false
        /// when omitted in C#.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool IsValidForCalculation([In] DateTime dStartDate, [In] DateTime dEndDate, [In] [MarshalAs(UnmanagedType.VariantBool)] bool bAsRecalc = false, [In] [MarshalAs(UnmanagedType.VariantBool)] bool bTimesheetCalc = false);
        
        /// <summary>
        /// bUseOverwriteScheduleFrom defaults to false. dOverwriteScheduleFrom is Optional with no
        /// default, so omitting it sends default(DateTime).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DistributeEvenlyEx([In] [MarshalAs(UnmanagedType.VariantBool)] bool bUseOriginalCompTypeSchedule, [In] [MarshalAs(UnmanagedType.VariantBool)] [Optional] [DefaultParameterValue(false)] bool bUseOverwriteScheduleFrom, [In] [Optional] DateTime dOverwriteScheduleFrom);
        
        /// <summary>
        /// The result is a new runtime wrapper around an IBBDataObject pointer, which is a distinct
        /// object from this one. bReadOnly defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject GetOriginalCompType([In] [MarshalAs(UnmanagedType.VariantBool)] bool bReadOnly = false);
        
        /// <summary>
        /// The copy source is passed as an IBBDataObject interface pointer.
        /// bOverwriteExistingSchedule defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CreateCompTypeCopy([In] [MarshalAs(UnmanagedType.Interface)] IBBDataObject oDupCompType, [In] [MarshalAs(UnmanagedType.VariantBool)] bool bOverwriteExistingSchedule = false);
        
        /// <summary>
        /// The two leading flags are required. The rest are optional and in/out, so any of the two
        /// flags and two DateTime values may be rewritten by the COM side. The DateTime values
        /// cross as OLE DATE.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LoadDefaultSchedule([In] [MarshalAs(UnmanagedType.VariantBool)] bool bTryOriginalFirst, [In] [MarshalAs(UnmanagedType.VariantBool)] bool bLoadOnlyScheduled, [In] [Out] [MarshalAs(UnmanagedType.VariantBool)] [Optional] [DefaultParameterValue(false)] ref bool bDeleteExistingSchedule, [In] [Out] [MarshalAs(UnmanagedType.VariantBool)] [Optional] [DefaultParameterValue(false)] ref bool bUseCalculationRange, [In] [Out] [Optional] ref DateTime dtStartDate, [In] [Out] [Optional] ref DateTime dtEndDate);
        
        /// <summary>
        /// This is the explicit IBBPYEmpCompTypeEx version, reached only through that interface.
        /// The public LoadConfigScheduleSchedules serves class-typed calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBPYEmpCompTypeEx.LoadConfigScheduleSchedules([In] [MarshalAs(UnmanagedType.I4)] int lScheduleID, [In] [MarshalAs(UnmanagedType.VariantBool)] [Optional] bool bIgnoreScheduleType);
        
        /// <summary>
        /// This overload takes the date by value. Its enum result is marshaled as a 32-bit integer.
        /// It differs from the int-returning ref overload above only in how the string argument is
        /// passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern EST_PY7ScheduleStatus CheckEffectiveDates([In] [MarshalAs(UnmanagedType.BStr)] string sPeriodDate);
        
        /// <summary>
        /// This is a read-only property, reachable only through an IBBPYEmpCompTypeEx reference.
        /// Each read returns an IBBDataCollection interface pointer wrapped by the runtime.
        /// </summary>
        extern IBBDataCollection IBBPYEmpCompTypeEx.ScheduleDetails
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBPYEmpCompTypeEx.UpdateEffectiveDates();
        
        /// <summary>
        /// This has the same argument shape and defaults as DistributeEvenlyEx, including
        /// default(DateTime) when the overwrite date is omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DistributeByPercent([In] [MarshalAs(UnmanagedType.VariantBool)] bool bUseOriginalCompTypeSchedule, [In] [MarshalAs(UnmanagedType.VariantBool)] [Optional] [DefaultParameterValue(false)] bool bUseOverwriteScheduleFrom, [In] [Optional] DateTime dOverwriteScheduleFrom);
        
        /// <summary>
        /// This takes only an ID, with no in/out read-only flag, unlike the two Load overloads.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LoadReadOnly([In] int lID);
        
        /// <summary>
        /// Public Count, Description and Valid serve class-typed calls. The IBBDeletionRule and
        /// IBBSpecificRule versions below are explicit and separate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int Count();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] [MarshalAs(UnmanagedType.I4)] int lRuleNumber);
        
        /// <summary>
        /// lInvalidField is optional and in/out, so the COM side can report which field failed a
        /// rule. In C#, Valid(n) binds the one-argument Valid further down, because it needs no
        /// omitted optional argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool Valid([In] [MarshalAs(UnmanagedType.I4)] int lRuleNumber, [In] [Out] [Optional] [MarshalAs(UnmanagedType.I4)] ref int lInvalidField);
        
        /// <summary>
        /// This is reached only through an IBBTopObject reference. It has the same in/out session
        /// context rules as the public Init.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopObject.Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        
        /// <summary>
        /// A C# call with just an ID binds here rather than to Load(int, ref bool). The ID is sent
        /// as a 32-bit integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In] [MarshalAs(UnmanagedType.I4)] int lID);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopObject.Delete();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopObject.Save();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopObject.CloseDown();
        
        /// <summary>
        /// The explicit IBBDeletionRule Count and Description run only through that interface and
        /// may give different results from the public ones.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        extern int IBBDeletionRule.Count();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBDeletionRule.Description([In] [MarshalAs(UnmanagedType.I4)] int lRuleNumber);
        
        /// <summary>
        /// This overload reports no invalid field. It is chosen for Valid(n) calls on the class
        /// type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool Valid([In] [MarshalAs(UnmanagedType.I4)] int lRuleNumber);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();
        
        /// <summary>
        /// The property kind is passed as a 32-bit integer, and the value comes back as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] [MarshalAs(UnmanagedType.I4)] EImportProperties lPropertyType);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        
        /// <summary>
        /// These explicit IBBSpecificRule members have the same shapes as the public Count,
        /// Description and Valid, but run only through an IBBSpecificRule reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        extern int IBBSpecificRule.Count();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBSpecificRule.Description([In] [MarshalAs(UnmanagedType.I4)] int lRuleNumber);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        extern bool IBBSpecificRule.Valid([In] [MarshalAs(UnmanagedType.I4)] int lRuleNumber, [In] [Out] [Optional] [MarshalAs(UnmanagedType.I4)] ref int lInvalidField);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_ChildCanBeDefaulted([In] int lChildObject);
        
        /// <summary>
        /// bNonModal defaults to false when omitted in C#.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] [MarshalAs(UnmanagedType.VariantBool)] bool bNonModal = false);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataObject.Validate();
        
        /// <summary>
        /// TypeLibFunc 65 marks this restricted and hidden. It runs only through an IBBDataObject
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(65)]
        extern void IBBDataObject.CloseDown();
        
        /// <summary>
        /// This checks one field by constant. It has no return value, so a rejected field can only
        /// surface as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        
        /// <summary>
        /// The runtime does not tie this to CommitFieldsTransaction or RollbackFieldsTransaction.
        /// Any pairing between the three calls is kept by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
        
        /// <summary>
        /// The field constant is sent as a 32-bit integer, and the answer is a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        public virtual extern bool get_IsGACDField([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);
        
        /// <summary>
        /// The available options come back as a single 32-bit integer for the given field constant.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_GACDAvailableOptions([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);
    }
}
