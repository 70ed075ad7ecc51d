/*
 * Declares a runtime callable wrapper for a COM class that works on employee deduction records. No
 * member has a managed body, so the runtime forwards every call on an instance to the COM object.
 * All state, including the loaded record, field values and flags, lives in that object and not in
 * this class. Many names, such as Save, Validate, CloseDown, Count, Description, Valid and the
 * CanX checks, appear both as public members and as explicit interface members. The static type of
 * the reference therefore decides which COM slot a call reaches. Strings cross as BSTR, object
 * values as VARIANT, decimals as CURRENCY and bool values as VARIANT_BOOL.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace NORLETEC
{
	/// <summary>
	/// ComImport makes new CPYEmpDedClass() ask COM to create the class registered under the GUID
	/// below. If that class is not registered, the constructor throws a COMException before any
	/// member can be called. ClassInterfaceType.None means no class interface is generated. Callers
	/// can reach the object only through the interfaces listed in the base list, which the class
	/// members implement. FCanCreate marks the class as creatable in the type library.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("0B048E1B-B65B-4964-98DE-561F1CCC04BF")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	public class CPYEmpDedClass : _CPYEmpDed, CPYEmpDed, IBBFKDataHelper, IBBMetaField, IBBPermissionInfo, IBBUIConfirmed, IBBPYEmpCompTypeEx, IBBTopLockable, IBBWarningRule, IBBTopObject, IBBDeletionRule, IBBImport, IBBSpecificRule, IBBFieldsDefaults, IBBDataObject, IBBGACD
	{
		/// <summary>
		/// DispId 0 makes this indexer the default member, so late-bound callers reach it without
		/// naming it. It is an explicit implementation, so C# code can use it only through a
		/// reference typed as IBBDataObject. The key is an int field constant, the same kind of
		/// value the lFieldConstant parameters below take. The value crosses as a VARIANT, so
		/// callers get a plain object and must cast it.
		/// </summary>
		[System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Missing7 through Missing60 are 54 argument-less members whose DispIds run from
        /// 1610743808 to 1610743861, one apart in declaration order. PreserveSig with a void return
        /// means the runtime does not turn a failing HRESULT into an exception, so a failure in one
        /// of these slots passes silently. FRestricted hides them from automation clients and
        /// type-library browsers.
        /// </summary>
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743809)]
        public virtual extern void Missing8();

        [DispId(1610743810)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing9();

        [DispId(1610743811)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing10();

        [DispId(1610743812)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing11();

        [DispId(1610743813)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing12();

        [DispId(1610743814)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing13();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743815)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing14();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743816)]
        public virtual extern void Missing15();

        /// <summary>
        /// Like its neighbours, this restricted member keeps its place in the DispId run and takes
        /// no arguments. Its return value carries nothing back to the caller.
        /// </summary>
        [DispId(1610743817)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing16();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743818)]
        public virtual extern void Missing17();

        [DispId(1610743819)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing18();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743820)]
        public virtual extern void Missing19();

        [DispId(1610743821)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing20();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743822)]
        public virtual extern void Missing21();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743823)]
        public virtual extern void Missing22();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743824)]
        public virtual extern void Missing23();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743825)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing24();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743826)]
        public virtual extern void Missing25();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743827)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing26();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743828)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing27();

        [DispId(1610743829)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing28();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743830)]
        public virtual extern void Missing29();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743831)]
        public virtual extern void Missing30();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743832)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing31();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743833)]
        public virtual extern void Missing32();

        [DispId(1610743834)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing33();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743835)]
        public virtual extern void Missing34();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743836)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing35();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743837)]
        public virtual extern void Missing36();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743838)]
        public virtual extern void Missing37();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743839)]
        public virtual extern void Missing38();

        [DispId(1610743840)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing39();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743841)]
        public virtual extern void Missing40();

        [DispId(1610743842)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing41();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743843)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing42();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743844)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing43();

        [DispId(1610743845)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing44();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743846)]
        public virtual extern void Missing45();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743847)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing46();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743848)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing47();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743849)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing48();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743850)]
        public virtual extern void Missing49();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743851)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Missing50();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743852)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing51();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743853)]
        public virtual extern void Missing52();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743854)]
        public virtual extern void Missing53();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743855)]
        public virtual extern void Missing54();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743856)]
        public virtual extern void Missing55();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743857)]
        public virtual extern void Missing56();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743858)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing57();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743859)]
        public virtual extern void Missing58();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743860)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing59();

        /// <summary>
        /// Missing60 closes the run at 1610743861. The members from Init onward use DispIds
        /// starting at 1610809458, so the two groups do not share ids.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743861)]
        public virtual extern void Missing60();

        /// <summary>
        /// The session context is passed by reference with [In, Out]. The object may replace the
        /// interface pointer, and the caller's variable then holds whatever the object wrote back.
        /// Without PreserveSig, a failing HRESULT here surfaces as a COMException.
        /// IBBTopObject.Init has the same signature but its own slot.
        /// </summary>
        [DispId(1610809458)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);

        /// <summary>
        /// A public CloseDown exists alongside explicit IBBTopObject.CloseDown and
        /// IBBDataObject.CloseDown. Each reaches its own interface slot, so a reference typed as
        /// one of those interfaces does not call this member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809459)]
        public virtual extern void CloseDown();

        /// <summary>
        /// A single-argument call such as Load(5) binds to the Load(int) overload further down, not
        /// to this one. C# prefers the candidate that needs no omitted optional argument. To reach
        /// this overload the caller must pass a bool variable for bReadOnly, which the object may
        /// overwrite because it is passed by reference.
        /// </summary>
        [DispId(1610809460)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Load(int lID, [Optional] ref bool bReadOnly);

        /// <summary>
        /// This public Save is separate from the explicit IBBMetaField.Save and IBBTopObject.Save.
        /// Each of the three runs through its own interface. A failing HRESULT from any of them
        /// becomes a COMException.
        /// </summary>
        [DispId(1610809461)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Save();

        /// <summary>
        /// Validate takes no arguments and works on the whole object. Checking a single field goes
        /// through ValidateField instead. The explicit IBBDataObject.Validate is a different slot
        /// that only IBBDataObject references reach.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809462)]
        public virtual extern void Validate();

        /// <summary>
        /// Delete has no parameters, so it acts on whatever record the COM object currently holds.
        /// IBBTopObject.Delete is the explicit counterpart reached through that interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809463)]
        public virtual extern void Delete();

        /// <summary>
        /// The getter and setter share DispId 1745027184, so COM sees them as one property. Unlike
        /// the int-keyed field accessors below, the key here is the EPYEMPLOYEECOMPTYPESFields
        /// enum, so an int constant needs a cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027184)]
        [SpecialName]
        public virtual extern int get_StaticEntryField(EPYEMPLOYEECOMPTYPESFields lFieldConstant);

        /// <summary>
        /// The new value is an int passed by value, so nothing is written back to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027184)]
        [SpecialName]
        public virtual extern void set_StaticEntryField(EPYEMPLOYEECOMPTYPESFields lFieldConstant, int __MIDL_4172);

        /// <summary>
        /// Both optional parameters are by reference. When a caller passes variables, the reason
        /// code and the BSTR message the object writes are copied back into them. An omitted
        /// message crosses as a null BSTR.
        /// </summary>
        [DispId(1610809464)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool CanAdd([Optional] ref bbCantSaveReasons lDeniedReason, [Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// This has the same optional in/out reason and message pair as CanAdd. The explicit
        /// IBBPermissionInfo.CanBeDeleted is a separate slot with the same shape.
        /// </summary>
        [DispId(1610809465)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool CanBeDeleted([Optional] ref bbCantSaveReasons lDeniedReason, [Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// CanBeSaved returns its answer as VARIANT_BOOL mapped to bool. The reason and message
        /// come back through the by-reference optionals. Callers who omit them get only the bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809466)]
        public virtual extern bool CanBeSaved([Optional] ref bbCantSaveReasons lDeniedReason, [Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// CanLoad takes the record id first, the same id Load and LoadReadOnly take, followed by
        /// the usual in/out reason and message.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809467)]
        public virtual extern bool CanLoad(int lID, [Optional] ref bbCantSaveReasons lDeniedReason, [Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// CheckDeductionisFSP takes no arguments, so its answer depends only on the state already
        /// loaded in the COM object.
        /// </summary>
        [DispId(1610809514)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool CheckDeductionisFSP();

        /// <summary>
        /// The schedule id comes back as a plain int. It is the same type as the lScheduleID that
        /// LoadConfigScheduleSchedules accepts.
        /// </summary>
        [DispId(1610809515)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern int GetScheduleID();

        /// <summary>
        /// sValidEndDate is a by-reference BSTR. The object may write a different string back, so
        /// the caller's variable can change even though the method also returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809516)]
        public virtual extern bool CheckDeductionAssigned([MarshalAs(UnmanagedType.BStr)] ref string sValidEndDate);

        /// <summary>
        /// Two values come back: the annotation as the BSTR return value and bDisplayOn through the
        /// by-reference bool. bDisplayOn is not optional, so every caller must supply a bool
        /// variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetEmployeeAnnotation(int lEmployeeID, ref bool bDisplayOn);

        /// <summary>
        /// ApplyConfigDeductionDefaults takes no input. Whatever defaults it applies come from
        /// state already held by the COM object, so it must run on an object that has been set up
        /// first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809526)]
        public virtual extern void ApplyConfigDeductionDefaults();

        /// <summary>
        /// This overload takes the date as a by-reference string and returns an int. The overload
        /// further down takes the string by value and returns EST_PY7ScheduleStatus. Writing ref at
        /// the call site selects this one.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern int CheckEffectiveDates([MarshalAs(UnmanagedType.BStr)] ref string sPeriodDate);

        /// <summary>
        /// bIgnoreScheduleType is optional and by value. An omitted argument crosses as false.
        /// IBBPYEmpCompTypeEx.LoadConfigScheduleSchedules has the same parameters but is reached
        /// through that interface's own slot.
        /// </summary>
        [DispId(1610809531)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void LoadConfigScheduleSchedules(int lScheduleID, [Optional] bool bIgnoreScheduleType);

        /// <summary>
        /// DistributeEvenly takes no options. The DistributeEvenlyEx variant further down adds
        /// flags for the original schedule and an overwrite start date.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809532)]
        public virtual extern void DistributeEvenly();

        /// <summary>
        /// get_FromCalcs and set_FromCalcs share DispId 1745027092 and form one COM property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027092)]
        [SpecialName]
        public virtual extern bool get_FromCalcs();

        /// <summary>
        /// This setter and the other flag setters take ref bool. The caller must pass a variable
        /// rather than a literal, and the object receives a pointer to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027092)]
        [SpecialName]
        public virtual extern void set_FromCalcs(ref bool __MIDL_4189);

        /// <summary>
        /// PayDate crosses as a BSTR and not as DateTime. No date conversion happens here, and the
        /// text format is whatever the COM object produces or accepts.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027091)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_PayDate();

        /// <summary>
        /// The new pay date is passed by reference as a BSTR, so the object can alter the caller's
        /// string while setting it.
        /// </summary>
        [DispId(1745027091)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_PayDate([MarshalAs(UnmanagedType.BStr)] ref string __MIDL_4191);

        /// <summary>
        /// Saved pairs with set_Saved on DispId 1745027090.
        /// </summary>
        [SpecialName]
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool get_Saved();

        [DispId(1745027090)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void set_Saved(ref bool __MIDL_4193);

        /// <summary>
        /// Continue pairs with set_Continue on DispId 1745027089. Both sides exchange a
        /// VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027089)]
        public virtual extern bool get_Continue();

        [DispId(1745027089)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_Continue(ref bool __MIDL_4195);

        /// <summary>
        /// The public UpdateEffectiveDates and the explicit IBBPYEmpCompTypeEx.UpdateEffectiveDates
        /// take no arguments but are separate slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809541)]
        public virtual extern void UpdateEffectiveDates();

        /// <summary>
        /// Both the argument and the result cross as COM CURRENCY, a 64-bit integer scaled by
        /// 10,000. Values are rounded to four decimal places, so 12.34567 arrives as 12.3457. A
        /// decimal outside CURRENCY's range of about ±922 trillion fails to convert and raises an
        /// exception before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809542)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal ResetPercent([MarshalAs(UnmanagedType.Currency)] decimal cAmount);

        /// <summary>
        /// Distribute pairs with set_Distribute on DispId 1745027088.
        /// </summary>
        [SpecialName]
        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool get_Distribute();

        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_Distribute(ref bool __MIDL_4198);

        /// <summary>
        /// The paid-to-date amount returns as CURRENCY. The caller receives a decimal with at most
        /// four decimal places.
        /// </summary>
        [DispId(1610809543)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal GetPaidToDate();

        /// <summary>
        /// ScheduledPeriods and PeriodsPaid both return plain int counts computed inside the COM
        /// object from its current record.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809546)]
        public virtual extern int ScheduledPeriods();

        /// <summary>
        /// ReadOnlyMode is an object-wide flag on DispId 1745027087. It is separate from
        /// get_ReadOnly, which answers per field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027087)]
        [SpecialName]
        public virtual extern bool get_ReadOnlyMode();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027087)]
        [SpecialName]
        public virtual extern void set_ReadOnlyMode(ref bool __MIDL_4202);

        /// <summary>
        /// The setter is declared before its getter. The pair is tied together by the shared DispId
        /// 1745027086, not by declaration order.
        /// </summary>
        [SpecialName]
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void set_FromGroupAssignment(ref bool __MIDL_4205);

        [SpecialName]
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool get_FromGroupAssignment();

        /// <summary>
        /// IsTimesheetCalcs pairs with its setter on DispId 1745027085.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1745027085)]
        [SpecialName]
        public virtual extern bool get_IsTimesheetCalcs();

        [DispId(1745027085)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void set_IsTimesheetCalcs(ref bool __MIDL_4206);

        /// <summary>
        /// PeriodsPaid has no arguments. Its count depends on the record the object currently
        /// holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809547)]
        public virtual extern int PeriodsPaid();

        /// <summary>
        /// The amount returns as CURRENCY, with the same four-decimal rounding and range limit as
        /// the other currency members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809548)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal GetAmountPaid();

        /// <summary>
        /// The value is a VARIANT passed [In, Out] by reference. The object can replace it, so the
        /// caller's variable may hold a different value after the call. lTranslationType selects
        /// how the field constant is interpreted, matching the getter below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0925);

        /// <summary>
        /// The getter takes the same field constant and translation type pair as the setter. It
        /// returns a VARIANT the caller has to cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);

        /// <summary>
        /// Whether a field is a foreign key, its target meta object and its target field constant
        /// are three separate calls. Each is keyed by the same int field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);

        /// <summary>
        /// Like the FieldValue pair, this takes a translation type, so the same field can map to
        /// different target constants.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);

        /// <summary>
        /// The default value comes back as a VARIANT, so its runtime type depends on the field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);

        /// <summary>
        /// get_FormatDescriptor and get_MaxFieldLength are per-field metadata lookups keyed by the
        /// int field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);

        /// <summary>
        /// Unlike its neighbours, this is keyed by the EBBSpecialFields enum. It returns an int of
        /// the same type the lFieldConstant parameters take.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);

        /// <summary>
        /// get_TableNumber and get_StaticTableNumber are two separate lookups for the same field
        /// constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_TableNumber([In] int lFieldConstant);

        /// <summary>
        /// The field name comes back as a BSTR. FieldNumberFromName goes in the opposite direction.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);

        /// <summary>
        /// get_Required and get_UpdateIfNotDirty are read-only per-field flags with no setter here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_Required([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);

        /// <summary>
        /// FieldNumberFromName is a plain method, not a property accessor. It turns a name into an
        /// int usable wherever a field constant is expected.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);

        /// <summary>
        /// UserRequired has both a getter and a setter. Its setter takes the bool by value, unlike
        /// the ref bool setters of the object-wide flags.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);

        /// <summary>
        /// UserHidden follows the same getter and by-value setter pattern as UserRequired.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);

        /// <summary>
        /// UserLookup is another per-field user flag with a by-value setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);

        /// <summary>
        /// The display text is read as a BSTR. Its setter takes the string by value, so the
        /// caller's variable is never changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);

        /// <summary>
        /// IBBMetaField.Save is reachable only through an IBBMetaField reference. It is a different
        /// slot from the public Save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern void IBBMetaField.Save();

        /// <summary>
        /// get_UserTableNumber and get_UserCanEdit are per-field lookups separate from
        /// get_TableNumber and get_ReadOnly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);

        /// <summary>
        /// get_ReadOnly answers for one field, while ReadOnlyMode covers the whole object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);

        /// <summary>
        /// The minimum and maximum numeric bounds are returned as int, so they can only express
        /// whole-number limits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);

        /// <summary>
        /// get_UserCanEditProperty is keyed by both a field constant and an EBBFieldProperties
        /// value, so one field can allow edits to some properties and not others.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);

        /// <summary>
        /// get_ValidForSystem and get_ValidForObjectState are two independent per-field checks.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);

        /// <summary>
        /// This is keyed by a child id rather than a field constant, and it returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);

        /// <summary>
        /// get_FieldSearchType and get_Sequence are further per-field lookups keyed by the int
        /// constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_Sequence([In] int lFieldConstant);

        /// <summary>
        /// The explicit IBBPermissionInfo checks repeat the public CanX signatures with explicit
        /// [In, Out] on the by-reference optionals. They are separate slots, so an
        /// IBBPermissionInfo reference does not reach the public CanX members above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// CanLoad again takes the record id before the reason and message pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// The DateTime arguments cross as OLE automation dates. When the two flags are omitted
        /// they are passed as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool IsValidForCalculation([In] DateTime dStartDate, [In] DateTime dEndDate, [In] bool bAsRecalc = false, [In] bool bTimesheetCalc = false);

        /// <summary>
        /// bUseOverwriteScheduleFrom defaults to false when omitted. The flag and
        /// dOverwriteScheduleFrom are separate arguments, so a caller that supplies a date but not
        /// the flag still passes false for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void DistributeEvenlyEx([In] bool bUseOriginalCompTypeSchedule, [In, Optional, DefaultParameterValue(false)] bool bUseOverwriteScheduleFrom, [In, Optional] DateTime dOverwriteScheduleFrom);

        /// <summary>
        /// The result is an interface pointer wrapped in its own runtime callable wrapper. When
        /// bReadOnly is omitted it is passed as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject GetOriginalCompType([In] bool bReadOnly = false);

        /// <summary>
        /// The copy target is passed as an IBBDataObject interface pointer.
        /// bOverwriteExistingSchedule is false unless the caller sets it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void CreateCompTypeCopy([In, MarshalAs(UnmanagedType.Interface)] IBBDataObject oDupCompType, [In] bool bOverwriteExistingSchedule = false);

        /// <summary>
        /// Four of the six parameters are optional and passed by reference: two bools and two
        /// DateTimes. The object can write new values into any of them, so caller variables may
        /// change after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void LoadDefaultSchedule([In] bool bTryOriginalFirst, [In] bool bLoadOnlyScheduled, [In, Out, Optional, DefaultParameterValue(false)] ref bool bDeleteExistingSchedule, [In, Out, Optional, DefaultParameterValue(false)] ref bool bUseCalculationRange, [In, Out, Optional] ref DateTime dtStartDate, [In, Out, Optional] ref DateTime dtEndDate);

        /// <summary>
        /// This explicit member has the same parameters as the public LoadConfigScheduleSchedules.
        /// Only IBBPYEmpCompTypeEx references reach it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern void IBBPYEmpCompTypeEx.LoadConfigScheduleSchedules([In] int lScheduleID, [In, Optional] bool bIgnoreScheduleType);

        /// <summary>
        /// Taking the string by value and returning EST_PY7ScheduleStatus separates this overload
        /// from the int-returning one with a by-reference string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern EST_PY7ScheduleStatus CheckEffectiveDates([In, MarshalAs(UnmanagedType.BStr)] string sPeriodDate);

        /// <summary>
        /// ScheduleDetails has a getter only and returns an IBBDataCollection. It is reachable only
        /// through IBBPYEmpCompTypeEx.
        /// </summary>
        extern IBBDataCollection IBBPYEmpCompTypeEx.ScheduleDetails
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern void IBBPYEmpCompTypeEx.UpdateEffectiveDates();

        /// <summary>
        /// DistributeByPercent has the same parameter shape and defaults as DistributeEvenlyEx.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void DistributeByPercent([In] bool bUseOriginalCompTypeSchedule, [In, Optional, DefaultParameterValue(false)] bool bUseOverwriteScheduleFrom, [In, Optional] DateTime dOverwriteScheduleFrom);

        /// <summary>
        /// LoadReadOnly takes only the record id. It is a third way to load, beside the two Load
        /// overloads.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void LoadReadOnly([In] int lID);

        /// <summary>
        /// The public Count, Description and Valid are one rule set. IBBDeletionRule and
        /// IBBSpecificRule each have their own explicit trio, so the interface used picks which
        /// rules answer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern int Count();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);

        /// <summary>
        /// lInvalidField is an optional by-reference int. When a variable is passed, the object can
        /// report a field constant back through it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);

        /// <summary>
        /// IBBTopObject.Init has the same session-context by-reference signature as the public Init
        /// but runs through its own slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern void IBBTopObject.Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);

        /// <summary>
        /// This is the overload a one-argument Load call selects. Nothing about read-only mode is
        /// passed to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Load([In] int lID);

        /// <summary>
        /// IBBTopObject.Delete, .Save and .CloseDown are explicit and are reached only through
        /// IBBTopObject references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern void IBBTopObject.Delete();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern void IBBTopObject.Save();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern void IBBTopObject.CloseDown();

        /// <summary>
        /// The IBBDeletionRule Count and Description are separate from the public and
        /// IBBSpecificRule versions of the same names.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern int IBBDeletionRule.Count();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBDeletionRule.Description([In] int lRuleNumber);

        /// <summary>
        /// With both Valid overloads public, Valid(n) binds here and not to the overload with the
        /// optional lInvalidField. Getting the invalid field back requires passing that ref
        /// argument explicitly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern bool Valid([In] int lRuleNumber);

        /// <summary>
        /// PrepareForSave takes no arguments. Any checks or changes it makes happen inside the COM
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void PrepareForSave();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);

        /// <summary>
        /// get_IsImportField takes the same int field constant as the metadata lookups.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);

        /// <summary>
        /// The IBBSpecificRule trio of Count, Description and Valid mirrors the public one in
        /// signature but is a distinct slot set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern int IBBSpecificRule.Count();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBSpecificRule.Description([In] int lRuleNumber);

        /// <summary>
        /// As with the public version, lInvalidField is optional and by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern bool IBBSpecificRule.Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);

        /// <summary>
        /// This is keyed by an int child object id, not a field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_ChildCanBeDefaulted([In] int lChildObject);

        /// <summary>
        /// bNonModal is false when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void QuickView([In] bool bNonModal = false);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        extern void IBBDataObject.Validate();

        /// <summary>
        /// FRestricted together with FHidden keeps this CloseDown out of automation browsing. It is
        /// still callable through an IBBDataObject reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden)]
        extern void IBBDataObject.CloseDown();

        /// <summary>
        /// ValidateField checks one field named by its int constant, unlike the argument-less
        /// Validate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void ValidateField([In] int lFieldConstant);

        /// <summary>
        /// The three FieldsTransaction calls take no arguments and the class holds no state. Any
        /// pairing between begin, commit and rollback is tracked inside the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void BeginFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void CommitFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void RollbackFieldsTransaction();

        /// <summary>
        /// get_IsGACDField answers per field constant and returns a VARIANT_BOOL as bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);

        /// <summary>
        /// The available options come back as a single int per field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
	}
}
