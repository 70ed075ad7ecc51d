/*
 * Declares the dual COM interface _CPYTimebatch so managed code can call a native object through
 * its vtable without a wrapper class of its own. ComImport with InternalCall means the runtime
 * supplies every method body: a caller gets the interface by casting a COM object, and each call
 * crosses into native code with the marshaling its attributes set. Declaration order fixes the
 * vtable layout, so the run of restricted parameterless void slots must stay in front for Init and
 * the later members to reach their native entries. Properties appear as paired get_/set_ methods
 * sharing one DispId, not as C# properties.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// The Guid is the interface ID that QueryInterface is asked for when a COM object is cast to
    /// this type, so it must match the native registration. TypeLibType 4304 combines the hidden,
    /// dual, nonextensible and dispatchable flags, so the same members can also be reached
    /// late-bound by DispId.
    /// </summary>
    [Guid("7D009C82-1CC4-4997-8DD6-5006468C18D8")]
    [TypeLibType(4304)]
    [ComImport]
    public interface _CPYTimebatch
    {
        /// <summary>
        /// Each of these void slots is restricted (TypeLibFunc 1), takes no arguments and only
        /// holds a vtable position; removing or reordering any of them moves every later member
        /// onto the wrong native entry. With PreserveSig and a void return, whatever HRESULT such a
        /// slot yields is dropped instead of thrown.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing7();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743809)]
        void Missing8();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743810)]
        void Missing9();

        [DispId(1610743811)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing10();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743812)]
        [TypeLibFunc(1)]
        void Missing11();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743813)]
        [TypeLibFunc(1)]
        void Missing12();

        [DispId(1610743814)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing13();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743815)]
        void Missing14();

        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743816)]
        void Missing15();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743817)]
        [TypeLibFunc(1)]
        void Missing16();

        [DispId(1610743818)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing17();

        [DispId(1610743819)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing18();

        [DispId(1610743820)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing19();

        [DispId(1610743821)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing20();

        [TypeLibFunc(1)]
        [DispId(1610743822)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing21();

        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743823)]
        void Missing22();

        [DispId(1610743824)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing23();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743825)]
        [TypeLibFunc(1)]
        void Missing24();

        [DispId(1610743826)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing25();

        [DispId(1610743827)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing26();

        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743828)]
        void Missing27();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743829)]
        [TypeLibFunc(1)]
        void Missing28();

        [DispId(1610743830)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing29();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743831)]
        [TypeLibFunc(1)]
        void Missing30();

        [DispId(1610743832)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing31();

        [DispId(1610743833)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing32();

        [TypeLibFunc(1)]
        [DispId(1610743834)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing33();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743835)]
        void Missing34();

        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743836)]
        void Missing35();

        [DispId(1610743837)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing36();

        [TypeLibFunc(1)]
        [DispId(1610743838)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing37();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743839)]
        [TypeLibFunc(1)]
        void Missing38();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743840)]
        void Missing39();

        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743841)]
        void Missing40();

        [DispId(1610743842)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing41();

        [DispId(1610743843)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing42();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743844)]
        void Missing43();

        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743845)]
        void Missing44();

        [DispId(1610743846)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing45();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743847)]
        void Missing46();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743848)]
        void Missing47();

        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743849)]
        void Missing48();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743850)]
        [TypeLibFunc(1)]
        void Missing49();

        [DispId(1610743851)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Missing50();

        [DispId(1610743852)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        void Missing51();

        /// <summary>
        /// From here on PreserveSig is absent, so a failing HRESULT is raised as an exception and
        /// any C# return value stands for the native retval out parameter. The session context goes
        /// by reference as an interface pointer, so the callee may leave a different object in the
        /// caller's variable.
        /// </summary>
        [DispId(1610809424)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([MarshalAs(UnmanagedType.Interface)] [In] [Out] ref IBBSessionContext oSessionContext);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809425)]
        void CloseDown();

        /// <summary>
        /// bReadOnly is optional and by reference; a C# caller of a COM interface may leave it out,
        /// and then a temporary carrying the default is passed and anything written back is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809426)]
        void Load(
            [In] int lID,
            [Optional] [Out] [In] ref bool bReadOnly);

        [DispId(1610809427)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Save();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809428)]
        void Validate();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809429)]
        void Delete();

        /// <summary>
        /// The getter and setter form one int-valued indexed property keyed by an
        /// EPYTIMEBATCHFields value; late-bound callers tell them apart by the invoke flags under
        /// the shared DispId, vtable callers by their separate slots.
        /// </summary>
        [DispId(1745027150)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int get_StaticEntryField([In] EPYTIMEBATCHFields lFieldConstant);

        [DispId(1745027150)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_StaticEntryField(
            [In] EPYTIMEBATCHFields lFieldConstant,
            [In] int __MIDL_4692);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027149)]
        bool get_ReadOnlyMode();

        /// <summary>
        /// The setter takes its value by reference, so a caller must pass a variable rather than a
        /// literal, and the callee may change that variable.
        /// </summary>
        [DispId(1745027149)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ReadOnlyMode([In] [Out] ref bool __MIDL_4694);

        /// <summary>
        /// Each Can* check returns its verdict as a bool, marshaled as VARIANT_BOOL by default in
        /// COM interop, and can also report a bbCantSaveReasons code and a BSTR message through the
        /// optional by-ref pair; callers that want the reason must pass variables for both.
        /// </summary>
        [DispId(1610809430)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CanAdd(
            [Optional] [In] [Out] ref bbCantSaveReasons lDeniedReason,
            [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [DispId(1610809431)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeDeleted(
            [Optional] [In] [Out] ref bbCantSaveReasons lDeniedReason,
            [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809432)]
        bool CanBeSaved(
            [Optional] [In] [Out] ref bbCantSaveReasons lDeniedReason,
            [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// CanLoad takes the same int ID that Load takes, ahead of the optional reason and message
        /// pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809433)]
        bool CanLoad(
            [In] int lID,
            [Optional] [In] [Out] ref bbCantSaveReasons lDeniedReason,
            [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        void CopyFrom([In] int lTimebatchId);

        /// <summary>
        /// The result is a VARIANT turned into object, so its runtime type must be checked before a
        /// cast. The default argument values are compiled into each calling site, so changing them
        /// here changes behaviour only after callers are rebuilt.
        /// </summary>
        [DispId(1610809480)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ApplyFilters(
            [MarshalAs(UnmanagedType.BStr)] [In] string sEmployeeIDs = "",
            [In] bool bIncludeIDs = false);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        EST_PY7NewTimeBatchShow get_ShowFormOptionMode();

        /// <summary>
        /// ShowFormOptionMode and FilterByEmployeeID follow the ReadOnlyMode pattern: a plain
        /// getter and a by-reference setter under one DispId each.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        void set_ShowFormOptionMode([In] [Out] ref EST_PY7NewTimeBatchShow __MIDL_4704);

        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int get_FilterByEmployeeID();

        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_FilterByEmployeeID([In] [Out] ref int __MIDL_4706);

        /// <summary>
        /// Both the result and cTotalHours travel as OLE Currency, a 64-bit integer scaled by
        /// 10000, so only four decimal places survive; for example 12.5 crosses as 125000. A
        /// decimal too large for that range cannot be converted. The DecimalConstant gives
        /// cTotalHours a default of 0.0000, and the two IDs default to 0 at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetBatchTotalAmount(
            [Optional] [Out] [In] [MarshalAs(UnmanagedType.Currency)] [DecimalConstant(4, 0, 0U, 0U, 0U)] ref decimal cTotalHours,
            [In] int lEmployeeID = 0,
            [In] int lPaytypeid = 0);

        /// <summary>
        /// GetEmployeeCount and EmployeeExistsInBatch take no arguments, so they work only from
        /// state already held by the native object.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetEmployeeCount();

        [DispId(1610809484)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EmployeeExistsInBatch();

        [DispId(1610809485)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCalculatedEmpIDs();

        /// <summary>
        /// The argument is marshaled as an IDispatch pointer in both directions, so the object
        /// passed in must support late binding and the variable may hold a different object
        /// afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809490)]
        void SetReportData(
            [MarshalAs(UnmanagedType.IDispatch)] [In] [Out] ref object oAccessDatabase);

        /// <summary>
        /// All sixteen arguments are input-only and bound by position, so their order must match
        /// the native signature exactly. The counts and flags go by value, so no totals come back
        /// through them. lRowsPerEmployee is a VARIANT, unlike the plain int lDistRows, so it
        /// accepts any automation-compatible value.
        /// </summary>
        [DispId(1610809491)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessReport(
            [In] Ebbrep_ProcessOptions lAction,
            [In] int lBatchPK,
            [MarshalAs(UnmanagedType.BStr)] [In] string sBatchDesc,
            [MarshalAs(UnmanagedType.BStr)] [In] string sBatchStartDate,
            [MarshalAs(UnmanagedType.BStr)] [In] string sBatchEndDate,
            [In] bool bValidateMode,
            [In] bool bHoursOnly,
            [In] bool bEmployeeRates,
            [In] bool bEmployeeDefaultDist,
            [MarshalAs(UnmanagedType.BStr)] [In] string sImportFilename,
            [MarshalAs(UnmanagedType.Struct)] [In] object lRowsPerEmployee,
            [In] int lDistRows,
            [MarshalAs(UnmanagedType.BStr)] [In] string sLogFile,
            [In] int lTotalRecs,
            [In] int lProcessed,
            [In] int lExceptions);

        /// <summary>
        /// The ID list comes back as a BSTR converted to a managed string; its format is decided by
        /// the native side.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDependentPayTypeIDs([In] int lPaytypeid);

        /// <summary>
        /// The result is a VARIANT, so callers receive object and must check its actual type before
        /// using it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809496)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetAssignedPayTypeIDsForEmployee([In] int lEmployeeID);

        /// <summary>
        /// The single int selects the field, and the bool result comes back through the retval
        /// mapping described for the members above.
        /// </summary>
        [DispId(1610809500)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool DistributeAttendanceEvenly([In] int lFieldNum);
    }
}
