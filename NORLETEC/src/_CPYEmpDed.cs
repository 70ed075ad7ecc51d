/*
 * Declares a COM interface whose implementation lives in an unmanaged object, so managed code can
 * call that object's record operations: set-up with a session context, loading by integer ID,
 * permission checks, validating, saving and deleting, plus flags, dates and amounts exposed as
 * accessor methods. Every call goes through the runtime's COM interop layer. That layer marshals
 * each argument in the format its attributes name and binds each method to a vtable slot by
 * declaration order, so the order of members below is part of the contract. The interface keeps no
 * managed state of its own; all state sits behind the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// ComImport means no managed class implements this interface. An instance comes from casting a
    /// COM object, and that cast succeeds only if the object answers QueryInterface for the GUID on
    /// the next line. A GUID that differs from the unmanaged IID makes the cast fail with an
    /// InvalidCastException. Because no InterfaceType attribute is given, the runtime treats the
    /// interface as dual: the three IUnknown slots and four IDispatch slots come first, and the
    /// first member declared below follows them.
    /// </summary>
    [ComImport]
    [Guid("9BB5488B-25CA-4C73-B369-5DBB299CB94C")]
    [TypeLibType(4304)]
    public interface _CPYEmpDed
    {
        /// <summary>
        /// Each of Missing7 through Missing60 (54 members, DispIds 1610743808 to 1610743861 in
        /// steps of one) is a parameterless void method marked PreserveSig, so the runtime does not
        /// turn a failure HRESULT from it into an exception. Together they fill consecutive vtable
        /// slots. Adding, removing or reordering any of them moves Init and every later member onto
        /// a different native function.
        /// </summary>
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743809)]
        [TypeLibFunc(1)]
        void Missing8();
        [DispId(1610743810)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing9();
        [TypeLibFunc(1)]
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing10();
        [DispId(1610743812)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing11();
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743813)]
        void Missing12();
        [DispId(1610743814)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing13();
        [DispId(1610743815)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing14();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743816)]
        [TypeLibFunc(1)]
        void Missing15();
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743817)]
        void Missing16();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743818)]
        void Missing17();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743819)]
        [TypeLibFunc(1)]
        void Missing18();
        [TypeLibFunc(1)]
        [DispId(1610743820)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing19();
        [DispId(1610743821)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing20();
        [DispId(1610743822)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing21();
        [TypeLibFunc(1)]
        [DispId(1610743823)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing22();
        [DispId(1610743824)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing23();
        [TypeLibFunc(1)]
        [DispId(1610743825)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing24();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743826)]
        void Missing25();
        [DispId(1610743827)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing26();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743828)]
        [TypeLibFunc(1)]
        void Missing27();
        [DispId(1610743829)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing28();
        [TypeLibFunc(1)]
        [DispId(1610743830)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing29();
        [DispId(1610743831)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing30();
        [DispId(1610743832)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing31();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743833)]
        void Missing32();
        [DispId(1610743834)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing33();
        [DispId(1610743835)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing34();
        [DispId(1610743836)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing35();
        [TypeLibFunc(1)]
        [DispId(1610743837)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing36();
        [DispId(1610743838)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing37();
        [DispId(1610743839)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing38();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743840)]
        [TypeLibFunc(1)]
        void Missing39();
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743841)]
        void Missing40();
        [DispId(1610743842)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing41();
        [TypeLibFunc(1)]
        [DispId(1610743843)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing42();
        [DispId(1610743844)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing43();
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743845)]
        void Missing44();
        [DispId(1610743846)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing45();
        [DispId(1610743847)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing46();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743848)]
        [TypeLibFunc(1)]
        void Missing47();
        [DispId(1610743849)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing48();
        [DispId(1610743850)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing49();
        [TypeLibFunc(1)]
        [DispId(1610743851)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing50();
        [DispId(1610743852)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing51();
        [DispId(1610743853)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing52();
        [TypeLibFunc(1)]
        [DispId(1610743854)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing53();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743855)]
        [TypeLibFunc(1)]
        void Missing54();
        [TypeLibFunc(1)]
        [DispId(1610743856)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing55();
        [DispId(1610743857)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing56();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743858)]
        [TypeLibFunc(1)]
        void Missing57();
        [DispId(1610743859)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing58();
        [DispId(1610743860)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing59();
        /// <summary>
        /// Last of the parameterless run. Init takes the very next vtable slot; the blank lines
        /// that follow have no effect on layout.
        /// </summary>
        [TypeLibFunc(1)]
        [DispId(1610743861)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing60();


        /// <summary>
        /// Unlike the run above, this member and all later ones lack PreserveSig, so a failure
        /// HRESULT from the native side surfaces as a managed exception. The session context
        /// travels as a COM interface pointer and is marshalled in both directions, so the caller
        /// must pass a variable rather than an expression.
        /// </summary>
        [DispId(1610809458)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        
        [DispId(1610809459)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        
        /// <summary>
        /// The ID is marshalled as a 32-bit integer. The read-only flag is an optional VARIANT_BOOL
        /// passed by reference. When a caller omits it, the C# compiler supplies a default value
        /// for the missing argument.
        /// </summary>
        [DispId(1610809460)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Load([In] int lID, [In][Out][Optional][MarshalAs(UnmanagedType.VariantBool)] ref bool bReadOnly);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809461)]
        void Save();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809462)]
        void Validate();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        void Delete();
        
        /// <summary>
        /// This getter and the setter below share DispId 1745027184 and carry SpecialName, which
        /// makes them the two accessors of one property that takes an argument. C# cannot declare
        /// such a property, so callers invoke the accessors as methods. For example,
        /// set_StaticEntryField(f, 5) writes the value 5 for field constant f, and
        /// get_StaticEntryField(f) reads it back.
        /// </summary>
        [DispId(1745027184)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        int get_StaticEntryField([In] EPYEMPLOYEECOMPTYPESFields lFieldConstant);
        
        /// <summary>
        /// The field constant comes before the value. Swapping the two parameters would change the
        /// native call signature, not just the C# order.
        /// </summary>
        [DispId(1745027184)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_StaticEntryField([In] EPYEMPLOYEECOMPTYPESFields lFieldConstant, [In] int lValue);
        
        /// <summary>
        /// CanAdd, CanBeDeleted, CanBeSaved and CanLoad share one shape. They return a
        /// VARIANT_BOOL, where zero becomes false, and take an optional reason and message. Both of
        /// those are marked In and Out, so they are marshalled in both directions, and the message
        /// crosses as a BSTR. Either trailing argument may be omitted.
        /// </summary>
        [DispId(1610809464)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool CanAdd([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        [DispId(1610809465)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool CanBeDeleted([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        [DispId(1610809466)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool CanBeSaved([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Takes the ID first, in the same position as Load, followed by the same optional reason
        /// and message pair as the other Can members.
        /// </summary>
        [DispId(1610809467)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool CanLoad([In] int lID, [In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809514)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool CheckDeductionisFSP();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809515)]
        int GetScheduleID();
        
        /// <summary>
        /// The end date crosses as a BSTR string passed by reference, not as a date type. Any date
        /// parsing or formatting therefore happens on whichever side reads the string.
        /// </summary>
        [DispId(1610809516)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool CheckDeductionAssigned([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValidEndDate);
        
        /// <summary>
        /// bDisplayOn has no MarshalAs attribute. For COM interop methods the runtime's default for
        /// bool is VARIANT_BOOL, so this parameter marshals the same way as the explicitly marked
        /// flags.
        /// </summary>
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEmployeeAnnotation([In] int lEmployeeID, [In][Out] ref bool bDisplayOn);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809526)]
        void ApplyConfigDeductionDefaults();
        
        /// <summary>
        /// The explicit I4 attribute matches the runtime's default marshalling for int. This return
        /// behaves exactly like the unmarked int returned by GetScheduleID.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.I4)]
        int CheckEffectiveDates([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sPeriodDate);
        
        /// <summary>
        /// bIgnoreScheduleType is optional but passed by value, unlike the optional by-reference
        /// flags elsewhere. An omitted argument therefore reaches the native side as false.
        /// </summary>
        [DispId(1610809531)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LoadConfigScheduleSchedules([In] int lScheduleID, [In][Optional][MarshalAs(UnmanagedType.VariantBool)] bool bIgnoreScheduleType);
        
        [DispId(1610809532)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DistributeEvenly();
        
        /// <summary>
        /// This pair and the other boolean pairs through IsTimesheetCalcs each share one DispId per
        /// property. Those DispIds descend from 1745027092 to 1745027085 while the vtable slots
        /// ascend. DispIds only serve IDispatch late binding, so they are independent of slot
        /// position.
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool get_FromCalcs();
        
        /// <summary>
        /// The setter takes its value by reference with In and Out, so it is marshalled in both
        /// directions. A caller normally writes bool b = true; set_FromCalcs(ref b).
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_FromCalcs([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool bValue);
        
        /// <summary>
        /// The pay date is exposed as a BSTR string rather than a DateTime. Callers receive
        /// whatever text format the native object produces.
        /// </summary>
        [DispId(1745027091)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PayDate();
        
        [DispId(1745027091)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_PayDate([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValue);
        
        /// <summary>
        /// Saved uses the same getter and setter shape as FromCalcs. The getter returns a
        /// VARIANT_BOOL, and the setter takes its value by reference.
        /// </summary>
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool get_Saved();
        
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Saved([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool bValue);
        
        /// <summary>
        /// Continue follows the same by-reference boolean setter convention as the other flag
        /// pairs.
        /// </summary>
        [DispId(1745027089)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool get_Continue();
        
        [DispId(1745027089)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Continue([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool bValue);
        
        [DispId(1610809541)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateEffectiveDates();
        
        /// <summary>
        /// Both the argument and the result use the OLE CURRENCY format: a 64-bit integer scaled by
        /// 10,000, which gives four decimal places. For example, 12.5 crosses as the integer
        /// 125000. A decimal with more than four fractional digits, or outside roughly plus or
        /// minus 922 trillion, cannot be represented exactly in that format.
        /// </summary>
        [DispId(1610809542)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal ResetPercent([In][MarshalAs(UnmanagedType.Currency)] decimal cAmount);
        
        /// <summary>
        /// Distribute is another boolean property pair; its setter takes the value by reference
        /// like the others.
        /// </summary>
        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool get_Distribute();
        
        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Distribute([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool bValue);
        
        /// <summary>
        /// The CURRENCY result becomes a decimal with at most four fractional digits. A value of
        /// 1234.5678 arrives exactly, but no finer precision can cross this boundary.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Currency)]
        [DispId(1610809543)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        decimal GetPaidToDate();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809546)]
        int ScheduledPeriods();
        
        /// <summary>
        /// ReadOnlyMode is a separate property pair from the optional read-only argument of Load.
        /// The interface itself does not link the two.
        /// </summary>
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool get_ReadOnlyMode();
        
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_ReadOnlyMode([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool bValue);
        
        /// <summary>
        /// Here the setter is declared before its getter, the reverse of every other pair. Slot
        /// order follows declaration order, so reordering these two for consistency would swap
        /// which native function each one calls.
        /// </summary>
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_FromGroupAssignment([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool bValue);
        
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool get_FromGroupAssignment();
        
        /// <summary>
        /// IsTimesheetCalcs is the last of the boolean property pairs and uses the same
        /// VARIANT_BOOL marshalling both ways.
        /// </summary>
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool get_IsTimesheetCalcs();
        
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_IsTimesheetCalcs([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool bValue);
        
        /// <summary>
        /// The count is returned as a 32-bit integer, with the same explicit I4 marshalling as
        /// CheckEffectiveDates.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809547)]
        [return: MarshalAs(UnmanagedType.I4)]
        int PeriodsPaid();
        
        /// <summary>
        /// This is the final vtable slot. Like GetPaidToDate, its CURRENCY result arrives as a
        /// decimal limited to four fractional digits. Any member added to the interface must go
        /// after this one so that no earlier slot shifts.
        /// </summary>
        [DispId(1610809548)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetAmountPaid();
    }
}
