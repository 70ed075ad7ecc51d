/*
 * Declares integer enumerations, each tagged with a fixed GUID for COM interop, that name the
 * choices behind payroll and accounts-payable settings: date modes, tax and deduction options,
 * attendance and benefit rules, view filters and wizard actions. None of them holds logic, and
 * none is marked as a flag set, so each value is a single choice rather than a bit combination.
 * Most enums number their members from 1, two start at 2 and one starts at 0. Enums that share
 * member names often give them different numbers, so a value from one enum must not be cast to
 * another.
 */
namespace NORLETEC
{
    /// <summary>
    /// The GuidAttribute fixes this type's identity for COM interop, so each enum here carries its
    /// own distinct GUID. A new enum needs a new GUID, because reusing one would give two types the
    /// same COM identity.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D25BCCD1-A328-4272-8286-B248A1E26509")]
    public enum EST_PY7APInvoicesPeriodEndDate
    {
        /// <summary>
        /// Values run 1 to 17 without gaps but are not in time order: ThisMonth is 17, after Today
        /// at 16. Comparing these numbers with &lt; or &gt; therefore says nothing about which
        /// period is earlier.
        /// </summary>
        staticentry_PY7APInvoicesPeriodEndDate_SpecificDate = 1,
        staticentry_PY7APInvoicesPeriodEndDate_NextMonth = 2,
        staticentry_PY7APInvoicesPeriodEndDate_LastMonth = 3,
        staticentry_PY7APInvoicesPeriodEndDate_ThisQuarter = 4,
        staticentry_PY7APInvoicesPeriodEndDate_LastQuarter = 5,
        staticentry_PY7APInvoicesPeriodEndDate_NextQuarter = 6,
        staticentry_PY7APInvoicesPeriodEndDate_ThisFiscalYear = 7,
        staticentry_PY7APInvoicesPeriodEndDate_LastFiscalYear = 8,
        staticentry_PY7APInvoicesPeriodEndDate_NextFiscalYear = 9,
        staticentry_PY7APInvoicesPeriodEndDate_Yesterday = 10,
        staticentry_PY7APInvoicesPeriodEndDate_ThisWeek = 11,
        staticentry_PY7APInvoicesPeriodEndDate_LastWeek = 12,
        staticentry_PY7APInvoicesPeriodEndDate_NextWeek = 13,
        staticentry_PY7APInvoicesPeriodEndDate_MonthToDate = 14,
        staticentry_PY7APInvoicesPeriodEndDate_YearToDate = 15,
        staticentry_PY7APInvoicesPeriodEndDate_Today = 16,
        staticentry_PY7APInvoicesPeriodEndDate_ThisMonth = 17,
    }
    
    /// <summary>
    /// Shares the names SpecificDate, Yesterday and Today with the period-end and transaction-date
    /// enums but not their numbers. Today is 3 here, 16 in EST_PY7APInvoicesPeriodEndDate and 3 in
    /// EST_PY7APInvoicesTransDate, so any mapping between these enums has to go by name.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2AD9A276-3948-40D3-825D-7B90F5CA996C")]
    public enum EST_PY7APInvoicesPostDate
    {
        staticentry_PY7APInvoicesPostDate_SpecificDate = 1,
        staticentry_PY7APInvoicesPostDate_Yesterday = 2,
        staticentry_PY7APInvoicesPostDate_Today = 3,
        staticentry_PY7APInvoicesPostDate_Tomorrow = 4,
        /// <summary>
        /// The first four members match EST_PY7APInvoicesTransDate value for value (1 to 4).
        /// TransDate and PeriodEndDate are the only choices here that go past that range.
        /// </summary>
        staticentry_PY7APInvoicesPostDate_TransDate = 5,
        staticentry_PY7APInvoicesPostDate_PeriodEndDate = 6,
    }
    
    /// <summary>
    /// Only 1 and 2 are named. A zero-initialized field, such as
    /// default(EST_PY7APInvoicesPostStatus), is neither DoNotPost nor NotYetPosted, and its
    /// ToString() returns "0" rather than a member name.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D10BA989-7A6E-4059-AE91-F65956ADBBA1")]
    public enum EST_PY7APInvoicesPostStatus
    {
        staticentry_PY7APInvoicesPostStatus_DoNotPost = 1,
        staticentry_PY7APInvoicesPostStatus_NotYetPosted = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("1695C8EE-2F08-483A-BA60-6038BB4A8DCB")]
    public enum EST_PY7APInvoicesTransDate
    {
        /// <summary>
        /// Member names use the prefix "Trans_" while the type name ends in "TransDate". Code
        /// referring to these members must use the spelling exactly as declared.
        /// </summary>
        staticentry_PY7APInvoicesTrans_SpecificDate = 1,
        staticentry_PY7APInvoicesTrans_Yesterday = 2,
        staticentry_PY7APInvoicesTrans_Today = 3,
        staticentry_PY7APInvoicesTrans_Tomorrow = 4,
    }
    
    /// <summary>
    /// This is a two-way choice numbered 1 and 2, with no member for 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B9D3435E-A828-4B82-B528-40B217B09CFC")]
    public enum EST_PY7AccrualCycle
    {
        staticentry_PY7AccrualCycle_Annual = 1,
        staticentry_PY7AccrualCycle_Month = 2,
    }
    
    /// <summary>
    /// TrackAddedDate is 1, so it is the lowest named value, but it is still not the default: an
    /// uninitialized field of this type holds 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E00C988B-8DC2-4A02-AD95-74C731537B31")]
    public enum EST_PY7ActionDateMode
    {
        staticentry_PY7ActionDateMode_TrackAddedDate = 1,
        staticentry_PY7ActionDateMode_SpecificDate = 2,
    }
    
    /// <summary>
    /// Holds fourteen contiguous values, 1 to 14, with SpecificRange last. Names overlap with
    /// EST_PY7APInvoicesPeriodEndDate but the numbers differ: ThisQuarter is 4 in both, while
    /// LastMonth is 8 here and 3 there.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6D82DF9B-20FC-4F3E-9540-9989481DF223")]
    public enum EST_PY7ActivityCalendarType
    {
        staticentry_PY7ActivityCalendar_Alldates = 1,
        staticentry_PY7ActivityCalendar_ThisCalendarYear = 2,
        staticentry_PY7ActivityCalendar_LastCalendarYear = 3,
        staticentry_PY7ActivityCalendar_ThisQuarter = 4,
        staticentry_PY7ActivityCalendar_LastQuarter = 5,
        staticentry_PY7ActivityCalendar_Quartertodate = 6,
        staticentry_PY7ActivityCalendar_ThisMonth = 7,
        staticentry_PY7ActivityCalendar_LastMonth = 8,
        staticentry_PY7ActivityCalendar_MonthtoDate = 9,
        staticentry_PY7ActivityCalendar_ThisWeek = 10,
        staticentry_PY7ActivityCalendar_LastWeek = 11,
        staticentry_PY7ActivityCalendar_Today = 12,
        staticentry_PY7ActivityCalendar_Yesterday = 13,
        staticentry_PY7ActivityCalendar_SpecificRange = 14,
    }
    
    /// <summary>
    /// Paytype, Benefit and Deductions take 1 to 3, the same numbers as PayType, Benefit and
    /// Deduction in EST_PY7EmpCompDedns. Value 4, however, is Taxes here and All there.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("387FEDA4-640F-418B-AA86-34CD012DA3F4")]
    public enum EST_PY7AllocationType
    {
        staticentry_PY7AllocationType_Paytype = 1,
        staticentry_PY7AllocationType_Benefit = 2,
        staticentry_PY7AllocationType_Deductions = 3,
        staticentry_PY7AllocationType_Taxes = 4,
    }
    
    /// <summary>
    /// This is a two-way choice numbered 1 and 2. Both member names are cut off mid-phrase and must
    /// be referenced exactly as spelled.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FEBBC6A4-557B-4697-9DAE-DC69AB673B83")]
    public enum EST_PY7AttTimeSheetOptions
    {
        staticentry_PY7AttTimeSheetOptions_Donotpaythisattendancecode = 1,
        staticentry_PY7AttTimeSheetOptions_Paythisattendancecodeusing = 2,
    }
    
    /// <summary>
    /// Its members share the prefix staticentry_PY7AttendFor_ with EST_PY7AttendForNew. This
    /// compiles because enum members are scoped to their own type, but the two enums cannot be
    /// mixed: value 3 is SpecificDateRange here and EndThisPayPeriod there.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("03E270C0-07FD-46ED-A537-66F74B58690E")]
    public enum EST_PY7AttendFor
    {
        staticentry_PY7AttendFor_ThisYearTodate = 1,
        staticentry_PY7AttendFor_ThisPayPeriod = 2,
        staticentry_PY7AttendFor_SpecificDateRange = 3,
        staticentry_PY7AttendFor_AttendanceYearToDate = 4,
    }
    
    /// <summary>
    /// Holds five values from 1 to 5. SpecificDate is 5 here, while the nearest member in
    /// EST_PY7AttendFor, SpecificDateRange, is 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("153200D7-CB91-4478-93B0-69C613911F8E")]
    public enum EST_PY7AttendForNew
    {
        staticentry_PY7AttendFor_PaymentDate = 1,
        staticentry_PY7AttendFor_Today = 2,
        staticentry_PY7AttendFor_EndThisPayPeriod = 3,
        staticentry_PY7AttendFor_EndThisAttendYear = 4,
        staticentry_PY7AttendFor_SpecificDate = 5,
    }
    
    /// <summary>
    /// Values 1 to 6 are contiguous. StartofCycle comes last at 6, even though it is not a time
    /// unit like the members before it.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E67614F4-DBDF-4713-9AA6-3AC5A16E3CCE")]
    public enum EST_PY7AttendanceEarned
    {
        staticentry_PY7AttendanceEarned_Daily = 1,
        staticentry_PY7AttendanceEarned_Weekly = 2,
        staticentry_PY7AttendanceEarned_Monthly = 3,
        staticentry_PY7AttendanceEarned_ByPayPeriod = 4,
        staticentry_PY7AttendanceEarned_ByHoursWorked = 5,
        staticentry_PY7AttendanceEarned_StartofCycle = 6,
    }
    
    /// <summary>
    /// Holds four contiguous values from 1 to 4. Like most enums here, it leaves 0 unnamed.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("BA8E7B93-0C5D-4909-A30F-CEA51B271466")]
    public enum EST_PY7AttendancePlanYearType
    {
        staticentry_PY7AttendancePlanYearType_Calendaryear = 1,
        staticentry_PY7AttendancePlanYearType_FiscalYear = 2,
        staticentry_PY7AttendancePlanYearType_Basedoneachemployeesstartdate = 3,
        staticentry_PY7AttendancePlanYearType_Basedonaspecificstartdate = 4,
    }
    
    /// <summary>
    /// All is 3, a named member of its own rather than PayType | NoPayType. Since the enum is not a
    /// flag set, 1 | 2 only happens to equal 3 numerically.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("032AF539-1879-4FAB-A012-1360CDBE2583")]
    public enum EST_PY7BatchAttCodeLinkage
    {
        staticentry_PY7BatchAttCodeLinkage_PayType = 1,
        staticentry_PY7BatchAttCodeLinkage_NoPayType = 2,
        staticentry_PY7BatchAttCodeLinkage_All = 3,
    }
    
    /// <summary>
    /// Starts at 2, so both 0 and 1 are unnamed. EST_PY7DeductBeginOptions uses the same names one
    /// lower: HoursWorkedIncrementsReach is 2 here and 1 there, so a value cast between the two
    /// lands on a different option.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F2F8F2C6-B8A3-40F0-838A-B63611098751")]
    public enum EST_PY7BenefitBeginOptions
    {
        staticentry_PY7BenefitBeginOptions_HoursWorkedIncrementsReach = 2,
        staticentry_PY7BenefitBeginOptions_HoursWorkedperPeriodReaches = 3,
        staticentry_PY7BenefitBeginOptions_TotalHoursWorkedReach = 4,
    }
    
    /// <summary>
    /// Holds three contiguous values from 1 to 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("187EBD23-F8B5-47A8-BBE1-8FA5C616173B")]
    public enum EST_PY7BenefitCategory
    {
        staticentry_PY7BenefitCategory_EmployerContribution = 1,
        staticentry_PY7BenefitCategory_Cash = 2,
        staticentry_PY7BenefitCategory_NonCashCompensation = 3,
    }
    
    /// <summary>
    /// Also starts at 2, so 0 and 1 are unnamed. Amount is 2 here but 1 in
    /// EST_PY7DeductStopOptions, and percent-of-gross is 3 in both.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4DECA14E-7D49-4061-AE92-31A4D34DC11F")]
    public enum EST_PY7BenefitStopOptions
    {
        staticentry_PY7BenefitStopOptions_Amount = 2,
        staticentry_PY7BenefitStopOptions_PercentofProjectedAnnualGross = 3,
        staticentry_PY7BenefitStopOptions_PercentofPayPeriod = 4,
    }
    
    /// <summary>
    /// Holds four contiguous values from 1 to 4. The first three name new items in the same order
    /// as the three categories in EST_PY7BenefitCategory.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FD2E1316-D7E6-493D-913C-00B315F6EBDD")]
    public enum EST_PY7BenefitsType
    {
        staticentry_PY7BenefitsType_NewContributionItem = 1,
        staticentry_PY7BenefitsType_NewCashBenefit = 2,
        staticentry_PY7BenefitsType_NewNonCashBenefit = 3,
        staticentry_PY7BenefitsType_NewBenefitItem = 4,
    }
    
    /// <summary>
    /// Holds three values from 1 to 3. Casting any other integer to this enum does not throw;
    /// Enum.IsDefined is the check that rejects such a value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D3121FFE-B647-4370-9967-F1F683BE32D6")]
    public enum EST_PY7CalcType
    {
        staticentry_PY7CalcType_Regular = 1,
        staticentry_PY7CalcType_Timesheet = 2,
        staticentry_PY7CalcType_Historical = 3,
    }
    
    /// <summary>
    /// Matches EST_PY7DeductionTaxOption from FederalTax through LocalTax (1 to 8). After that the
    /// numbers part ways: EST_PY7DeductionTaxOption inserts Deductions at 9, so EIC is 9 here and
    /// 10 there, and UHIC is 12 here and 15 there.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6782811A-8FC8-42C6-9486-447EA7A15DF9")]
    public enum EST_PY7CalcYTDTaxOptions
    {
        staticentry_PY7CalcYTDTaxOptions_FederalTax = 1,
        staticentry_PY7CalcYTDTaxOptions_FUTA = 2,
        staticentry_PY7CalcYTDTaxOptions_SocSec = 3,
        staticentry_PY7CalcYTDTaxOptions_Medicare = 4,
        staticentry_PY7CalcYTDTaxOptions_StateTax = 5,
        staticentry_PY7CalcYTDTaxOptions_SUTA = 6,
        staticentry_PY7CalcYTDTaxOptions_SDI = 7,
        staticentry_PY7CalcYTDTaxOptions_LocalTax = 8,
        staticentry_PY7CalcYTDTaxOptions_EIC = 9,
        staticentry_PY7CalcYTDTaxOptions_WorkComp = 10,
        staticentry_PY7CalcYTDTaxOptions_InsuranceTax = 11,
        staticentry_PY7CalcYTDTaxOptions_UHIC = 12,
    }
    
    /// <summary>
    /// This is a two-way choice numbered 1 and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6C900057-4E0D-405F-9560-CE185CBD957F")]
    public enum EST_PY7CalculationDistributionTypes
    {
        staticentry_PY7CalcDistType_GrossPayDistribution = 1,
        staticentry_PY7CalcDistType_OtherCalcDistributions = 2,
    }
    
    /// <summary>
    /// NA is 3, a named value rather than 0, so an unset field (0) is not treated as NA.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("185EF361-F481-48E9-BF3B-042096DB2227")]
    public enum EST_PY7CheckListAddItem
    {
        staticentry_PY7CheckListAddItem_PrevItemIsAddToTheEmpRecord = 1,
        staticentry_PY7CheckListAddItem_PrevItemIsMarkedAsComplete = 2,
        staticentry_PY7CheckListAddItem_NA = 3,
    }
    
    /// <summary>
    /// This is a two-way choice numbered 1 and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("49E12848-187F-4B97-96CB-B9D99E0D84CB")]
    public enum EST_PY7CheckStubInfoPrintOpt
    {
        staticentry_PY7CheckStubInfoPrintOpt_PayStubID = 1,
        staticentry_PY7CheckStubInfoPrintOpt_PayCategory = 2,
    }
    
    /// <summary>
    /// Specific is 3, after the two named end-date sources at 1 and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("3B156FCA-510D-4F6C-A1B1-832BF77BEE44")]
    public enum EST_PY7CheckStubPEndDateOptions
    {
        staticentry_PY7CheckStubPEndDateOptions_EmpEndDate = 1,
        staticentry_PY7CheckStubPEndDateOptions_CalEndDate = 2,
        staticentry_PY7CheckStubPEndDateOptions_Specific = 3,
    }
    
    /// <summary>
    /// AllDates is 1. The two between-options at 2 and 3 are opposites of each other.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A594A3ED-2FF8-4CC2-BDD7-6FAD58C805BA")]
    public enum EST_PY7CompLimitScheduleOptions
    {
        staticentry_PY7CompLimitScheduleOptions_AllDates = 1,
        staticentry_PY7CompLimitScheduleOptions_DoNotProcessBetween = 2,
        staticentry_PY7CompLimitScheduleOptions_OnlyProcessBetween = 3,
    }
    
    /// <summary>
    /// Holds four values from 1 to 4. OnSpecificDate (3) and NotOnSpecificDate (4) form an opposite
    /// pair.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E23240FA-FEC1-4FD0-B391-91C6EBC576B7")]
    public enum EST_PY7CompScheduleOptions
    {
        staticentry_PY7CompScheduleOptions_AnyCalc = 1,
        staticentry_PY7CompScheduleOptions_DefaultSchedule = 2,
        staticentry_PY7CompScheduleOptions_OnSpecificDate = 3,
        staticentry_PY7CompScheduleOptions_NotOnSpecificDate = 4,
    }
    
    /// <summary>
    /// This is a two-way choice numbered 1 and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("1C03028B-6AC6-48C3-9A78-9B6F7358F539")]
    public enum EST_PY7CompValidityOptions
    {
        staticentry_PY7CompValidityOptions_EffectiveAllDates = 1,
        staticentry_PY7CompValidityOptions_EffectiveFrom = 2,
    }
    
    /// <summary>
    /// This is the only enum here that names 0, so default(EST_PY7CycleMonths) is
    /// staticentry_PY7CycleMonths_00. There are thirteen members, and each one's value equals the
    /// two-digit number in its name: _07 is 7.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F4F6984A-999D-4A8A-A783-C4333D74EBA1")]
    public enum EST_PY7CycleMonths
    {
        /// <summary>
        /// Zero is a named member here, unlike in the other enums.
        /// </summary>
        staticentry_PY7CycleMonths_00 = 0,
        staticentry_PY7CycleMonths_01 = 1,
        staticentry_PY7CycleMonths_02 = 2,
        staticentry_PY7CycleMonths_03 = 3,
        staticentry_PY7CycleMonths_04 = 4,
        staticentry_PY7CycleMonths_05 = 5,
        staticentry_PY7CycleMonths_06 = 6,
        staticentry_PY7CycleMonths_07 = 7,
        staticentry_PY7CycleMonths_08 = 8,
        staticentry_PY7CycleMonths_09 = 9,
        staticentry_PY7CycleMonths_10 = 10,
        staticentry_PY7CycleMonths_11 = 11,
        staticentry_PY7CycleMonths_12 = 12,
    }
    
    /// <summary>
    /// Blank is 1, not 0, so an uninitialized field does not read as Blank.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("503161F7-330E-41F0-AD75-869E8332BF69")]
    public enum EST_PY7DateRequestedType
    {
        staticentry_PY7DateRequestedType_Blank = 1,
        staticentry_PY7DateRequestedType_SpecificDate = 2,
        staticentry_PY7DateRequestedType_ItemAddedDate = 3,
        staticentry_PY7DateRequestedType_CalDtBsdOnCompDateOfPrevItem = 4,
        staticentry_PY7DateRequestedType_CalDtBsdOnDtAddToTheEmpRec = 5,
    }
    
    /// <summary>
    /// Holds four values from 1 to 4. Compared with EST_PY7BenefitBeginOptions, it adds
    /// YTDAnnualGrossReach at 4 and numbers the shared names one lower.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("DC229266-2C31-4E44-AC5C-06F108619054")]
    public enum EST_PY7DeductBeginOptions
    {
        staticentry_PY7DeductBeginOptions_HoursWorkedIncrementsReach = 1,
        staticentry_PY7DeductBeginOptions_HoursWorkedperPeriodReaches = 2,
        staticentry_PY7DeductBeginOptions_TotalHoursWorkedReach = 3,
        staticentry_PY7DeductBeginOptions_YTDAnnualGrossReach = 4,
    }
    
    /// <summary>
    /// Holds the same kinds of limit as EST_PY7DonotDeductWhen, but in a different order. Percent
    /// of projected net is 2 here and 4 there, gross is 3 here and 2 there, and disposable income
    /// is 4 here and 3 there.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("944E2064-F5C7-4CDA-8825-9A622E88598A")]
    public enum EST_PY7DeductStopOptions
    {
        staticentry_PY7DeductStopOptions_Amount = 1,
        staticentry_PY7DeductStopOptions_PerofProjAnnualNet = 2,
        staticentry_PY7DeductStopOptions_PerofProjAnnualGross = 3,
        staticentry_PY7DeductStopOptions_PerofProjAnnualDispInc = 4,
    }
    
    /// <summary>
    /// Uses the same four conditions, with the same numbers 1 to 4, as EST_PY7DeductBeginOptions.
    /// The member names differ in spelling only.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0BDB9BFC-E312-4416-9AB5-CB47CF22443A")]
    public enum EST_PY7DeductWhen
    {
        staticentry_PY7DeductWhen_HrsWorkedIncrementsReachs = 1,
        staticentry_PY7DeductWhen_HrsWorkedPerPeriodReaches = 2,
        staticentry_PY7DeductWhen_TotalHoursWorkedReachs = 3,
        staticentry_PY7DeductWhen_YTDAnnualGrossReaches = 4,
    }
    
    /// <summary>
    /// Holds five values from 1 to 5. Percentage is 4 here but 1 in
    /// EST_PY7DeductionNoFSPPercentageOfGross, and VarPercentage is 5 here but 2 there.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("3662208B-49E2-49B9-A640-11362DAAFA96")]
    public enum EST_PY7DeductionAmountType
    {
        staticentry_PY7DeductionAmountType_TotalAmt = 1,
        staticentry_PY7DeductionAmountType_AmtperPeriod = 2,
        staticentry_PY7DeductionAmountType_VarAmt = 3,
        staticentry_PY7DeductionAmountType_Percentage = 4,
        staticentry_PY7DeductionAmountType_VarPercentage = 5,
    }
    
    /// <summary>
    /// Pretax is 1 and PostTax is 2, the same order as EST_PY7DeductionsType.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("8D8A50E1-2112-4271-AB6C-D79A9286813A")]
    public enum EST_PY7DeductionCategory
    {
        staticentry_PY7DeductionCategory_Pretax = 1,
        staticentry_PY7DeductionCategory_PostTax = 2,
    }
    
    /// <summary>
    /// Its three values line up with the first three of EST_PY7DeductionAmountType: total 1, per
    /// period 2, variable 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("DF5513CF-D746-4EA1-9B56-F9FDEA27E2A2")]
    public enum EST_PY7DeductionFSPAmount
    {
        staticentry_PY7DeductionFSPAmount_TotalAmount = 1,
        staticentry_PY7DeductionFSPAmount_PerPeriod = 2,
        staticentry_PY7DeductionFSPAmount_VariableAmount = 3,
    }
    
    /// <summary>
    /// Has a single member, Amount = 1. A field of this type still defaults to 0, which is not that
    /// member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FDC8F859-3534-4434-B890-7FE7DA57FF42")]
    public enum EST_PY7DeductionFSPRate
    {
        staticentry_PY7DeductionFSPRate_Amount = 1,
    }
    
    /// <summary>
    /// The Donotreduce = 1 and Reduce = 2 pair is repeated across the FUTA, federal, Medicare, SDI,
    /// SUTA, social security and state enums.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("56629B7E-FF62-45B1-AF66-155A45930D90")]
    public enum EST_PY7DeductionFUTA
    {
        staticentry_PY7DeductionFUTA_Donotreduce = 1,
        staticentry_PY7DeductionFUTA_Reduce = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("7A44C68C-157E-4D1E-BA56-035B3C408115")]
    public enum EST_PY7DeductionFederalTax
    {
        staticentry_PY7DeductionFederalTax_Donotreduce = 1,
        staticentry_PY7DeductionFederalTax_Reduce = 2,
    }
    
    /// <summary>
    /// Unlike the other per-tax deduction enums, this one adds ReduceSpecific = 3. Code that treats
    /// these enums as two-state has to allow for 3 here.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("BBEA8F6F-8A8D-4F7A-8063-6CA99114245A")]
    public enum EST_PY7DeductionLocalTax
    {
        staticentry_PY7DeductionLocalTax_Donotreduce = 1,
        staticentry_PY7DeductionLocalTax_Reduce = 2,
        staticentry_PY7DeductionLocalTax_ReduceSpecific = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("221F908B-B487-43CC-8F17-DE056FC414FF")]
    public enum EST_PY7DeductionMedicare
    {
        staticentry_PY7DeductionMedicare_Donotreduce = 1,
        staticentry_PY7DeductionMedicare_Reduce = 2,
    }
    
    /// <summary>
    /// This is a two-way choice numbered 1 and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0509CADD-DD05-48BD-BD27-2635CA20DD6F")]
    public enum EST_PY7DeductionNoFSPPercentageOfGross
    {
        staticentry_PY7DeductionNoFSPPercentageOfGross_Percentage = 1,
        staticentry_PY7DeductionNoFSPPercentageOfGross_VarPercentage = 2,
    }
    
    /// <summary>
    /// Amount is 1 and the three percentage bases follow at 2 to 4. The gross, net and
    /// disposable-income order differs from EST_PY7DonotDeductWhen.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6BC4CB46-6022-4BC7-83B5-0C9B97A3E07A")]
    public enum EST_PY7DeductionRates
    {
        staticentry_PY7DeductionRates_Amount = 1,
        staticentry_PY7DeductionRates_PerOfGross = 2,
        staticentry_PY7DeductionRates_PerOfNet = 3,
        staticentry_PY7DeductionRates_PerOfDisposableIncome = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("C89A02C2-69B0-46E7-8289-A1344350A0A7")]
    public enum EST_PY7DeductionSDI
    {
        staticentry_PY7DeductionSDI_Donotreduce = 1,
        staticentry_PY7DeductionSDI_Reduce = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("252798D9-3961-47F6-913F-C495245EE1B1")]
    public enum EST_PY7DeductionSUTA
    {
        staticentry_PY7DeductionSUTA_Donotreduce = 1,
        staticentry_PY7DeductionSUTA_Reduce = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("683A5B6F-5DF0-4944-A7F0-9B2691B7F137")]
    public enum EST_PY7DeductionSocSecurity
    {
        staticentry_PY7DeductionSocSecurity_Donotreduce = 1,
        staticentry_PY7DeductionSocSecurity_Reduce = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("545EFEA0-1999-4B79-A729-76B68E6C1CA7")]
    public enum EST_PY7DeductionStateTax
    {
        staticentry_PY7DeductionStateTax_Donotreduce = 1,
        staticentry_PY7DeductionStateTax_Reduce = 2,
    }
    
    /// <summary>
    /// Holds seventeen contiguous values, 1 to 17. Deductions sits at 9, between LocalTax and EIC,
    /// which shifts every later member one or more places above its counterpart in
    /// EST_PY7CalcYTDTaxOptions.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("290384E9-0B0F-4B17-B296-F55804E4B463")]
    public enum EST_PY7DeductionTaxOption
    {
        staticentry_PY7DeductionTaxOption_FederalTax = 1,
        staticentry_PY7DeductionTaxOption_FUTA = 2,
        staticentry_PY7DeductionTaxOption_SocSecurity = 3,
        staticentry_PY7DeductionTaxOption_Medicare = 4,
        staticentry_PY7DeductionTaxOption_StateTax = 5,
        staticentry_PY7DeductionTaxOption_SUTA = 6,
        staticentry_PY7DeductionTaxOption_SDI = 7,
        staticentry_PY7DeductionTaxOption_LocalTax = 8,
        staticentry_PY7DeductionTaxOption_Deductions = 9,
        staticentry_PY7DeductionTaxOption_EIC = 10,
        staticentry_PY7DeductionTaxOption_WorkComp = 11,
        staticentry_PY7DeductionTaxOption_InsuranceTax = 12,
        staticentry_PY7DeductionTaxOption_MDforDE = 13,
        staticentry_PY7DeductionTaxOption_MSC = 14,
        staticentry_PY7DeductionTaxOption_UHIC = 15,
        staticentry_PY7DeductionTaxOption_OFLT = 16,
        staticentry_PY7DeductionTaxOption_FLI = 17,
    }
    
    /// <summary>
    /// NewPreTaxDeduction is 1 and NewAfterTaxDeduction is 2, matching EST_PY7DeductionCategory.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A4845272-867F-4CE7-A609-2FB25FD47F4D")]
    public enum EST_PY7DeductionsType
    {
        staticentry_PY7DeductionsType_NewPreTaxDeduction = 1,
        staticentry_PY7DeductionsType_NewAfterTaxDeduction = 2,
    }
    
    /// <summary>
    /// Debit is 1 and Credit is 2. These are labels, not signs: casting to int gives 1 or 2, never
    /// -1.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("CC8F6D74-F0F2-4AB8-AF35-0F71D51ABB6F")]
    public enum EST_PY7DistributionTransaction
    {
        staticentry_PY7DistributionTransaction_Debit = 1,
        staticentry_PY7DistributionTransaction_Credit = 2,
    }
    
    /// <summary>
    /// Holds four values from 1 to 4, in a different order from EST_PY7DeductStopOptions.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("1DE00492-690C-4AF3-893A-351565935C75")]
    public enum EST_PY7DonotDeductWhen
    {
        staticentry_PY7DonotDeductWhen_Amount = 1,
        staticentry_PY7DonotDeductWhen_PerOfProjAnnGross = 2,
        staticentry_PY7DonotDeductWhen_PerOfProjAnnDisposableIncome = 3,
        staticentry_PY7DonotDeductWhen_PerOfProjAnnNet = 4,
    }
    
    /// <summary>
    /// Holds three values from 1 to 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4B1D5734-101F-4900-9A71-0BDA933BA930")]
    public enum EST_PY7EICStatus
    {
        staticentry_PY7EICStatus_Single = 1,
        staticentry_PY7EICStatus_MarriedBoth = 2,
        staticentry_PY7EICStatus_Married = 3,
    }
    
    /// <summary>
    /// The All = 1 and Selected = 2 pattern is repeated across the benefit, deduction, pay type and
    /// taxes show filters.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A1DF2E18-58C7-4EBA-AFA3-34E50656065F")]
    public enum EST_PY7EmpActivityBenefitTypeShowFilter
    {
        staticentry_PY7EmpActivityBenefitTypeShowFilter_AllBenefits = 1,
        staticentry_PY7EmpActivityBenefitTypeShowFilter_SelectedBenefits = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("2A102625-7F3B-46D5-9AFA-41ED25760874")]
    public enum EST_PY7EmpActivityDeductionShowFilter
    {
        staticentry_PY7EmpActivityDeductionShowFilter_AllDeductions = 1,
        staticentry_PY7EmpActivityDeductionShowFilter_SelectedDeductions = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("ACF77BA4-8102-4C8E-B075-C83C5B76BC60")]
    public enum EST_PY7EmpActivityPayTypeShowFilter
    {
        staticentry_PY7EmpActivityPayTypeShowFilter_AllPayTypes = 1,
        staticentry_PY7EmpActivityPayTypeShowFilter_SelectedPayTypes = 2,
    }
    
    /// <summary>
    /// Paid is 1 and UnPaid is 2. Neither maps onto a bool, and 0 is unnamed.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0D7287A1-0C5D-42B0-BF72-B9944178FEEA")]
    public enum EST_PY7EmpActivityStatus
    {
        staticentry_PY7EmpActivityStatus_Paid = 1,
        staticentry_PY7EmpActivityStatus_UnPaid = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A2B265DC-2151-4AC5-86A6-0353004E3EDB")]
    public enum EST_PY7EmpActivityTaxesTypeShowFilter
    {
        staticentry_PY7EmpActivityTaxesTypeShowFilter_AllTaxes = 1,
        staticentry_PY7EmpActivityTaxesTypeShowFilter_SelectedTaxes = 2,
    }
    
    /// <summary>
    /// Follows the same All = 1 and Selected = 2 pattern as the activity show filters.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E0992C44-A4B7-4EBA-B93E-7CCFCF5370AE")]
    public enum EST_PY7EmpAttendanceShowFilter
    {
        staticentry_PY7EmpAttendanceShowFilter_AllAttendanceRec = 1,
        staticentry_PY7EmpAttendanceShowFilter_SelectedAttendanceRec = 2,
    }
    
    /// <summary>
    /// Holds four values from 1 to 4. SpecificDate is 2 here, as it is in
    /// EST_PY7EmpAttendanceSummaryCredited.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("063597E4-270B-4D47-8399-FEE08E7F8CDD")]
    public enum EST_PY7EmpAttendanceSummaryAccrued
    {
        staticentry_PY7EmpAttendanceSummaryAccrued_Today = 1,
        staticentry_PY7EmpAttendanceSummaryAccrued_SpecificDate = 2,
        staticentry_PY7EmpAttendanceSummaryAccrued_EndofThisAttYear = 3,
        staticentry_PY7EmpAttendanceSummaryAccrued_EndofLastAttYear = 4,
    }
    
    /// <summary>
    /// Holds seven values from 1 to 7. AsDefinedAbove comes last at 7.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D6D09D89-C28F-4C01-BC67-1DC9F51FDACA")]
    public enum EST_PY7EmpAttendanceSummaryCredited
    {
        staticentry_PY7EmpAttendanceSummaryCredited_CurrAttYear = 1,
        staticentry_PY7EmpAttendanceSummaryCredited_SpecificDate = 2,
        staticentry_PY7EmpAttendanceSummaryCredited_CurrMonth = 3,
        staticentry_PY7EmpAttendanceSummaryCredited_LastMonth = 4,
        staticentry_PY7EmpAttendanceSummaryCredited_SpecificMonth = 5,
        staticentry_PY7EmpAttendanceSummaryCredited_LastAttYear = 6,
        staticentry_PY7EmpAttendanceSummaryCredited_AsDefinedAbove = 7,
    }
    
    /// <summary>
    /// This is a two-way choice numbered 1 and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("8347E01F-0490-4649-B98B-6CE56E91A891")]
    public enum EST_PY7EmpAttendanceView
    {
        staticentry_PY7EmpAttendanceView_AttendancePlan = 1,
        staticentry_PY7EmpAttendanceView_AttendanceRecord = 2,
    }
    
    /// <summary>
    /// Values 1 to 3 assign and values 4 to 6 copy, in the same pay, benefit, deduction order. Each
    /// copy value is therefore its assign value plus 3: AssNewBen is 2 and CopyBen is 5.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5E6E0046-AB7D-4548-8894-D5918B61900C")]
    public enum EST_PY7EmpCompDednWizard
    {
        staticentry_PY7EmpCompDednWizard_AssNewPay = 1,
        staticentry_PY7EmpCompDednWizard_AssNewBen = 2,
        staticentry_PY7EmpCompDednWizard_AssNewDed = 3,
        staticentry_PY7EmpCompDednWizard_CopyPay = 4,
        staticentry_PY7EmpCompDednWizard_CopyBen = 5,
        staticentry_PY7EmpCompDednWizard_CopyDed = 6,
    }
    
    /// <summary>
    /// PayType, Benefit and Deduction take 1 to 3 in the same order as the wizard's assign actions.
    /// All is a separate member at 4, not a bit combination of the others.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("05C0FA31-7C7A-4A8E-B123-2CCD2E35E89C")]
    public enum EST_PY7EmpCompDedns
    {
        staticentry_PY7EmpCompDedns_PayType = 1,
        staticentry_PY7EmpCompDedns_Benefit = 2,
        staticentry_PY7EmpCompDedns_Deduction = 3,
        staticentry_PY7EmpCompDedns_All = 4,
    }
    
    /// <summary>
    /// This is a two-way choice numbered 1 and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("99065556-EB94-490A-BF75-E603F9F7CDFF")]
    public enum EST_PY7EmpCompViewType
    {
        staticentry_PY7EmpCompViewType_Amount = 1,
        staticentry_PY7EmpCompViewType_Percent = 2,
    }
    
    /// <summary>
    /// UseSettingsOnPaytype is 1 here, as it is in the federal and MSC employee tax enums.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5F1E8D4D-01E6-47F8-88AE-1E5530939260")]
    public enum EST_PY7EmpFUTATaxOptions
    {
        staticentry_PY7EmpFUTATaxOptions_UseSettingsOnPaytype = 1,
        staticentry_PY7EmpFUTATaxOptions_SubjecttoFUTA = 2,
        staticentry_PY7EmpFUTATaxOptions_NotSubjecttoFUTA = 3,
    }
    
    /// <summary>
    /// Extends the three-option pattern with ReportEarningsOnly at 4.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("8A0C3252-D95B-420F-B2ED-CED9858CC618")]
    public enum EST_PY7EmpFederalTaxOptions
    {
        staticentry_PY7EmpFederalTaxOptions_UseSettingsOnPaytype = 1,
        staticentry_PY7EmpFederalTaxOptions_Withholdtax = 2,
        staticentry_PY7EmpFederalTaxOptions_DonotWithholdtax = 3,
        staticentry_PY7EmpFederalTaxOptions_ReportEarningsOnly = 4,
    }
    
    /// <summary>
    /// Yes is 1 and No is 2. This is not a bool: casting true gives 1, but casting false gives 0,
    /// which is unnamed and does not mean No.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2FD8BE75-65EF-4D29-A987-2F474DB16AB7")]
    public enum EST_PY7EmpInsThisEmp
    {
        staticentry_PY7EmpInsThisEmp_Yes = 1,
        staticentry_PY7EmpInsThisEmp_No = 2,
    }
    
    /// <summary>
    /// Holds three values from 1 to 3, starting with UseSettingsOnPaytype at 1.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B2435537-7885-49A1-934A-5114D126C1BD")]
    public enum EST_PY7EmpMSCLaborTax
    {
        staticentry_PY7EmpMSCLaborTax_UseSettingsOnPaytype = 1,
        staticentry_PY7EmpMSCLaborTax_AllPaytypesSubjectToMSC = 2,
        staticentry_PY7EmpMSCLaborTax_NoPaytypesSubjectToMSC = 3,
    }
}
