/*
 * Declares the managed side of a COM dual interface through which the program calls an unmanaged
 * billing component. Callers request amounts, IDs, names and flags by record, billing item, cycle,
 * plan or tax year. They also pass UI controls (combo boxes, grids, lists) as IDispatch so the
 * component fills them itself. Nothing here holds state: each member is only a marshaling
 * contract, with strings sent as BSTR, decimals as OLE CURRENCY, DateTime as OLE DATE and
 * Struct-marked objects as VARIANT. Many results come back through ref parameters rather than
 * return values, so callers read their updated variables after the call.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// ComImport means there is no managed implementation. Casting a COM object to this interface
    /// makes the runtime QueryInterface for this GUID, and an object that lacks it raises
    /// InvalidCastException. Because the interface is dual, declaration order maps to vtable slots,
    /// and early-bound calls depend on that order. Late-bound calls go through the DispId on each
    /// member instead, so neither the order nor the ids can change on this side alone.
    /// </summary>
    [Guid("45EFA634-544A-4120-9E68-C2E153C07EC9"), ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBSB2
    {
        /// <summary>
        /// Only oControl and lOwnerID are required. A call with just those two loads the owner
        /// (bIncludeOwner true), clears the control first, adds no blank, passes -1 for lRow and
        /// lCol and uses the bbEltelix_SB_System system. oControl is by ref, so whatever reference
        /// the callee writes back replaces the caller's variable.
        /// </summary>
        [DispId(0x60030001)]
        void LoadRecordsAssociatedWithOwner([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oControl, [In] int lOwnerID, [In, Optional, DefaultParameterValue(EEltelixSystems.bbEltelix_SB_System)] EEltelixSystems lSystem, [In, Optional, DefaultParameterValue(true)] bool bIncludeOwner, [In, Optional, DefaultParameterValue(false)] bool bIncludePayers, [In, Optional, DefaultParameterValue(false)] bool bIncludeRelations, [In, Optional, DefaultParameterValue(false)] bool bIncludeStatementsTo, [In, Optional, DefaultParameterValue(false)] bool bIncludeStatementsFor, [In, Optional, DefaultParameterValue(-1)] int lRow, [In, Optional, DefaultParameterValue(-1)] int lCol, [In, Optional, DefaultParameterValue(true)] bool bClearControl, [In, Optional, DefaultParameterValue(false)] bool bAddBlank, [In, Optional, DefaultParameterValue(false)] bool bExcludeOwnerText, [In, Optional, DefaultParameterValue(false)] bool bIncludePayees);
        /// <summary>
        /// CURRENCY is a 64-bit integer scaled by 10,000, so a raw value of 125000 arrives as
        /// 12.5m. Returned amounts never carry more than four decimal places.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Currency)]
        [DispId(0x60030002)]
        decimal GetFinancialAidAmount([In] int lID);
        /// <summary>
        /// Returns the number as a string and also overwrites sRecordName. Because the parameter is
        /// ref, C# requires the caller's variable to be assigned before the call.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030003)]
        string GetAdvanceDepositNumber([In] int lAdvanceDepositsID, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sRecordName);
        [DispId(0x60030004)]
        int GetAdvanceDepositID([In] int lDocumentNumber);
        /// <summary>
        /// The control is passed by value here, unlike the ref controls in most other loaders, so
        /// the callee cannot replace the caller's reference.
        /// </summary>
        [DispId(0x60030005)]
        void LoadBillingItem([In, MarshalAs(UnmanagedType.IDispatch)] object oControl, [In] int lCol, [In] int lItemType, [In, Optional, DefaultParameterValue(true)] bool bActiveOnly, [In, Optional, DefaultParameterValue(true)] bool bAddBlank);
        [return: MarshalAs(UnmanagedType.Currency)]
        [DispId(0x60030006)]
        decimal GetRecordAgingBalance([In] int lRecordID, [In, MarshalAs(UnmanagedType.BStr)] ref string sAsOfDate, [In] int lPeriod);
        [DispId(0x60030007)]
        bool RecordHasActivity([In] int lEA7RecordsID, [In, Optional, DefaultParameterValue(false)] bool bIncludeChildObjects);
        /// <summary>
        /// bHasDups is an optional in/out flag written back by the callee. sDate is optional and is
        /// passed as text, not as a DateTime.
        /// </summary>
        [DispId(0x60030008)]
        int GetBillingItemIDFromTypeAndItemIDWithDupCheck([In] EST_BillingItemTypes lItemType, [In, MarshalAs(UnmanagedType.BStr)] string sItemID, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sDate, [Optional, In, Out] ref bool bHasDups);
        /// <summary>
        /// Besides the returned ID, up to four optional ref outputs (name, user-defined ID, tax ID
        /// or SSN, organization flag) can be filled from the same lookup.
        /// </summary>
        [DispId(0x60030009)]
        int GetRecordIDFromStatementReference([In, MarshalAs(UnmanagedType.BStr)] string sStatementReferenceNumber, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sName, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUserDefinedID, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTaxIDOrSSN, [In, Out, Optional] ref bool bIsOrg);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030010)]
        string GetSBRecordSearchKeyByID([In] int lRecordID);
        [DispId(0x60030011)]
        EST_SBBillingStatusType GetTranslatedBillingStatus([In] int lRecordID);
        [DispId(0x60030012)]
        bool BillingItemIsBPT([In] int lBillingItemID);
        /// <summary>
        /// Returns the amount and writes bGradeExists back through ref. Read the flag rather than
        /// the returned value to learn whether the grade was found.
        /// </summary>
        [DispId(0x60030013)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetBillingAmountCurrencyFromGrade([In] int lBillingItemID, [In] int lGradeLevel, [In, Optional, Out] ref bool bGradeExists);
        /// <summary>
        /// bForActivity defaults to false and lDefaultID to 0 when omitted. sTempTable and
        /// lParentID have no defaults and must always be supplied.
        /// </summary>
        [DispId(0x60030014)]
        void LoadPayersOrRecipients([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oComboBox, [In] bool bLoadPayers, [In, MarshalAs(UnmanagedType.BStr)] string sTempTable, [In] int lParentID, [In, Optional, DefaultParameterValue(false)] bool bForActivity, [In, Optional, DefaultParameterValue(0)] int lDefaultID);
        [DispId(0x60030015)]
        void LoadRecordAddressesForGrid([In] int lRecordID, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lColumn, [In, Optional] int lRow);
        [return: MarshalAs(UnmanagedType.Currency)]
        [DispId(0x60030016)]
        decimal GetCreditLimitForBilling([In] int lRecordID);
        [DispId(0x60030017)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetRecordAnnotation([In] int lRecordID, [In, Out] ref bool bDisplayOnTransactions);
        [DispId(0x60030018)]
        bool IsBillingOptionStudent([In] int lRecordID);
        [DispId(0x60030019)]
        bool DeterminationTableDefinedForTheYearAndSession([In] int lYearID, [In] int lSessionID);
        [DispId(0x60030020)]
        bool ReversalScheduleDefinedForTheYearAndSession([In] int lYearID, [In] int lSessionID);
        [DispId(0x60030021)]
        int ChargesTableGetTransactionType([In] int lSBChargesID);
        [DispId(0x60030022)]
        int CreditsTableGetTransactionType([In] int lSBCreditsID);
        [DispId(0x60030023)]
        int GetBillingItemStatus([In] int lSBBillingItemsID);
        [DispId(0x60030024)]
        bool HasSBSummaryAccount();
        [DispId(0x60030025)]
        bool IsBillByCreditInvoice([In] int lSBInvoicesID);
        [DispId(0x68030026)]
        bool TermsExistsForPayment([In] int lPaymentID);
        [DispId(0x60030027)]
        void LoadBillingItemHeadersInGridForType([In] int lBillingItemType, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lColumn, [In, Optional] int lRow);
        /// <summary>
        /// Both dates come back through the ref parameters; the method returns nothing. Each
        /// variable must be definitely assigned before the call, and any value passed in can be
        /// overwritten.
        /// </summary>
        [DispId(0x60030028)]
        void GetStartEndDatesForBillingCycle([In] int lSB7BillingCyclesID, [In, Out] ref DateTime dtStartDate, [In, Out] ref DateTime dtEndDate);
        /// <summary>
        /// dtCompareDate is optional without an explicit default. When it is omitted, C# supplies
        /// default(DateTime), so the callee cannot tell omission apart from that value.
        /// </summary>
        [DispId(0x60030029)]
        void GetStartEndDatesForFuzzyBillingCycle([In] EBBDateTypes lDateType, [In, Out] ref DateTime dtStartDate, [In, Out] ref DateTime dtEndDate, [In, Optional] DateTime dtCompareDate);
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(0x68030030)]
        object GetUnusedBillingCycles();
        [DispId(0x60030031)]
        void LoadRestrictionsComboForDateRange([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oComboBox, [In] bool bIncludeDatesInDescription, [In] bool bIncludeNoRestrictionOption, [In] bool bIncludeDistSpecificOption, [In, Optional] DateTime dtStartDate, [In, Optional] DateTime dtEndDate);
        [DispId(0x60030032)]
        void ProcessRecordBalances();
        /// <summary>
        /// Returns one balance and writes a second Currency figure into BalanceWithScheduled. C#
        /// still requires an out variable for it even though it is marked Optional.
        /// </summary>
        [DispId(0x60030033)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetEA7RecordsCachedBalance([In] int lEA7RecordsID, [Optional, Out, MarshalAs(UnmanagedType.Currency)] out decimal BalanceWithScheduled);
        /// <summary>
        /// Struct marshaling returns a VARIANT converted to object. A SAFEARRAY inside arrives as a
        /// managed System.Array, so callers must cast the result before indexing it.
        /// </summary>
        [DispId(0x60030034)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetBillingCyclesArray();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030035)]
        string GetBillingCycleDescription([In] int lSB7BillingCyclesID);
        [DispId(0x60030036)]
        void LoadRestrictionList([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oList);
        [DispId(0x60030037)]
        void LoadBillingCycleList([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oList);
        /// <summary>
        /// A single call yields three values through ref parameters: the item ID, its description
        /// and its Currency amount.
        /// </summary>
        [DispId(0x60030038)]
        void GetBillingItemInfo([In] int lSB7BillingItemsID, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sItemID, [Out, MarshalAs(UnmanagedType.BStr), In] ref string sDescription, [In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal curAmount);
        [DispId(0x60030039)]
        bool BillingCycleInUse([In] int lSB7BillingCycleID);
        [DispId(0x60030040)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetUnusedSessions([In] int lBillingCycleTableEntryID);
        /// <summary>
        /// The bool result and sRestrictionDescription are separate outputs. bNeedDescription and
        /// bIncludeDatesInDesc are inputs that the callee receives alongside the description
        /// variable.
        /// </summary>
        [DispId(0x60030041)]
        bool DistributionIsRestricted([In] int lDistributionsID, [In] bbMetaObjects lMetaObjectType, [In] bool bNeedDescription, [In] bool bIncludeDatesInDesc, [Out, MarshalAs(UnmanagedType.BStr), In] ref string sRestrictionDescription);
        [DispId(0x60030042)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EFTBankDefaultAcctHolderName([In] int lEARecordID);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030043)]
        string GetBillingCycleAndSessionBasedOnTranDate([In, MarshalAs(UnmanagedType.BStr)] string sTranDate);
        [DispId(0x60030044)]
        int GetBillingCycleIDFromRestriction([In] int lAppRestID);
        /// <summary>
        /// Returns a bool and also sets three ref flags, one each for course, residence and meal
        /// plan fees.
        /// </summary>
        [DispId(0x60030045)]
        bool DeterminationTableGenerateInfoForYearAndSession([In] int lYearID, [In] int lSessionID, [In, Out] ref bool bGenerateCourseFees, [Out, In] ref bool bGenerateResidenceFees, [In, Out] ref bool bGenerateMealPlanFees);
        [DispId(0x60030046)]
        void LoadSBBillCodeBillingCyclesGridCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lCol);
        [DispId(0x60030047)]
        int GetSBBillingCycleIDFromAcademicYearDescription([In, MarshalAs(UnmanagedType.BStr)] string sAcademicYear);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030048)]
        string GetSBAcademicYearDescriptionFromBillingCycleID([In] int lBillingCycleID);
        /// <summary>
        /// Everything this method reports comes through four ref parameters: table entry ID, cycle
        /// description, plan type and setup fee flag.
        /// </summary>
        [DispId(0x60040050)]
        void GetPaymentPlanInfo([In] int lPlanID, [In, Out] ref int lTableEntryID, [Out, MarshalAs(UnmanagedType.BStr), In] ref string sBillingCycleDesc, [In, Out] ref int lPlanType, [In, Out] ref bool bSetupFee);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60040051)]
        object GetBillingCyclesForPlan([In] int lPlan);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60040052)]
        object GetPaymentPlanSchedule([In] int lPlanID);
        [DispId(0x60040053)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetAppRestName([In] int lAppRestID);
        [DispId(0x60040054)]
        bool DeferredPaymentPlanInUse([In] int lDefPymtPlanID);
        [DispId(0x60040055)]
        void DeferredPaymentPlanNextPaymentInfo([In] int lDeferredPaymentPlanID, [In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal curAmount, [In, Out] ref DateTime dtDate);
        [DispId(0x60040056)]
        bool HistoricExists([In] int lSBInvoicesID, [In] int lLineItemID, [In] bool bForMealPlan, [In, Out] ref int lHistoricLIID);
        /// <summary>
        /// Same inputs as LoadBillingItemHeadersInGridForType plus an optional bActiveOnly. Both
        /// lRow and bActiveOnly take the type default (0 and false) when omitted.
        /// </summary>
        [DispId(0x60040057)]
        void LoadBillingItemHeadersInGridForTypeWithBlankRow([In] int lBillingItemType, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lColumn, [Optional, In] int lRow, [Optional, In] bool bActiveOnly);
        [DispId(0x60040058)]
        bool IsValidMaskedAccount([In, MarshalAs(UnmanagedType.BStr)] string sAccount);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60040059)]
        string GetAccountMask();
        [DispId(0x60040060)]
        int GetTaxYearForTransaction([In] int lID, [In] bbMetaObjects eRecordType);
        [DispId(0x60040061)]
        void LoadIncludedTransactionsGrid([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lTaxYearID, [In] bool bAmountBilled);
        [DispId(0x60040062)]
        void LoadIncludedPaymentsGrid([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lTaxYearID);
        [DispId(0x60040063)]
        void LoadScholarshipGrantsGrid([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lTaxYearID);
        /// <summary>
        /// Returns nothing directly; bHasTrans and bHasScholarships are the only results, set
        /// independently by the callee.
        /// </summary>
        [DispId(0x60040064)]
        void HasTransactionsFor1098TTaxYear([In] int lTaxYearID, [In, Out] ref bool bHasTrans, [In, Out] ref bool bHasScholarships);
        [return: MarshalAs(UnmanagedType.Currency)]
        [DispId(0x60040065)]
        decimal ReversalAmountsFor1098Ts([In] int lTaxYearID, [In] int lRecordID);
        /// <summary>
        /// Takes the same parameters as LoadBillingItem plus bLongText, which defaults to false. A
        /// call that omits bLongText passes the same first five arguments as LoadBillingItem.
        /// </summary>
        [DispId(0x60030066)]
        void LoadBillingItemEx([In, MarshalAs(UnmanagedType.IDispatch)] object oControl, [In] int lCol, [In] int lItemType, [In, Optional, DefaultParameterValue(true)] bool bActiveOnly, [In, Optional, DefaultParameterValue(true)] bool bAddBlank, [In, Optional, DefaultParameterValue(false)] bool bLongText);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030067)]
        string GetSBRelationship([In] int lPrimaryID, [In] int lRelatedID);
        [DispId(0x60030068)]
        bool PaymentHasAppliedAdvanceDeposits([In] int lPaymentHeaderID);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030069)]
        object GetAppliedAdvanceDepositsForPayment([In] int lPaymentHeaderID);
        /// <summary>
        /// Only the control, item type and bClear are required. bIncludeDescription defaults to
        /// true and bAllItemTypes to false. bOnlyActive is an optional ref, so its value after the
        /// call is whatever the callee left in it.
        /// </summary>
        [DispId(0x60030070)]
        void LoadBillingItemHeadersCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o, [In] EST_BillingItemTypes lItemType, [In] bool bClear, [In, Optional] EST_DateDescription lFilterDateDescription, [Optional, In, DefaultParameterValue(true)] bool bIncludeDescription, [Optional, DefaultParameterValue(false), In] bool bAllItemTypes, [Optional, DefaultParameterValue(false), In, Out] ref bool bOnlyActive, [In, Optional] bbSortOrders lSortOrder, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sDate);
        /// <summary>
        /// Returns the header ID and can also fill the item type, item ID and description through
        /// optional ref parameters in the same call.
        /// </summary>
        [DispId(0x60030071)]
        int GetBillingItemHeaderIDfromBillingItemID([In] int lBillingItemID, [In, Out, Optional] ref EST_BillingItemTypes lItemType, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sItemID, [Out, Optional, MarshalAs(UnmanagedType.BStr), In] ref string sDescription, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] string sTransactionDate);
        /// <summary>
        /// dtCutOffDate is optional without an explicit default, so omitting it sends
        /// default(DateTime) as the OLE DATE.
        /// </summary>
        [DispId(0x60030072)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetEA7RecordsBalanceByDate([In] int lEA7RecordsID, [In, Optional] DateTime dtCutOffDate);
        [DispId(0x60030073)]
        bool PaymentUsedIn1098T([In] int lPaymentHeaders7ID);
        /// <summary>
        /// Takes the same record and optional cutoff date as GetEA7RecordsBalanceByDate, with a
        /// required lPayerID between them. Positional callers must therefore shift the cutoff date
        /// to the third argument.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Currency)]
        [DispId(0x60030074)]
        decimal GetEA7RecordsBalanceByDateAndPayer([In] int lEA7RecordsID, [In] int lPayerID, [In, Optional] DateTime dtCutOffDate);
    }
}
