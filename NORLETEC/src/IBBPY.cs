/*
 * Declares IBBPY, an interface imported from COM whose members have no managed bodies: every call
 * goes through the runtime callable wrapper to a COM object that implements the interface with
 * this GUID. The members are lookups, validators and loaders. They exchange ids, BSTR strings, OLE
 * Automation dates, Currency amounts, VARIANTs and IDispatch controls with that object. Many of
 * them return extra results through by-reference parameters. Early-bound calls reach a method by
 * its vtable slot, which follows declaration order, while late-bound callers use the DispIds, so
 * both the member order and the DispIds are part of the contract. Init takes a session context and
 * CloseDown takes nothing, but the declaration does not enforce any order of calls.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this GUID makes the runtime treat IBBPY as an existing COM interface rather
    /// than a managed one. The TypeLibType value is a TypeLibTypeFlags mask marking the interface
    /// dual, nonextensible and dispatchable, so each member can be reached through its vtable slot
    /// or through IDispatch with its DispId. The runtime treats the interface as dual because no
    /// ComInterfaceType is given. Slots follow the order of the declarations below, so inserting,
    /// removing or reordering a member shifts every later slot and sends early-bound calls to the
    /// wrong unmanaged method.
    /// </summary>
    [ComImport, Guid("9436D0A5-CE98-4BC0-93FA-950B546F831D"), TypeLibType((short) 0x10c0)]
    public interface IBBPY
    {
        /// <summary>
        /// Takes a state id by value and receives a BSTR, which the marshaler copies into a managed
        /// string and frees. A null BSTR arrives as a null string, so callers should check for null
        /// before using the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030000)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetStateDescription([In] int lStateId);
        /// <summary>
        /// Returns a VARIANT_BOOL, the default marshaling for bool on a COM interface. The
        /// marshaler maps zero to false and any nonzero value to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030001)]
        bool IsPYProjectDist([In] int lMetaObjectType);
        /// <summary>
        /// Returns only a yes or no answer for the int code passed in. No type value comes back
        /// through this method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)]
        bool PYDistributionType([In] int lDistributionType);
        /// <summary>
        /// The account text goes in as a by-value BSTR, so the caller's string is never changed.
        /// The result is a separate BSTR that the marshaler converts and frees.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030003)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PYMaskAccount([In, MarshalAs(UnmanagedType.BStr)] string sAccount);
        /// <summary>
        /// Takes no arguments and returns a BSTR. Each call crosses into the COM object, so callers
        /// that need the result repeatedly can keep their own copy.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030004)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetAccountMask();
        /// <summary>
        /// The default of true for bAccountCode is compiled into each C# call site.
        /// GetAccountCodeDesc(code) therefore sends exactly what GetAccountCodeDesc(code, true)
        /// sends, and changing the default here has no effect on callers that are already compiled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetAccountCodeDesc([In, MarshalAs(UnmanagedType.BStr)] string sAccountCode, [In] bool bAccountCode = true);
        /// <summary>
        /// One of three account validators, together with IsValidMaskedAccount and
        /// ValidateAccountSegment. Each takes a single BSTR and returns a bool, but each has its
        /// own slot and DispId, so they cannot be swapped for one another without checking what the
        /// COM object does for each.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030006)]
        bool IsValidAccountCode([In, MarshalAs(UnmanagedType.BStr)] string sAcctCode);
        /// <summary>
        /// Takes the account text by value as a BSTR and returns a VARIANT_BOOL mapped to a managed
        /// bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030007)]
        bool IsValidMaskedAccount([In, MarshalAs(UnmanagedType.BStr)] string sAccount);
        /// <summary>
        /// The control goes in by reference as an IDispatch pointer. It must therefore expose
        /// IDispatch, and the callee may replace the caller's reference. Row and column are
        /// [Optional] without a DefaultParameterValue, so C# passes 0 for each when they are left
        /// out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000a)]
        void LoadDepartment([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [Optional, In] int lRow, [Optional, In] int lColumn);
        /// <summary>
        /// Has the same shape as LoadDepartment: the control passes by reference as IDispatch, and
        /// the row and column become 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000b)]
        void LoadPositions([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [Optional, In] int lRow, [Optional, In] int lColumn);
        /// <summary>
        /// Every argument is required here. The order is grid, state text, row and column, which
        /// differs from LoadLocalTaxinGrid, where row and column come before the state. Positional
        /// calls written by analogy with that method would compile and swap meanings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000d)]
        void LoadTaxShortDescription([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oSuperGrid, [In, MarshalAs(UnmanagedType.BStr)] string sState, [In] int lRow, [In] int lColumn);
        /// <summary>
        /// lScheduleID is [In, Out] by reference, so the value passed in can be overwritten by the
        /// callee. Pass a copy if the original id must survive the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000e)]
        void LoadScheduleGrid([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oSuperGrid, [In] int lColumn, [In, Out] ref int lScheduleID);
        /// <summary>
        /// Shaped like LoadScheduleGrid: the grid and lComptypeId both travel by reference, so both
        /// may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000f)]
        void LoadRateMatrixGrid([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oSuperGrid, [In] int lColumn, [In, Out] ref int lComptypeId);
        /// <summary>
        /// The tax id passes by reference in both directions even though it is the lookup key. C#
        /// lets callers of ComImport methods drop the ref keyword, for example
        /// GetTaxDescription(5), in which case the compiler passes a temporary and any change is
        /// discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030010)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTaxDescription([In, Out] ref int lTaxid);
        /// <summary>
        /// This is the reverse of GetTaxDescription: text goes in by reference and an int id comes
        /// back. Because the BSTR is [In, Out], the caller's string variable may be replaced by the
        /// callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030011)]
        int GetTaxID([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTaxDescription);
        /// <summary>
        /// Takes a by-reference tax id like GetTaxDescription but is a separate slot and DispId.
        /// The result is a BSTR mapped to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030012)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTaxShortDescription([In, Out] ref int lTaxid);
        /// <summary>
        /// The two trailing strings are optional by-reference slots for extra results. When they
        /// are omitted, C# supplies temporaries, so any values the callee writes there are lost.
        /// Pass variables to receive them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030013)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEmployeeName([In] int lEmployeeID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUserDefinedID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSSN);
        /// <summary>
        /// bExcludeInactive and lPayCategory carry DefaultParameterValue, so an omitted argument
        /// becomes true and -1 rather than false and 0. For example, LoadPayTypeIDCombo(ref o,
        /// type) sends true, -1 and false for the security flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030014)]
        void LoadPayTypeIDCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [In] draveRix7CompensationRecordType lComp_Record_Type, [Optional, In, Out, DefaultParameterValue(true)] ref bool bExcludeInactive, [Optional, In, Out, DefaultParameterValue(-1)] ref int lPayCategory, [In] bool bLoadOnlyIfUserHasSecurityAccess = false);
        /// <summary>
        /// The control passes by reference as IDispatch. The security flag defaults to false at
        /// each call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030015)]
        void LoadScheduleIDCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [In] bool bLoadOnlyIfUserHasSecurityAccess = false);
        /// <summary>
        /// sEmployeeID is a required [In, Out] BSTR, and lEmployeeID is an optional by-reference
        /// int that defaults to 0 when omitted. Either of them may be rewritten by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030016)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEmployeeNameFromID([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sEmployeeID, [Optional, In, Out, DefaultParameterValue(0)] ref int lEmployeeID);
        /// <summary>
        /// lExcludeTrackID is [Optional] with no explicit default, so an omitted value is sent as
        /// 0. The security flag defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030017)]
        void LoadTrakIDCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [Optional, In] int lExcludeTrackID, [In] bool bLoadOnlyIfUserHasSecurityAccess = false);
        /// <summary>
        /// lExcludeCodeId becomes 0 when omitted. LoadAllAttendanceCodeCombo has the identical
        /// parameter list but its own slot and DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030018)]
        void LoadAttendanceCodeCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [Optional, In] int lExcludeCodeId);
        /// <summary>
        /// ID is a required in/out int. lTrackType is optional and by reference, and becomes a 0
        /// temporary when left out. The bool result comes back as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030019)]
        bool SearchAction([In, Out] ref int ID, [Optional, In, Out] ref int lTrackType);
        /// <summary>
        /// Maps a user-defined id string to an int. The string goes by value, so the caller's
        /// variable stays as it was.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001a)]
        int GetEmployeeIDFromUsrDefinedID([In, MarshalAs(UnmanagedType.BStr)] string sUserDefinedID);
        /// <summary>
        /// Returns the EST_StatusEx type, whereas GetEmployeeStatus takes the same kind of int and
        /// returns a plain int. They are distinct slots, so their results should not be assumed
        /// interchangeable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001b)]
        EST_StatusEx GetEmployeeStatusFromID([In] int lEmployeeID);
        /// <summary>
        /// Takes the employee id by value and returns a BSTR mapped to a managed string, which may
        /// be null if the callee returns a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSSNFromID([In] int lEmployeeID);
        /// <summary>
        /// sNameOrUserDefinedID is a required [In, Out] BSTR and bUseName is a plain required bool.
        /// sData and bHasDups are optional by-reference outputs that are lost unless the caller
        /// passes variables. SearchOnEmployeeName has the same parameters plus bUseFirstName.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001d)]
        int SearchEmployeeNameForDuplicates([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNameOrUserDefinedID, [In] bool bUseName, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sData, [Optional, In, Out] ref bool bHasDups);
        /// <summary>
        /// Takes one int and returns one int. GetMultipleVendorIDForDeduction is the
        /// string-and-control counterpart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001f)]
        int GetVendorIDForDeduction([In] int lID);
        /// <summary>
        /// Returns nothing, so any result can only come back through the in/out sID string or
        /// through the IDispatch object passed as lbl, which must support IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030020)]
        void GetMultipleVendorIDForDeduction([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sID, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lbl);
        /// <summary>
        /// The DateTime result crosses as an OLE Automation DATE. IsTrackID is a required input
        /// that the callee reads alongside ID; both go by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030021)]
        DateTime TracksGetAddedDateFromID([In] int ID, [In] bool IsTrackID);
        /// <summary>
        /// Returns a BSTR. lSupervisorID is an optional by-reference int, sent as a 0 temporary
        /// when omitted, so callers that need the id must pass a variable.
        /// GetSupervisorIDFromEmployeeID is the bool-returning counterpart keyed by employee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030022)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSupervisor([In] int lDepartmentID, [Optional, In, Out] ref int lSupervisorID);
        /// <summary>
        /// The position id passes by reference in both directions, so the caller's variable may
        /// change. The default value comes back as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030025)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetJobLevelDefaultValue([In, Out] ref int lPositionID);
        /// <summary>
        /// Defaults differ per parameter: bGetPrimary is true, bGetPrimaryID is false and
        /// lDepartmentID is 0. GetDepartmentFromEmployeeID(7) therefore sends 7, true, false and 0.
        /// Only bGetPrimary and lDepartmentID are by reference and can come back changed;
        /// bGetPrimaryID goes by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030028)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDepartmentFromEmployeeID([In] int lEmployeeID, [Optional, In, Out, DefaultParameterValue(true)] ref bool bGetPrimary, [Optional, In, DefaultParameterValue(false)] bool bGetPrimaryID, [Optional, In, Out, DefaultParameterValue(0)] ref int lDepartmentID);
        /// <summary>
        /// bHasDupes is optional with no explicit default, so it goes as false, while bCheckStatus
        /// defaults to false explicitly. Both are in/out, so pass variables to read what the callee
        /// reports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030029)]
        int CompTypeGetCompTypeIDFromUserDefinedID([In, MarshalAs(UnmanagedType.BStr)] string sUserDefinedID, [In] int lCompTypeRecord, [Optional, In, Out] ref bool bHasDupes, [Optional, In, Out, DefaultParameterValue(false)] ref bool bCheckStatus);
        /// <summary>
        /// The vendor id is a string here, unlike GetVendorIDForDeduction, which returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003002b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetVendorNameFromID([In, MarshalAs(UnmanagedType.BStr)] string sID);
        /// <summary>
        /// bGetPrimary defaults to true and lPositionID to 0. Both are [In, Out] by reference, so
        /// the position id can be read back when a variable is passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003002c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPositionFromEmployeeID([In] int lEmployeeID, [Optional, In, Out, DefaultParameterValue(true)] ref bool bGetPrimary, [Optional, In, Out, DefaultParameterValue(0)] ref int lPositionID);
        /// <summary>
        /// Has the same optional pattern as GetDepartmentFromEmployeeID: bGetPrimary defaults to
        /// true and lDepartmentID to 0, and both are by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003002d)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetJoblevelFromEmployeeID([In] int lEmployeeID, [Optional, In, Out, DefaultParameterValue(true)] ref bool bGetPrimary, [Optional, In, DefaultParameterValue(0)] ref int lDepartmentID);
        /// <summary>
        /// Shares the shape of GetJoblevelFromEmployeeID: the employee id, then bGetPrimary
        /// (default true), then lDepartmentID (default 0), with a BSTR result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003002e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSupervisorFromEmployeeID([In] int lEmployeeID, [Optional, In, Out, DefaultParameterValue(true)] ref bool bGetPrimary, [Optional, In, DefaultParameterValue(0)] ref int lDepartmentID);
        /// <summary>
        /// Returns the value as a BSTR. GetFTE returns a double for an employee and department, so
        /// the two differ in result type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003002f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetFTEFromEmployeeID([In] int lEmployeeID, [Optional, In, Out, DefaultParameterValue(true)] ref bool bGetPrimary, [Optional, In, DefaultParameterValue(0)] ref int lDepartmentID);
        /// <summary>
        /// lDeptId defaults to 0 and is passed by value. The result is a double rather than
        /// Currency, so it is not rounded to four decimal places on the way back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030030)]
        double GetFTE([In] int lEmployeeID, [In] int lDeptId = 0);
        /// <summary>
        /// bExcludeInactive defaults to false here but to true in LoadPayTypeIDCombo. Omitting it
        /// gives opposite settings in the two methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030031)]
        void LoadAttCodeComboForEmployeePayType([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [In] bool bExcludeInactive = false);
        /// <summary>
        /// The check format goes in as an EST_PaymentFormat value and the count comes back as an
        /// int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030032)]
        int GetMaxNumberOfLinesOnPYCheckStub([In] EST_PaymentFormat lCheckFormat);
        /// <summary>
        /// Returns a BSTR id from a name and an int. Both inputs are by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030033)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEmployeeIDFromName([In, MarshalAs(UnmanagedType.BStr)] string sEmpName, [In] int lEmployeeID);
        /// <summary>
        /// The three trailing ints are optional by-reference outputs, each sent as 0 when omitted.
        /// GetSchIDFromHeadersIDAsDouble takes the same inputs but returns hours as Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030034)]
        int GetScheduleIDFromHeadersID([In] int lSchHeaderID, [In] int lYear, [Optional, In, Out] ref int lNoOfPeriods, [Optional, In, Out] ref int lNoOfHours, [Optional, In, Out] ref int lHoursPerDay);
        /// <summary>
        /// sDescription is an optional by-value BSTR. When omitted, C# passes a null string, which
        /// crosses as a null BSTR, and nothing is returned through it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030035)]
        int GetScheduleHeadersIDFromScheduleID([In] int lSchID, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sDescription);
        /// <summary>
        /// Requires both the comptype id and the employee id. IsCompTypeAssignedToEmployee takes
        /// only the comptype id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030036)]
        bool CompTypeIsAssignedToEmp([In] int lComptypeId, [In] int lEmpID);
        /// <summary>
        /// The description comes back as the return value. The user-defined id and category can
        /// only be read through the optional ref parameters, which are lost when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030037)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCompTypeDescription([In] int lCompTypesId, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUsrDefinedID, [Optional, In, Out] ref int lComTypeCategory);
        /// <summary>
        /// Takes no arguments and returns a VARIANT_BOOL mapped to bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030038)]
        bool UncalculatedTimeSheetExists();
        /// <summary>
        /// The grid passes by reference as IDispatch, so the callee may replace the caller's
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030039)]
        void LoadTimeBatches([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oSuperGrid);
        /// <summary>
        /// oBBLst1 goes by value here, unlike the Load methods that take the control by ref.
        /// HasTaxRec and bGrid default to false and are in/out. Row and column become 0 when
        /// omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003a)]
        void PopulateList([In, MarshalAs(UnmanagedType.IDispatch)] object oBBLst1, [Optional, In, Out, DefaultParameterValue(false)] ref bool HasTaxRec, [Optional, In] int lRow, [Optional, In] int lColumn, [Optional, In, Out, DefaultParameterValue(false)] ref bool bGrid);
        /// <summary>
        /// Despite the Set prefix, this returns a BSTR and takes the state text by value.
        /// SetEffectiveDateforStateTax and SetEffectiveDateforFederalTax share that shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SetEffectiveDateforLocalTax([In, MarshalAs(UnmanagedType.BStr)] string sState);
        /// <summary>
        /// Takes the state text as a by-value BSTR and returns a BSTR. The caller's string is not
        /// changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SetEffectiveDateforStateTax([In, MarshalAs(UnmanagedType.BStr)] string sState);
        /// <summary>
        /// sERRORMSG is [In, Out] by reference, so message text from the callee reaches the caller
        /// only if a variable is passed. The bool result is the value to test first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003d)]
        bool DoCopyFrom([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sgrCopy, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sERRORMSG);
        /// <summary>
        /// The id is an [In, Out] BSTR, so the caller's string may be replaced by the callee. The
        /// bool result comes back as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003e)]
        bool OKToDeleteIns([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sID);
        /// <summary>
        /// Takes the local id by reference, so the caller's variable can change. GetStateID takes
        /// state text instead, and GetStateFromLocalID returns text rather than an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003f)]
        int GetStateIDFromLocalID([In, Out] ref int lID);
        /// <summary>
        /// Adds an optional by-value bUseFirstName, sent as false when omitted, to the parameters
        /// of SearchEmployeeNameForDuplicates.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030041)]
        int SearchOnEmployeeName([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNameOrUserDefinedID, [In] bool bUseName, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sData, [Optional, In, Out] ref bool bHasDups, [Optional, In] bool bUseFirstName);
        /// <summary>
        /// lstate is an [In, Out] BSTR despite its int-style prefix. Callers must pass a string
        /// variable, and the callee may rewrite it. lInsuranceID becomes 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030042)]
        void PopulateRiskClassList([In, MarshalAs(UnmanagedType.IDispatch)] object ocboList, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string lstate, [Optional, In] int lInsuranceID);
        /// <summary>
        /// The combo passes by reference as IDispatch and lEmployeeID is required. The security
        /// flag defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030044)]
        void LoadComboWithUnlinkedEmpChecklists([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] int lEmployeeID, [In] bool bLoadOnlyIfUserHasSecurityAccess = false);
        /// <summary>
        /// The result is a VARIANT mapped to object, so its managed type depends on the variant
        /// type the callee sets. VT_BSTR becomes string, VT_I4 becomes int, and VT_EMPTY becomes
        /// null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030045)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetChecklistFromActionID([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] int lActionID, [In] bool bLoadOnlyIfUserHasSecurityAccess = false);
        /// <summary>
        /// Takes one action id and returns nothing. Any outcome is visible only through the COM
        /// object's later answers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030046)]
        void DetachActionFromEmpChecklist([In] int lActionID);
        /// <summary>
        /// All six inputs are required and go by value except the grid. The VARIANT result maps to
        /// whatever CLR type the callee's variant holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030047)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object BuildGrid([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lPayType, [In] int lDeptId, [In] int lTaxid, [In] bool mbLoadUnpaidCalcs, [In] int mlBatchID);
        /// <summary>
        /// Takes no arguments and returns an int. Two calls are separate round trips to the COM
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003004a)]
        int GetNextBatchID();
        /// <summary>
        /// The end date comes before the start date. Swapping them compiles silently because both
        /// are DateTime. Both cross as OLE Automation DATE values, and the result is a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003004c)]
        double GetHoursWorked([In] int lEmpID, [In] DateTime dEndDate, [In] DateTime dStartDate);
        /// <summary>
        /// Takes only an end date, by value, with the employee id. The int result is not rounded by
        /// Currency marshaling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003004d)]
        int GetDefaultHours([In] int lEmpID, [In] DateTime dEndDate);
        /// <summary>
        /// Uses the same end-then-start parameter order as GetHoursWorked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003004e)]
        double GetDaysWorked([In] int lEmpID, [In] DateTime dEndDate, [In] DateTime dStartDate);
        /// <summary>
        /// Also takes the end date before the start date. A call written as (id, start, end)
        /// compiles and passes the two dates in reversed roles.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003004f)]
        double GetWeeksWorked([In] int lEmpID, [In] DateTime dEndDate, [In] DateTime dStartDate);
        /// <summary>
        /// Takes the employee id by value and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030050)]
        int GetPayFrequency([In] int lEmpID);
        /// <summary>
        /// Both dates are [In, Out] by reference, so the callee may overwrite the caller's
        /// variables. Pass copies when the original range is still needed. The start date comes
        /// before the end here, unlike GetHoursWorked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030051)]
        int GetNumPeriods([In] int lEmpID, [In] bool bRecalc, [In, Out] ref DateTime dStartDate, [In, Out] ref DateTime dEndDate);
        /// <summary>
        /// The dates here are start then end. oPayCol goes by reference as IDispatch, and the
        /// result is a VARIANT whose managed type depends on the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030052)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetPayTypes([In] int lEmployeeID, [In] DateTime dStartDate, [In] DateTime dEndDate, [In] bool bRecalc, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPayCol);
        /// <summary>
        /// dDate is the second date after dStartDate. All five inputs are by value, and the result
        /// is a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030053)]
        double CalcTotalAmount([In] int lEmpID, [In] DateTime dStartDate, [In] DateTime dDate, [In] int lPaytypeid, [In] bool bRecalc);
        /// <summary>
        /// Has the GetPayTypes shape with an extra lSchOption int between bRecalc and oPayCol.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030058)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBenefits([In] int lEmployeeID, [In] DateTime dStartDate, [In] DateTime dEndDate, [In] bool bRecalc, [In] int lSchOption, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPayCol);
        /// <summary>
        /// The TypeLibFunc value is the FHidden flag of TypeLibFuncFlags, which hides this member
        /// from type-library browsers without affecting calls. GetPreTaxDeductionsEx takes the same
        /// parameters but returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40), DispId(0x6003005a)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetPreTaxDeductions([In] int lEmployeeID, [In] DateTime dStartDate, [In] DateTime dEndDate, [In] bool bRecalc, [In] int lSchOption, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPayCol);
        /// <summary>
        /// Mixes passing modes: lEmpID and dEndDate are in/out by reference while dStartDate is by
        /// value, so only the first two can come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003005c)]
        double GetOtherDeductions([In] int lPaytypeid, [In, Out] ref int lEmpID, [In] DateTime dStartDate, [In, Out] ref DateTime dEndDate);
        /// <summary>
        /// The date is a BSTR, not a DateTime, so its text format is read by the callee and no OLE
        /// date conversion happens. GetNextStateTaxTableID takes the same pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003005d)]
        int CurrentStateTaxTableID([In, MarshalAs(UnmanagedType.BStr)] string sDate, [In, MarshalAs(UnmanagedType.BStr)] string sState);
        /// <summary>
        /// Takes the employee id by reference, so the caller's variable may be rewritten. The
        /// result is a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003005f)]
        double GetGrossPayForCurrentYear([In, Out] ref int lEmpID);
        /// <summary>
        /// The pay date is [In, Out] by reference and crosses as an OLE Automation DATE. The limit
        /// comes back as a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030060)]
        double GetSocSecWageLimit([In, Out] ref DateTime dPayDate);
        /// <summary>
        /// Same shape as GetSocSecWageLimit: a by-reference pay date and a double result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030061)]
        double GetFUTAWageLimit([In, Out] ref DateTime dPayDate);
        /// <summary>
        /// Same shape as the other two limit methods, with its own slot and DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030063)]
        double GetSDIWageLimit([In, Out] ref DateTime dPayDate);
        /// <summary>
        /// All three arguments are [In, Out] by reference, including both dates, so the callee may
        /// adjust the caller's range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030065)]
        bool ScheduledPayTypesExists([In, Out] ref int lEmpID, [In, Out] ref DateTime dStartDate, [In, Out] ref DateTime dEndDate);
        /// <summary>
        /// The Flex methods that follow all take lID by reference. C# callers may omit ref and pass
        /// a value, in which case the compiler uses a temporary.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030066)]
        DateTime FlexGetfspStartDate([In, Out] ref int lID);
        /// <summary>
        /// Returns a COM Currency converted to decimal. Currency is a 64-bit integer scaled by
        /// 10000, so results carry at most four decimal places.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030067)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal FlexGetfspEmpBal([In, Out] ref int lID);
        /// <summary>
        /// Returns an OLE Automation DATE mapped to DateTime.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030068)]
        DateTime FlexGetfspEndDate([In, Out] ref int lID);
        /// <summary>
        /// Same by-reference id and DateTime result as FlexGetfspEndDate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030069)]
        DateTime FlexGetfspCutoffDate([In, Out] ref int lID);
        /// <summary>
        /// Returns an int count for the by-reference id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003006a)]
        int FlexGetfspTotalPeriods([In, Out] ref int lID);
        /// <summary>
        /// Paired with FlexGetfspTotalPeriods and shaped the same: a by-reference id and an int
        /// result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003006b)]
        int FlexGetfspPeriodsUsed([In, Out] ref int lID);
        /// <summary>
        /// Both the combo and the id are by reference, so either may be replaced by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003006c)]
        void FlexPopulateFlexcbo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In, Out] ref int lID);
        /// <summary>
        /// Takes a by-reference int and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003006d)]
        int GetEmployeeComptypeIDFromEmployeesID([In, Out] ref int lID);
        /// <summary>
        /// Returns Currency as decimal, limited to four decimal places.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003006e)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal FlexGetFSPTotalWithheld([In, Out] ref int lID);
        /// <summary>
        /// Both ids are in/out by reference. The amount returns as Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003006f)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal FlexGetFSPPaidtoDate([In, Out] ref int lID, [In, Out] ref int lEmpCmpID);
        /// <summary>
        /// Returns a BSTR. sDesc is an optional by-reference output that is lost when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030071)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetFlexIDforEmployeecmpID([In, Out] ref int lID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDesc);
        /// <summary>
        /// Same parameter list as GetBenefits and GetPreTaxDeductions: the employee id, start and
        /// end dates, the recalculation flag, the schedule option and the collection.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030072)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetPostTaxDeductions([In] int lEmployeeID, [In] DateTime dStartDate, [In] DateTime dEndDate, [In] bool bRecalc, [In] int lSchOption, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPayCol);
        /// <summary>
        /// lEmpID is a VARIANT, not an int, so the managed argument is boxed and its CLR type
        /// decides the variant type. Passing 42 sends VT_I4, while passing 42L sends VT_I8.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030078)]
        int GetEmployeeCompType([In, MarshalAs(UnmanagedType.Struct)] object lEmpID, [In] int lComptypeId);
        /// <summary>
        /// GetCompCategory, GetCategory and GetCompTypeCategory each take one int id and return an
        /// int. They occupy distinct slots and DispIds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030079)]
        int GetCompCategory([In] int lBenefitId);
        /// <summary>
        /// The premium comes back as Currency. lAge is a plain int passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003007a)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetUniformPremium([In] int lAge);
        /// <summary>
        /// bGetPrimary defaults to false here but to true in GetDepartmentFromEmployeeID, so
        /// omitting it means different things in the two methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003007b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDepartmentFromUserDefinedID([In, MarshalAs(UnmanagedType.BStr)] string sEmployeeID, [Optional, In, Out, DefaultParameterValue(false)] ref bool bGetPrimary);
        /// <summary>
        /// The end date is a BSTR string. Its format is interpreted by the callee, and the total
        /// comes back as Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003007d)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetYTDAfterDeductions([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// Both dates are optional by-value BSTRs and go as null when omitted. The order is end
        /// date, then start date.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003007e)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetYTDGross([In] int lEmployeeID, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sEndDate, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sStartDate);
        /// <summary>
        /// Takes the employee id and an end date string and returns Currency, like the other YTD
        /// totals.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030080)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetYTDTaxes([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// Same inputs and Currency result as GetYTDTaxes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030081)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetYTDNetPay([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// Same inputs and result type as the other YTD totals.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030082)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetYTDPretaxDeductions([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// Same shape again. GetPaidYTDTaxableGross has identical parameters but its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030083)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetYTDTaxableGross([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// Takes only a comptype id. GetCompTypeDescription also offers optional user-defined-id
        /// and category outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030084)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CalcGetCompTypeDescription([In] int lComptypeId);
        /// <summary>
        /// Takes a comptype id and returns an int. GetConfigRecordType has the same shape but its
        /// own slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030085)]
        int GetRecordType([In] int lComptypeId);
        /// <summary>
        /// The session context is marshaled as its own interface pointer rather than IDispatch, and
        /// it travels by reference, so the callee may hand back a different object in the caller's
        /// variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030086)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        /// <summary>
        /// Takes no arguments and returns nothing. Nothing in the interface stops calls after it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030087)]
        void CloseDown();
        /// <summary>
        /// Maps state text to an int id. The string is by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030088)]
        int GetStateID([In, MarshalAs(UnmanagedType.BStr)] string sState);
        /// <summary>
        /// The box goes by value as IDispatch, so the caller's reference cannot be replaced, though
        /// the object it points to can be changed by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030089)]
        void PopulateAttendanceCodes([In, MarshalAs(UnmanagedType.IDispatch)] object oBBBox);
        /// <summary>
        /// Returns nothing despite the Get prefix, so any result can only appear in the control
        /// passed as oBBBox.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008a)]
        void GetFlexDescription([In, MarshalAs(UnmanagedType.IDispatch)] object oBBBox, [In] int lEmpComptypeId);
        /// <summary>
        /// Takes one int and returns a BSTR mapped to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EGAGetShortDescFromID([In] int lEmpComptypeId);
        /// <summary>
        /// The combo goes by value as IDispatch. The security flag defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008c)]
        void EGALoadComboWithUserDefinedID([In, MarshalAs(UnmanagedType.IDispatch)] object oComboBox, [In] int lRecordType, [In] bool bLoadOnlyIfUserHasSecurityAccess = false);
        /// <summary>
        /// Maps a user id to a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008d)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetUserName([In] int lUserID);
        /// <summary>
        /// bActiveOnly is optional and goes as false when omitted. Row and column are required
        /// here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008f)]
        void LoadCompType([In] int lComptypeId, [In, MarshalAs(UnmanagedType.IDispatch)] ref object oBBList, [In] int lRow, [In] int lColumn, [Optional, In] bool bActiveOnly);
        /// <summary>
        /// Takes a row plus a start and end column, all required and by value. The grid passes by
        /// reference as IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030090)]
        void GetCompTypeDetails([In] int lComptypeId, [In, MarshalAs(UnmanagedType.IDispatch)] ref object oSuperGrid, [In] int lRow, [In] int lStartCol, [In] int lEndCol);
        /// <summary>
        /// After the comptype id come eight by-reference ints in a fixed order: federal, SS, Med,
        /// Futa, state, SUTA, SDI and Local. Positional calls must keep that sequence.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030091)]
        void GetCompTaxSettings([In] int lComptypeId, [In] ref int lFederalTax, [In] ref int lSS, [In] ref int lMed, [In] ref int lFuta, [In] ref int lstate, [In] ref int lSUTA, [In] ref int lSDI, [In] ref int lLocal);
        /// <summary>
        /// Takes one comptype id and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030092)]
        int GetCategory([In] int lComptypeId);
        /// <summary>
        /// The date is a BSTR and is interpreted by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030093)]
        int GetCurrentFedTaxID([In, MarshalAs(UnmanagedType.BStr)] string sDate);
        /// <summary>
        /// Takes a local tax id and returns an int flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030094)]
        int GetEmployerAllocationFlag([In] int lLocalTaxId);
        /// <summary>
        /// Takes nothing and returns a VARIANT, whose managed type is set by the callee.
        /// GetAccountSegments has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030095)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LoadAccountSegment();
        /// <summary>
        /// Same shape as LoadAccountSegment. GetAccountCharacteristics is the matching Get-prefixed
        /// member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030096)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LoadAccountChar();
        /// <summary>
        /// The combo passes by reference as IDispatch and is the only argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030097)]
        void LoadAddsalFromConfig([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo);
        /// <summary>
        /// Same single by-reference IDispatch parameter as LoadAddsalFromConfig.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030099)]
        void LoadAttendancePlansIDCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo);
        /// <summary>
        /// Maps a department id string to an int key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003009a)]
        int GetDeptKeyFromDeptID([In, MarshalAs(UnmanagedType.BStr)] string sDeptID);
        /// <summary>
        /// Takes nothing and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003009b)]
        int GetMaxEmployeeID();
        /// <summary>
        /// Returns a VARIANT_BOOL for the comptype id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003009c)]
        bool IsValidBenefit([In] int lComptypeId);
        /// <summary>
        /// The order is row, column, state text, then key. This differs from
        /// LoadTaxShortDescription, which puts the state before row and column.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003009d)]
        void LoadLocalTaxinGrid([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oSuperGrid, [In] int lRow, [In] int lColumn, [In, MarshalAs(UnmanagedType.BStr)] string sState, [In] int lPkey);
        /// <summary>
        /// Unlike the other combo loaders, this takes no control. The result is a VARIANT for the
        /// caller to use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003009f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LoadAttendanceTypeCombo();
        /// <summary>
        /// Both trailing outputs are optional by-reference values that are lost when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCompTypeDescfromEmpCompType([In] int lEmpComptypeId, [Optional, In, Out] ref int lConfigCompTypeID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUsrDefinedID);
        /// <summary>
        /// dYTDHours is a double while the amount returns as Currency, so hours are not rounded to
        /// four places on the way back. The three trailing refs are optional outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a1)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetYTDCalcAmount([In] int lCalcID, [In] int lCompType, [In, MarshalAs(UnmanagedType.BStr)] string sCutoffDate, [Optional, In, Out] ref int lPY7EmpCompTypeID, [Optional, In, Out] ref int lDednTypeID, [Optional, In, Out] ref double dYTDHours);
        /// <summary>
        /// Same parameters as LoadTrakIDCombo, with a distinct slot and DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a3)]
        void LoadDualListTrackCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [Optional, In] int lExcludeTrackID, [In] bool bLoadOnlyIfUserHasSecurityAccess = false);
        /// <summary>
        /// sIncludeFrom is a BSTR while dtIncludeTo is a DateTime, so the two ends of the range
        /// cross differently. The security flag defaults to false. The trailing control and summary
        /// are optional by-reference values, and AttendanceTypeSummary is a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a4)]
        void PopulateAttendanceTypeSummary([In] int lEmpID, [In] DateTime dtCutOffDate, [In, MarshalAs(UnmanagedType.BStr)] string sIncludeFrom, [In] DateTime dtIncludeTo, [Optional, In, DefaultParameterValue(false)] bool bLoadOnlyIfUserHasSecurityAccess, [Optional, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object AttendanceTypeSummary);
        /// <summary>
        /// The grid passes by reference as IDispatch together with a calculation id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a6)]
        void BuildTranGrid([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lCalculationID);
        /// <summary>
        /// The dates are BSTR strings despite their names, and the end date comes before the start
        /// date. The collection passes by reference as IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a7)]
        void GetComptypes([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string dEndDate, [In, MarshalAs(UnmanagedType.BStr)] string dStartDate, [In] bool bRecalc, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPayCol);
        /// <summary>
        /// Takes the ids as one BSTR. Any list format is interpreted by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a8)]
        void UpdtComptypes([In, MarshalAs(UnmanagedType.BStr)] string sComptypeID);
        /// <summary>
        /// The three trailing outputs are optional and by reference. The totals are Currency,
        /// limited to four decimal places.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300aa)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetDistributedEFTAmounts([In] int lEmployeeID, [In] int lCalcID, [Optional, In, Out] ref bool bEFTAmountExists, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cTotalEFT, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cTotalComputer);
        /// <summary>
        /// Takes no arguments and returns a BSTR, unlike the state and local versions, which take
        /// state text.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ab)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SetEffectiveDateforFederalTax();
        /// <summary>
        /// Takes account text by value and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ac)]
        bool ValidateAccountSegment([In, MarshalAs(UnmanagedType.BStr)] string sAccount);
        /// <summary>
        /// The trailing lSelectedItemData defaults to 0. The optional sort field and exclude list
        /// go as null strings when omitted, and the optional bools go as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ad)]
        int AppendAttendanceCodeInCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [In] int lRow, [In] int lColumn, [In] bool bPaidAttendance, [In] int lPayTypeLinkage, [In] bool bActiveOnly, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sSortField, [Optional, In] bool bUseNegativeItemdata, [Optional, In] bool bIncludePieceRates, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sExcludeCodeIds, [In] int lSelectedItemData = 0);
        /// <summary>
        /// The grid passes by reference, and row and column are required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b0)]
        void LoadSuperGridComboCellWithEmpNames([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oSuperGrid, [In] int lRow, [In] int lColumn);
        /// <summary>
        /// Takes an int id and returns a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b1)]
        bool TableEntryExists([In] int lTableEntryID);
        /// <summary>
        /// Maps a position id string to an int key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b2)]
        int GetPositionKeyFromPositionID([In, MarshalAs(UnmanagedType.BStr)] string sPositionID);
        /// <summary>
        /// Maps a pay type id string to an int key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b3)]
        int GetPayTypeKeyFromPayTypeID([In, MarshalAs(UnmanagedType.BStr)] string sPayTypeID);
        /// <summary>
        /// Identical in parameters to LoadAttendanceCodeCombo but reached through its own slot and
        /// DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b4)]
        void LoadAllAttendanceCodeCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [Optional, In] int lExcludeCodeId);
        /// <summary>
        /// Both dates are [In, Out] by reference, so the callee may overwrite the caller's
        /// variables. Start comes before end.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b5)]
        int GetNumPeriodsForComptype([In] int lEmpCompID, [In] bool bRecalc, [In, Out] ref DateTime byvaldStartDate, [In, Out] ref DateTime byvaldEndDate);
        /// <summary>
        /// Takes nothing and returns a VARIANT whose managed type is chosen by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b6)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetEmployeeAttributes();
        /// <summary>
        /// Same shape as LoadAccountSegment but a separate member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b7)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetAccountSegments();
        /// <summary>
        /// Same shape as LoadAccountChar but a separate member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b8)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetAccountCharacteristics();
        /// <summary>
        /// lNoofChecks and cNetPay are required in/out values, so pass variables. The two optional
        /// DateTime bounds go as default(DateTime) when omitted, and the security flag defaults to
        /// false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300b9)]
        void PopulateActivityMasterSummary([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oSummaryGrid, [In] int lEmpID, [In, MarshalAs(UnmanagedType.BStr)] string sPaid, [In] bool bEmployerExpense, [In] bool bAllDates, [In, Out] ref int lNoofChecks, [In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cNetPay, [Optional, In] DateTime sIncludeFrom, [Optional, In] DateTime sincludeTo, [In] bool bLoadOnlyIfUserHasSecurityAccess = false);
        /// <summary>
        /// Takes only the employee id and returns a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ba)]
        double GetHoursWorkedTillDate([In] int lEmpID);
        /// <summary>
        /// Has the PopulateActivityMasterSummary parameters without the check count and net pay
        /// outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300bb)]
        void PopulateActivityDetailsSummary([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oSummaryGrid, [In] int lEmpID, [In, MarshalAs(UnmanagedType.BStr)] string sPaid, [In] bool bEmployerExpense, [In] bool bAllDates, [Optional, In] DateTime sIncludeFrom, [Optional, In] DateTime sincludeTo, [In] bool bLoadOnlyIfUserHasSecurityAccess = false);
        /// <summary>
        /// Takes one comptype id and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300bd)]
        int GetCompTypeStatus([In] int lComptypeId);
        /// <summary>
        /// Takes a by-reference control, a record type value and an employee id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300bf)]
        void LoadConfigCompTypes([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [In] draveRix7CompensationRecordType lComp_Record_Type, [In] int lEmployeeID);
        /// <summary>
        /// The pay date comes back as a BSTR. The period start and end dates are optional BSTR
        /// outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300c0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCalcBatchPayDate([In] int lCalcID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPeriodStartDate, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPeriodEndDate);
        /// <summary>
        /// The short description is the return value. The long one comes back only through the
        /// optional by-reference sLongDesc.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300c2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetShortDescLongDescfromScheduleID([In] int lScheduleID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sLongDesc);
        /// <summary>
        /// Returns a bool, with the id available only through the optional by-reference
        /// lSupervisorID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300c4)]
        bool GetSupervisorIDFromEmployeeID([In] int lEmployeeID, [Optional, In, Out] ref int lSupervisorID);
        /// <summary>
        /// oTran is the single IBBTranDistribution interface, not the plural IBBTranDistributions
        /// used by the copy methods. Both flags default to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300c5)]
        void FillTransactionDefaults([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBTranDistribution oTran, [In, MarshalAs(UnmanagedType.BStr)] ref string sAccount, [In] bool bValidateForFund = false, [In] bool bCleanForFund = false);
        /// <summary>
        /// Returns a BSTR and also offers an optional by-reference EmployeeName output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300c7)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEmployeeNameFromCalculationsID([In] int lCalcID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string EmployeeName);
        /// <summary>
        /// Takes an int account id and returns a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300c8)]
        bool GetAccountIsCash([In] int lAccountID);
        /// <summary>
        /// Takes one comptype id and returns an int. GetCompAmountType also reports the rate type
        /// through a ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300c9)]
        int GetCompRateType([In] int lComptypeId);
        /// <summary>
        /// lRateType and cAmount are optional outputs. cAmount is Currency, limited to four decimal
        /// places.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ca)]
        int GetCompAmountType([In] int lComptypeId, [Optional, In, Out] ref int lRateType, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cAmount);
        /// <summary>
        /// The ninth parameter is int lNumDigits, which defaults to 2, and cTotalAmount crosses as
        /// Currency. The variants of this copy method differ in their trailing parameters, so check
        /// each position before moving a positional call from one to another.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300cb)]
        void CopyTransactionDistribution([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBTranDistributions oDestTran, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBTranDistributions oSrcTran, [In, MarshalAs(UnmanagedType.Currency)] decimal cTotalAmount, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAccount, [In] bool bAddDefaultRow = false, [In] bool bValidateForFund = false, [In] bool bCleanForFund = false, [In] bool bPercentOnly = false, [In] int lNumDigits = 2);
        /// <summary>
        /// Like GetEmployeeCompType, lEmpID is a VARIANT, so the boxed CLR type picks the variant
        /// type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300cc)]
        int GetOrgEmployeeCompType([In, MarshalAs(UnmanagedType.Struct)] object lEmpID, [In] int lComptypeId);
        /// <summary>
        /// bOverRideIfZero is an optional by-reference bool that goes as false when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300cd)]
        int GetLatestEffectiveEmpCompType([In] int lComptypeId, [In] int lEmpID, [Optional, In, Out] ref bool bOverRideIfZero);
        /// <summary>
        /// sName is required and by reference. The remaining three arguments are optional outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ce)]
        int GetEmpIDFromName([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sName, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUserDefinedID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSSN, [Optional, In, Out] ref bool bHasDups);
        /// <summary>
        /// Maps a deduction id string to an int key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300cf)]
        int GetFSPDeductionKeyFromDedID([In, MarshalAs(UnmanagedType.BStr)] string sDeductionID);
        /// <summary>
        /// Both the hours in and the number out are Currency. An input such as 7.123456 is rounded
        /// to four places before it reaches the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300d0)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetApprNumberfromHours([In, MarshalAs(UnmanagedType.Currency)] decimal cHours, [In] int lEmpID);
        /// <summary>
        /// The reverse direction of GetApprNumberfromHours, with Currency both in and out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300d1)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetHoursFromData([In, MarshalAs(UnmanagedType.Currency)] decimal cNumber, [In] int lEmpID);
        /// <summary>
        /// Takes only an employee id. GetEmployeeHoursPerDay also takes a year.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300d2)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetHoursperDay([In] int lEmpID);
        /// <summary>
        /// Takes an employee id and an SQL text BSTR and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300d5)]
        bool EmployeeRestriction([In] int lEmployeeID, [In, Out, MarshalAs(UnmanagedType.BStr)] string sSQL);
        /// <summary>
        /// Takes a by-reference id and returns Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300d7)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal CompDedPaidToDate([In, Out] ref int lID);
        /// <summary>
        /// Takes a calculation id by reference and returns Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300d9)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetCalculationPreTaxDed([In] ref int lCalcID);
        /// <summary>
        /// sFieldname is passed as text alongside sData. bHasDups is an optional output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300dc)]
        int GetEmployeePKFromNameField([In, MarshalAs(UnmanagedType.BStr)] string sData, [In, MarshalAs(UnmanagedType.BStr)] string sFieldname, [Optional, In, Out] ref bool bHasDups);
        /// <summary>
        /// Maps a check id to a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300dd)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPayeeNameFromCheckID([In] int lCheckid);
        /// <summary>
        /// bExact and bAll are optional by-reference bools that go as false temporaries when
        /// omitted. lCompTypeCategory goes as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300de)]
        int CompTypeExistsForUserDefinedID([In, MarshalAs(UnmanagedType.BStr)] string sUserDefinedID, [In] draveRix7CompensationRecordType lRecordType, [Optional, In] int lCompTypeCategory, [In, Optional] ref bool bExact, [Optional, In] ref bool bAll);
        /// <summary>
        /// Returns a plain int, unlike GetEmployeeStatusFromID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300df)]
        int GetEmployeeStatus([In] int lEmployeeID);
        /// <summary>
        /// The three name and id strings are required in/out, so the caller must pass variables.
        /// sNameSeparator goes by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e0)]
        int GetEmployeeIDNameSSNFromPK([In] int lEmployeePK, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUserDefinedID, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSSN, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNames, [In, MarshalAs(UnmanagedType.BStr)] string sNameSeparator);
        /// <summary>
        /// Takes an employee key and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e1)]
        int GetEmployeeScheduleHeadersID([In] int lEmployeePK);
        /// <summary>
        /// CurrentDate is a DateTime, while the resulting start and end come back as BSTR strings
        /// through the required refs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e2)]
        void GetAttendanceYearDateRange([In] int lEmployee, [In] DateTime CurrentDate, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartDate, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string EndDate);
        /// <summary>
        /// Takes a year along with the employee key and returns Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e3)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetEmployeeHoursPerDay([In] int lEmployeePK, [In] int lYear);
        /// <summary>
        /// Maps an attendance code key to an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e4)]
        int GetPaidAttendancePayTypePK([In] int lAttendanceCodePK);
        /// <summary>
        /// The check number goes in as a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e5)]
        int GetChecksIDFromChecknumber([In, MarshalAs(UnmanagedType.BStr)] string sCheckNumber);
        /// <summary>
        /// bHasDups is an optional output. GetCashNonCashBenefitKeyFromBenefitID and
        /// GetNonCashEmpContribKeyFromBenefitID have the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e6)]
        int GetBenefitKeyFromBenefitID([In, MarshalAs(UnmanagedType.BStr)] string sBenefitID, [Optional, In, Out] ref bool bHasDups);
        /// <summary>
        /// Both trailing ints are required in/out values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e7)]
        bool PayIsNegative([In] int lEmployeeID, [In, Out] ref int lInvalidFld, [In, Out] ref int mlInvalidEmpID);
        /// <summary>
        /// Returns a BSTR. The name parts, SSN and payment method are each optional outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEmpNameDetails([In] int lEmployeeID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sLastName, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFirstName, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sMiddleName, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSSN, [Optional, In, Out] ref int lPaymentMethod);
        /// <summary>
        /// Takes a schedule header id and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300e9)]
        int GetAVAILABLEYEAR([In] int lScheduleHeaderID);
        /// <summary>
        /// Takes a local tax id and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ea)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetConfigLocalState([In] int lLocalTaxId);
        /// <summary>
        /// Takes a state tax id and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300eb)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetConfigState([In] int lStateTaxID);
        /// <summary>
        /// sExcludeIDs is a single BSTR. LoadPayTypesForGridEx adds bExcludeCreditAttCode at the
        /// end.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ed)]
        void LoadPayTypesForGrid([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [In] int lColumn, [In] draveRix7CompensationRecordType lComp_Record_Type, [In] bool bIncludePieceRate, [In] bool bExcludePecentofHourlyGross, [In, MarshalAs(UnmanagedType.BStr)] string sExcludeIDs);
        /// <summary>
        /// Takes the employee id and check id and returns Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ee)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetNetPayFromEmployeeID([In] int lEmpID, [In] int lCheckid);
        /// <summary>
        /// Same key pair as GetNetPayFromEmployeeID, with an int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300ef)]
        int GetBatchIDFromEmployeeID([In] int lEmpID, [In] int lCheckid);
        /// <summary>
        /// Returns the date as a BSTR, not a DateTime.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300f0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPeriodEndDateFromEmployeeID([In] int lEmpID, [In] int lCheckid);
        /// <summary>
        /// Also returns a BSTR date for the same employee and check key pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300f1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPayDateFromEmployeeID([In] int lEmpID, [In] int lCheckid);
        /// <summary>
        /// sEndDate is passed by reference with [In].
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300f2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPayPeriodEndDate([In, MarshalAs(UnmanagedType.BStr)] ref string sEndDate, [In] int lEmployeeID);
        /// <summary>
        /// Both ids are in/out by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300f3)]
        bool ChecklistIsAssociatedWithEmployee([In, Out] ref int lTrackID, [In, Out] ref int lTrackDetailId);
        /// <summary>
        /// Takes one employee id and returns a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300f4)]
        bool IsAttPlanExistsForEmployee([In] int lEmployeeID);
        /// <summary>
        /// lTaxid is required and by reference. bStateTax is an optional in/out bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300f5)]
        bool TaxIsUsed([In, Out] ref int lTaxid, [Optional, In, Out] ref bool bStateTax);
        /// <summary>
        /// All three inputs are by value, and the amount is Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300fc)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetEFTAmountForPrePayment([In] int lEmployeeID, [In] int lCalcID, [In] bool bSeperatePayment);
        /// <summary>
        /// Returns nothing, so every result arrives only through the six optional by-reference
        /// outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300fd)]
        void GetEmpDetailsForCheck([In] int lEmployeeID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUsrdfnID, [Optional, In, Out] ref int lPayThisEmpBY, [Optional, In, Out] ref int lNoOfFedExemptions, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFedStatus, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sLaborState, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCheckStubComment);
        /// <summary>
        /// Returns a BSTR. The address parts are optional outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300fe)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEmpPrimaryAddress([In] int lEmployeeID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAddressBlock, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCity, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sState, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPostalCode, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCountry, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCounty);
        /// <summary>
        /// Returns a SAFEARRAY as System.Array, so its element type and lower bound come from the
        /// callee. Callers read it with GetLowerBound and GetValue rather than treating it as a
        /// zero-based typed array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030100)]
        Array GetEmpStateTaxes([In] int lEmployeeID);
        /// <summary>
        /// Takes the employee id and calculation id and returns a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030101)]
        bool GetSeperatePaymentFromCalculation([In] int lEmployeeID, [In] int lCalcID);
        /// <summary>
        /// oPayCol is by reference as IDispatch, and the result is a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030102)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetOrgCompTypes([In] int lEmployeeID, [In] int lComptypeId, [In] bool bRecalc, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPayCol);
        /// <summary>
        /// Four optional outputs follow the required bElseReferFromConfig. The Ex version adds an
        /// id and an effective end date, and Ex1 changes cAmount to a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030103)]
        int GetCompAmountTypeAssignedToEmployee([In] int lComptypeId, [In] int lEmployeeID, [In] bool bElseReferFromConfig, [Optional, In, Out] ref bool bCompTypeIsAssignedToEmp, [Optional, In, Out] ref int lRateType, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cAmount, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cDefaultUnits);
        /// <summary>
        /// cTotalComputer is an optional Currency output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030104)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetSplitCheckAmounts([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.Currency)] decimal cTotalAmount, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cTotalComputer);
        /// <summary>
        /// Same parameters as PopulateList but without HasTaxRec.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030105)]
        void GetStatehavinglocal([In, MarshalAs(UnmanagedType.IDispatch)] object oBBLst1, [Optional, In] int lRow, [Optional, In] int lColumn, [Optional, In, Out, DefaultParameterValue(false)] ref bool bGrid);
        /// <summary>
        /// Takes the employee id and an end date string and returns Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030106)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetYTDHoursWorked([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// Same shape as GetYTDHoursWorked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030107)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetYTDBenefits([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// lRelatedPayType is a required in/out int, so the caller must pass a variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030108)]
        int GetAttCodeKeyFromAttCodeID([In, MarshalAs(UnmanagedType.BStr)] string sAttCodeID, [In, Out] ref int lRelatedPayType);
        /// <summary>
        /// As in GetHoursWorked, the end date comes before the start date.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030109)]
        double GetHoursWorkedForCalc([In] int lEmpID, [In] DateTime dEndDate, [In] DateTime dStartDate);
        /// <summary>
        /// Maps a check id to an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030110)]
        int GetEmployeeIDFromCheckID([In] int lCheckid);
        /// <summary>
        /// Takes an employee key and a year and returns Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030113)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetEmployeeDaysPerWeek([In] int lEmployeePK, [In] int lYear);
        /// <summary>
        /// Both dates are BSTR strings, given as start then end.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030114)]
        int GetValidDays([In, MarshalAs(UnmanagedType.BStr)] string sStartDate, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// lEmployeeID is optional and goes as 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030115)]
        bool RemainderAccountBankIsNotDefined([Optional, In, Out] ref int lEmployeeID);
        /// <summary>
        /// bOtherCalCompTypesExist is an optional output. The period end date is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030116)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetOtherCalcComptypes([In] int lEmpID, [In] int lCalcID, [In, MarshalAs(UnmanagedType.BStr)] string sPeriodEndDate, [Optional, In, Out] ref bool bOtherCalCompTypesExist);
        /// <summary>
        /// Takes only an employee id and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030117)]
        void CleanupUnusedCompTypes([In] int lEmployeeID);
        /// <summary>
        /// Both dates are in/out by reference, as in GetNumPeriods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030118)]
        int GetNumPeriodsforTimesheet([In] int lEmpID, [In] bool bRecalc, [In, Out] ref DateTime dStartDate, [In, Out] ref DateTime dEndDate);
        /// <summary>
        /// Takes a local tax key and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030119)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetLocalTaxShortDescription([In] int lLocalTaxPK);
        /// <summary>
        /// lCompType is an optional by-value int. The pay category id and name are optional
        /// outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030121)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPayStubIDFromEmployeeCompTypeID([In] int lEmpComptypeId, [Optional, In] int lCompType, [Optional, In, Out] ref int lPayCategoryID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string PayCategory);
        /// <summary>
        /// Takes a time batch id and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030122)]
        int GetTimebatchStatus([In] int lTimebatchId);
        /// <summary>
        /// Extends GetDistributedEFTAmounts with a cycle value and an optional payment-method
        /// output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030123)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetDistributedEFTAmountsForEFTCycles([In] int lEmployeeID, [In] int lCalcID, [In] int lEFTCycleValue, [Optional, In, Out] ref int lPaymentMethod, [Optional, In, Out] ref bool bEFTAmountExists, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cTotalEFT, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cTotalComputer);
        /// <summary>
        /// lEmployeeID is an optional output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030125)]
        int GetCompTypePKFromEmployeeComp([In] int lEmpCompTypePK, [Optional, In, Out] ref int lEmployeeID);
        /// <summary>
        /// Returns the date as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030127)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPayDateFromCalcBatchID([In] int lCalcBatchID);
        /// <summary>
        /// Takes the selection as one BSTR. UpdateSelectedCalcs adds a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030128)]
        void UnSelectedCalcs([In, MarshalAs(UnmanagedType.BStr)] string SelectedCalcs);
        /// <summary>
        /// Takes a comptype id and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030129)]
        int GetCompTypeCategory([In] int lComptypeId);
        /// <summary>
        /// Takes two calculation ids, lCurrentCalcID and lCalcID, on either side of the date
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003012a)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetOtherCalcTaxes([In] int lEmpID, [In] int lCurrentCalcID, [In, MarshalAs(UnmanagedType.BStr)] string sPeriodEndDate, [In] int lCalcID, [Optional, In, Out] ref bool bOtherCalCompTypesExist);
        /// <summary>
        /// Takes the selection string together with a required bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003012b)]
        void UpdateSelectedCalcs([In, MarshalAs(UnmanagedType.BStr)] string sSelectedCalcs, [In] bool bSelected);
        /// <summary>
        /// Returns a SAFEARRAY as System.Array. The three flags are all required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003012c)]
        Array GetCompTypeDetailsForCheck([In] int lCalcID, [In] bool bIncludePayType, [In] bool bIncludeBenefit, [In] bool bIncludeDeduction);
        /// <summary>
        /// Maps a calculation id to an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003012d)]
        int GetEmployeeIDFromCalcs([In] int lCalcID);
        /// <summary>
        /// The schedule options and limit dates are required in/out values. The assignment flag,
        /// amount and default units are optional outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003012e)]
        int GetEmpPaytypeDetails([In] int lEmployeePK, [In] int lPayTypePK, [In] DateTime dtTimeBatchStartDate, [In] DateTime dtTimeBatchEndDate, [In, Out] ref int lScheduleOptions, [In, Out] ref int lLimitScheduleOptions, [In, Out] ref DateTime dtLimitStartDate, [In, Out] ref DateTime dtLimitEndDate, [In] bool bElseReferFromConfig, [Optional, In, Out] ref bool bCompTypeIsAssignedToEmp, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cAmount, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cDefaultUnits);
        /// <summary>
        /// Takes a comptype key and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003012f)]
        int GetConfigRecordType([In] int lComptypePK);
        /// <summary>
        /// Shares its inputs with GetScheduleIDFromHeadersID, but the hours outputs are Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030130)]
        int GetSchIDFromHeadersIDAsDouble([In] int lSchHeaderID, [In] int lCalendarYear, [Optional, In, Out] ref int lNoOfPeriods, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cTotalHours, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cHoursPerDay);
        /// <summary>
        /// Takes a company id and returns a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003013b)]
        bool GetHasPYEFTChecksInDB([In] int lCompanyId);
        /// <summary>
        /// Takes the employees as one BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003013d)]
        void UpdateEmployeeNotes([In, MarshalAs(UnmanagedType.BStr)] string sSelectedEmployees);
        /// <summary>
        /// The calendar id is in/out by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003013e)]
        int GetScheduleCalendar([In, Out] ref int lCalendarID);
        /// <summary>
        /// The DispId is lower than that of the member declared just before, which is allowed
        /// because the slot follows declaration order, not the DispId. Both amounts are optional
        /// Currency outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030132)]
        bool PaymentMethodIsSplit([In] int lCheckNumber, [In] EEltelixSystems lSystemMask, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cComputerAmount, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cEFTAmount);
        /// <summary>
        /// Takes an employee id and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003013f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetKeyNameFromEmployeeID([In] int lEmpID);
        /// <summary>
        /// Returns a SAFEARRAY as System.Array. The order is period end string, then three flags.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030140)]
        Array GetCompTypeDetailsForEmployee([In] int lEmpID, [In, MarshalAs(UnmanagedType.BStr)] string sPeriodEndDate, [In] bool bIncludePayType, [In] bool bIncludeBenefit, [In] bool bIncludeDeduction);
        /// <summary>
        /// bHasDupes comes third here but is absent from CompTypeExistsForUserDefinedID, so
        /// positional calls cannot be carried from one method to the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030142)]
        int GetCompTypeFromUserDefinedID([In, MarshalAs(UnmanagedType.BStr)] string sUserDefinedID, [In] draveRix7CompensationRecordType lRecordType, [Optional, In, Out] ref bool bHasDupes, [Optional, In] int lCompTypeCategory, [Optional, In] ref bool bExact, [Optional, In] ref bool bAll);
        /// <summary>
        /// Takes a calculation id and returns Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030133)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetNetPayFromCalcID([In] int lCalcID);
        /// <summary>
        /// Returns the check date as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030134)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCheckDateFromID([In] int lCheckid);
        /// <summary>
        /// Takes one int and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030135)]
        int CompareAmountType([In] int lCompensationTypesID);
        /// <summary>
        /// The ninth parameter is bool bCopyBBTransactionDistributionID, where
        /// CopyTransactionDistribution has int lNumDigits. A positional call copied from one to the
        /// other either fails to compile or passes a different value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030143)]
        void CopyTransactionDistributionForExport([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBTranDistributions oDestTran, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBTranDistributions oSrcTran, [In, MarshalAs(UnmanagedType.Currency)] decimal cTotalAmount, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAccount, [In] bool bAddDefaultRow = false, [In] bool bValidateForFund = false, [In] bool bCleanForFund = false, [In] bool bPercentOnly = false, [In] bool bCopyBBTransactionDistributionID = false);
        /// <summary>
        /// bCheckEffectiveDate and sEffectiveAsOfDate are optional outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030136)]
        int GetNoOfPeriodsForComptype([In] int lEmpCompID, [Optional, In, Out] ref bool bCheckEffectiveDate, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sEffectiveAsOfDate);
        /// <summary>
        /// oDict is by reference as IDispatch. CheckIfEarlierCalcExistsThanGivenDate has the
        /// identical parameter list.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030137)]
        bool CheckPriorCalcExists([In] int lEmpID, [In] bool bPeriodEndDate, [In] bool bRange, [In, MarshalAs(UnmanagedType.BStr)] string sFilterDate, [In, MarshalAs(UnmanagedType.BStr)] string sPeriodEndDate, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oDict);
        /// <summary>
        /// Maps an employee comptype id to an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030138)]
        int GetConfigComptypeID([In] int lEmpCompID);
        /// <summary>
        /// Returns IDispatch rather than a SAFEARRAY, so callers get a COM object to use through
        /// late binding, not a System.Array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030139)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetPayPeriodEndDateArray();
        /// <summary>
        /// Returns nothing. The exemptions, status and state come back only through optional
        /// outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030144)]
        void GetTaxDetailsForCheck([In] int lCalculationID, [Optional, In, Out] ref int lNoOfFedExemptions, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFedStatus, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sLaborState);
        /// <summary>
        /// Returns a SAFEARRAY as System.Array, like GetEmpStateTaxes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030145)]
        Array GetCalcStateTaxes([In] int lCalculationID);
        /// <summary>
        /// Returns state text for a local tax id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003013a)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetStateFromLocalID([In] int lLocalTaxId);
        /// <summary>
        /// Like GetEmployeeIDNameSSNFromPK but without the separator.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030146)]
        int GetEmployeeDetailsForCalc([In] int lEmployeePK, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUserDefinedID, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSSN, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNames);
        /// <summary>
        /// Takes an employee id and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030147)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPrimaryDepartmentFromEmpID([In] int lEmployeeID);
        /// <summary>
        /// Takes a status id and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030148)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetStatusCode([In] int lWHStatusID);
        /// <summary>
        /// Takes a by-reference id and returns Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003014a)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal FlexGetfspEmpBalForDedAnyCalc([In, Out] ref int lID);
        /// <summary>
        /// Returns the ids in one BSTR for the caller to split.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003014c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEmployeeIDsFromTimesheet([In] int lTimebatchId);
        /// <summary>
        /// All three ids are required and by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003014d)]
        int GetEmpCompTypeFromCalculation([In] int lComptypeId, [In] int lEmpID, [In] int lCalculationID);
        /// <summary>
        /// The start and end dates are by-value BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003014e)]
        void UpdateAllocationStatus([In] int lEmpComptypeId, [In, MarshalAs(UnmanagedType.BStr)] string sStartDate, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// The start and end are required in/out strings. The comptype ids go in as one BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003014f)]
        void GetCalculatedDates([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sStartDate, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sEndDate, [In, MarshalAs(UnmanagedType.BStr)] string sComptypeIDs, [In] int lStatus);
        /// <summary>
        /// Returns a SAFEARRAY. The Ex version inserts a checks id before the date.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030150)]
        Array GetEmployerBenefitsForEmployee([In] int lEmpID, [In, MarshalAs(UnmanagedType.BStr)] string sPeriodEndDate);
        /// <summary>
        /// dtEffectiveEndDate goes as default(DateTime) when omitted, and bUseEffectiveEndDate goes
        /// as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030151)]
        int GetCompAmountTypeAssignedToEmployeeEx([In] int lComptypeId, [In] int lEmployeeID, [In] bool bElseReferFromConfig, [Optional, In, Out] ref bool bCompTypeIsAssignedToEmp, [Optional, In, Out] ref int lRateType, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cAmount, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cDefaultUnits, [Optional, In, Out] ref int lEmployeeCompTypeID, [Optional, In] bool bUseEffectiveEndDate, [Optional, In] DateTime dtEffectiveEndDate);
        /// <summary>
        /// Hidden through FHidden like GetPreTaxDeductions, and it adds bDoNotFixBalanceIssues
        /// after lNumDigits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x40), DispId(0x60030152)]
        void CopyTransactionDistributionEx([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBTranDistributions oDestTran, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBTranDistributions oSrcTran, [In, MarshalAs(UnmanagedType.Currency)] decimal cTotalAmount, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAccount, [In] bool bAddDefaultRow = false, [In] bool bValidateForFund = false, [In] bool bCleanForFund = false, [In] bool bPercentOnly = false, [In] int lNumDigits = 2, [In] bool bDoNotFixBalanceIssues = false);
        /// <summary>
        /// Maps a check id to an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030153)]
        int GetCalcIDFromChecksID([In] int lCheckid);
        /// <summary>
        /// Same shape as CurrentStateTaxTableID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030154)]
        int GetNextStateTaxTableID([In, MarshalAs(UnmanagedType.BStr)] string sDate, [In, MarshalAs(UnmanagedType.BStr)] string sState);
        /// <summary>
        /// Both inputs are by-value BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030155)]
        bool EmployeeHasStateWithholdingStatus([In, MarshalAs(UnmanagedType.BStr)] string sState, [In, MarshalAs(UnmanagedType.BStr)] string sCode);
        /// <summary>
        /// Takes the old and new codes after the state, all as by-value BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030156)]
        void UpdateWithholdingStatus([In, MarshalAs(UnmanagedType.BStr)] string sState, [In, MarshalAs(UnmanagedType.BStr)] string sOldCode, [In, MarshalAs(UnmanagedType.BStr)] string sNewCode);
        /// <summary>
        /// The status date comes first, then the employee id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030157)]
        EST_PY7ScheduleStatus GetEmployeeScheduleStatus([In] DateTime dtStatusDate, [In] int lPY7EmployeesID);
        /// <summary>
        /// Called with only the date and id, it sends a temporary date, then true and false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030158)]
        bool GetEmployeeHireOrTenureDate([In] DateTime dtAsOfDate, [In] int lPY7EmployeesID, [Optional, In, Out] ref DateTime dtHireTenureDate, [In] bool bIncludeContractEvents = true, [In] bool bForTenure = false);
        /// <summary>
        /// bIncludeContractEvents defaults to true here as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030159)]
        bool GetEmployeeTerminationDate([In] DateTime dtAsOfDate, [In] int lPY7EmployeesID, [Optional, In, Out] ref DateTime dtTerminationDate, [In] bool bIncludeContractEvents = true);
        /// <summary>
        /// The three trailing ints are optional outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003015a)]
        int GetEmployeeEffDefaultSchInfo([In] int lPY7EmployeesID, [In] int lPY7ScheduleHeadersID, [In] int lCalendarYear, [Optional, In, Out] ref int lNoOfPeriods, [Optional, In, Out] ref int lNoOfHours, [Optional, In, Out] ref int lHoursPerDay);
        /// <summary>
        /// bIncludeContractEvents defaults to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003015b)]
        bool IsEmployedAtAllDuringTheDateRange([In] DateTime dtStartDate, [In] DateTime dtEndDate, [In] int lPY7EmployeesID, [In] bool bIncludeContractEvents = true);
        /// <summary>
        /// The getter and setter share this DispId, so COM sees one property with get and put
        /// accessors.
        /// </summary>
        [DispId(0x6003015c)]
        string AttendSummaryReportEmployees
        {
            // Returns a BSTR converted to a managed string.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003015c)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The setter takes a BSTR by value.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003015c)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Takes a calculation id and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003015d)]
        int GetBatchNumber([In] int lPY7CalculationsID);
        /// <summary>
        /// A read-write VARIANT_BOOL property. Both accessors share one DispId.
        /// </summary>
        [DispId(0x6003015e)]
        bool UseScheduled
        {
            // Returns the flag as a bool.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003015e)]
            get;
            // The setter takes the flag by value.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003015e)]
            [param: In]
            set;
        }
        /// <summary>
        /// sMaxHireDate is a BSTR. The three trailing ints are optional outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003015f)]
        int GetConfigSchDetForEmployee([In] int lSchHeaderID, [In] int lCalendarYear, [In, MarshalAs(UnmanagedType.BStr)] string sMaxHireDate, [Optional, In, Out] ref int lNoOfPeriods, [Optional, In, Out] ref int lNoOfHours, [Optional, In, Out] ref int lHoursPerDay);
        /// <summary>
        /// Same shape as GetBenefitKeyFromBenefitID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030160)]
        int GetCashNonCashBenefitKeyFromBenefitID([In, MarshalAs(UnmanagedType.BStr)] string sBenefitID, [Optional, In, Out] ref bool bHasDups);
        /// <summary>
        /// Also takes a benefit id with an optional bHasDups output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030161)]
        int GetNonCashEmpContribKeyFromBenefitID([In, MarshalAs(UnmanagedType.BStr)] string sBenefitID, [Optional, In, Out] ref bool bHasDups);
        /// <summary>
        /// Takes one int and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030162)]
        int GetAttendanceCodesIDFromEmployeeCompTypeID([In] int lEmployeeCompTypeID);
        /// <summary>
        /// Same shape, keyed by comptype id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030163)]
        int GetAttendanceCodesIDFromCompTypeID([In] int lComptypeId);
        /// <summary>
        /// Declared as a read-write string property rather than a method.
        /// </summary>
        [DispId(0x60030164)]
        string UncalculateTimeBatchEntry
        {
            // Returns a BSTR.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030164)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The setter takes a BSTR.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030164)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// lCalculated is an int, not a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030165)]
        void UpdateTimeBatchEntryStatus([In, MarshalAs(UnmanagedType.BStr)] string sTimeBatchEntryID, [In] int lCalculated);
        /// <summary>
        /// Adds a trailing required bool to LoadPayTypesForGrid.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030166)]
        void LoadPayTypesForGridEx([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [In] int lColumn, [In] draveRix7CompensationRecordType lComp_Record_Type, [In] bool bIncludePieceRate, [In] bool bExcludePecentofHourlyGross, [In, MarshalAs(UnmanagedType.BStr)] string sExcludeIDs, [In] bool bExcludeCreditAttCode);
        /// <summary>
        /// Same parameters as CheckPriorCalcExists.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030167)]
        bool CheckIfEarlierCalcExistsThanGivenDate([In] int lEmpID, [In] bool bPeriodEndDate, [In] bool bRange, [In, MarshalAs(UnmanagedType.BStr)] string sFilterDate, [In, MarshalAs(UnmanagedType.BStr)] string sPeriodEndDate, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oDict);
        /// <summary>
        /// Takes the employee id and an end date string and returns Currency.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030168)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetPaidYTDTaxes([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// Same shape as GetPaidYTDTaxes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030169)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetPaidYTDTaxableGross([In] int lEmployeeID, [In, MarshalAs(UnmanagedType.BStr)] string sEndDate);
        /// <summary>
        /// The rate is a required in/out Currency value. The default hours are an optional output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003016a)]
        void GetCreditAttendanceRateAndHours([In] int lComptypeId, [In] bool bFromEmpCompType, [In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cCreditAttHoursRate, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cCreditAttDefaultHours);
        /// <summary>
        /// Takes only the comptype id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003016b)]
        bool IsCompTypeAssignedToEmployee([In] int lComptypeId);
        /// <summary>
        /// Declares only a setter, so reading IsFromEmployee from C# does not compile.
        /// </summary>
        [DispId(0x6003016c)]
        bool IsFromEmployee
        {
            // The setter takes the flag by value.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003016c)]
            [param: In]
            set;
        }
        /// <summary>
        /// cAmount is a double here, so a decimal variable cannot be passed by reference to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003016d)]
        int GetCompAmountTypeAssignedToEmployeeEx1([In] int lComptypeId, [In] int lEmployeeID, [In] bool bElseReferFromConfig, [Optional, In, Out] ref bool bCompTypeIsAssignedToEmp, [Optional, In, Out] ref int lRateType, [Optional, In, Out] ref double cAmount, [Optional, In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cDefaultUnits, [Optional, In, Out] ref int lEmployeeCompTypeID, [Optional, In] bool bUseEffectiveEndDate, [Optional, In] DateTime dtEffectiveEndDate);
        /// <summary>
        /// The parameter order differs from CheckPriorCalcExists. bForRange defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003016e)]
        bool CheckPriorCalcExistsEx([In] int lEmpID, [In] bool bForPeriodEndDate, [In, MarshalAs(UnmanagedType.BStr)] string sCompareDate, [In] bool bCompareForSelected, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oDictOfCalcs, [In] bool bForRange = false, [In, MarshalAs(UnmanagedType.BStr)] string sStartOrSpecificDate = "", [In, MarshalAs(UnmanagedType.BStr)] string sEndDate = "");
        /// <summary>
        /// Returns nothing, unlike GetPreTaxDeductions, so results come back only through oPayCol.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003016f)]
        void GetPreTaxDeductionsEx([In] int lEmployeeID, [In] DateTime dStartDate, [In] DateTime dEndDate, [In] bool bRecalc, [In] int lSchOption, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPayCol);
        /// <summary>
        /// lChecksid comes between the employee id and the date.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030170)]
        Array GetEmployerBenefitsForEmployeeEx([In] int lEmpID, [In] int lChecksid, [In, MarshalAs(UnmanagedType.BStr)] string sPeriodEndDate);
        /// <summary>
        /// Takes a comptype id and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030171)]
        int GetCompNumDecimals([In] int lComptypeId);
    }
}
