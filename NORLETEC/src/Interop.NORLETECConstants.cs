/*
 * Declares the integer codes for employee tax settings, pay and compensation kinds, schedules,
 * time batches, positions, history records and checklist states, each as a separate enum. Each
 * enum carries a Guid attribute, which gives it a fixed identity when exposed through COM interop.
 * Every member has an explicit value, so the numbers, not the declaration order, define each code.
 * The types hold no state and have no methods; they relate only through parallel value patterns,
 * such as several tax enums sharing one layout. All but two start at 1, so a default-initialized
 * field of most of these types holds 0, which has no named member.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// This is the only enum here that starts at 0, so default(EST_PY7EmpResOfMDLaborTax), an unset
    /// field or a zeroed integer reads as the Yes member rather than as an undefined value. Code
    /// that treats 0 as "not set" for the other enums cannot do so for this one.
    /// </summary>
    [Guid("DCD5E6AA-44CB-47E7-AFA7-EE699F5DCEBA")]
    public enum EST_PY7EmpResOfMDLaborTax
    {
        staticentry_PY7EmpResOfMDLaborTax_Yes = 0,
        staticentry_PY7EmpResOfMDLaborTax_No = 1,
    }
    
    /// <summary>
    /// Shares its three values with the SUTA and UHIC labor tax enums: UseSettingsOnPaytype=1,
    /// AllPaytypes...=2, NoPaytypes...=3. The types are distinct, so moving a value between them
    /// needs an explicit cast, which keeps the number; casting AllPaytypesSubjectToSDI (2) gives
    /// AllPaytypesSubjectToSUTA.
    /// </summary>
    [Guid("6E1D9B56-C618-4148-A2DE-704785108CB5")]
    public enum EST_PY7EmpSDILaborTax
    {
        staticentry_PY7EmpSDILaborTax_UseSettingsOnPaytype = 1,
        staticentry_PY7EmpSDILaborTax_AllPaytypesSubjectToSDI = 2,
        staticentry_PY7EmpSDILaborTax_NoPaytypesSubjectToSDI = 3,
    }
    
    /// <summary>
    /// Same 1/2/3 layout as the SDI and UHIC enums. Renumbering one of the three alone would make
    /// casts between them land on a different member.
    /// </summary>
    [Guid("542DF20C-A935-443F-AE86-34036F6A1128")]
    public enum EST_PY7EmpSUTALaborTax
    {
        staticentry_PY7EmpSUTALaborTax_UseSettingsOnPaytype = 1,
        staticentry_PY7EmpSUTALaborTax_AllPaytypesSubjectToSUTA = 2,
        staticentry_PY7EmpSUTALaborTax_NoPaytypesSubjectToSUTA = 3,
    }
    
    /// <summary>
    /// Values run 1 to 3 with no zero member, so a plain count cannot be cast into this type:
    /// (EST_PY7EmpStateBlindExemptions)0 is undefined, and None is 1.
    /// </summary>
    [Guid("5BE7D2C3-1D15-4418-852D-3DE97BFDF609")]
    public enum EST_PY7EmpStateBlindExemptions
    {
        staticentry_PY7EmpStateBlindExemptions_None = 1,
        staticentry_PY7EmpStateBlindExemptions_EmployeeOrSpouse = 2,
        staticentry_PY7EmpStateBlindExemptions_EmployeeAndSpouse = 3,
    }
    
    /// <summary>
    /// Shares its four-value layout with EST_PY7EmpWCLaborTax, from UseSettingsOnPaytype=1 to
    /// ReportEarningsOnly=4. The per-pay-type EST_PY7FederalTax and EST_PY7Taxes put Withhold at 1
    /// instead, so the same number 2 means WithholdTax here but DoNotWithhold there.
    /// </summary>
    [Guid("AEFBB611-F49A-4AFF-A3ED-C0248665357A")]
    public enum EST_PY7EmpStateIncomeTax
    {
        staticentry_PY7EmpStateIncomeTax_UseSettingsOnPaytype = 1,
        staticentry_PY7EmpStateIncomeTax_WithholdTax = 2,
        staticentry_PY7EmpStateIncomeTax_DoNotWithholdTax = 3,
        staticentry_PY7EmpStateIncomeTax_ReportEarningsOnly = 4,
    }
    
    /// <summary>
    /// Status codes 1 to 4. Casting an int to an enum never fails in C#, so Enum.IsDefined is
    /// needed to tell whether an integer from storage or COM is one of these members.
    /// </summary>
    [Guid("A5A6DF20-B795-4789-BF9A-6D3F7C9370BA")]
    public enum EST_PY7EmpStatus
    {
        staticentry_Active = 1,
        staticentry_Inactive = 2,
        staticentry_Terminated = 3,
        staticentry_Sabbatical = 4,
    }
    
    /// <summary>
    /// Consecutive codes 1 to 6 without a Flags attribute, so items cannot be combined into one
    /// value: PrintEmpTaxSSN | PrintFedExemptions gives 3, which reads back as
    /// PrintFedFillingStatus.
    /// </summary>
    [Guid("5EED51A4-E315-4514-88D6-B1F488305494")]
    public enum EST_PY7EmpTaxInfo
    {
        staticentry_PY7EmpTaxInfo_PrintEmpTaxSSN = 1,
        staticentry_PY7EmpTaxInfo_PrintFedExemptions = 2,
        staticentry_PY7EmpTaxInfo_PrintFedFillingStatus = 3,
        staticentry_PY7EmpTaxInfo_PrintTaxState = 4,
        staticentry_PY7EmpTaxInfo_PrintStateExemptions = 5,
        staticentry_PY7EmpTaxInfo_PrintShowMedicareSeparately = 6,
    }
    
    /// <summary>
    /// Five consecutive codes 1 to 5, one per setting area; like the rest of this namespace it has
    /// no Flags attribute, so a value names exactly one area.
    /// </summary>
    [Guid("36C11E31-C03C-4417-A55A-F4E0A0B66F74")]
    public enum EST_PY7EmpTaxSettings
    {
        staticentry_PY7EmpTaxSettings_FederalTax = 1,
        staticentry_PY7EmpTaxSettings_StateIncomeTax = 2,
        staticentry_PY7EmpTaxSettings_StateLaborTax = 3,
        staticentry_PY7EmpTaxSettings_LocalTax = 4,
        staticentry_PY7EmpTaxSettings_W2Information = 5,
    }
    
    /// <summary>
    /// Completes the 1/2/3 labor tax layout shared with the SDI and SUTA enums, with
    /// UseSettingsOnPaytype at 1.
    /// </summary>
    [Guid("197FF37F-85A7-43FE-8445-72EDA27355DD")]
    public enum EST_PY7EmpUHICLaborTax
    {
        staticentry_PY7EmpUHICLaborTax_UseSettingsOnPaytype = 1,
        staticentry_PY7EmpUHICLaborTax_AllPaytypesSubjectToUHIC = 2,
        staticentry_PY7EmpUHICLaborTax_NoPaytypesSubjectToUHIC = 3,
    }
    
    /// <summary>
    /// Matches EST_PY7EmpStateIncomeTax value for value, so a cast between the two keeps
    /// WithholdTax at 2 and ReportEarningsOnly at 4.
    /// </summary>
    [Guid("05DC9096-D419-4A60-A5DC-7087652BD230")]
    public enum EST_PY7EmpWCLaborTax
    {
        staticentry_PY7EmpWCLaborTax_UseSettingsOnPaytype = 1,
        staticentry_PY7EmpWCLaborTax_WithholdTax = 2,
        staticentry_PY7EmpWCLaborTax_DoNotWithholdTax = 3,
        staticentry_PY7EmpWCLaborTax_ReportEarningsOnly = 4,
    }
    
    /// <summary>
    /// Only 1 and 2 are defined; a stored 0 is neither Single nor Married.
    /// </summary>
    [Guid("3BEF5186-E5AD-441B-802A-1587D9309B73")]
    public enum EST_PY7EmpWithHoldingStatus
    {
        staticentry_PY7EmpWithHoldingStatus_Single = 1,
        staticentry_PY7EmpWithHoldingStatus_Married = 2,
    }
    
    /// <summary>
    /// Used=1 and Credited=2 match EST_PY7TimebatchActionType exactly, so a cast between the two
    /// keeps the same member name.
    /// </summary>
    [Guid("007BCD0C-3368-492C-878B-185D675EED10")]
    public enum EST_PY7EmployeeAttendance
    {
        staticentry_PY7EmployeeAttendanceStatus_Used = 1,
        staticentry_PY7EmployeeAttendanceStatus_Credited = 2,
    }
    
    /// <summary>
    /// Every member has an explicit value, so a new event kind needs its own unused number; reusing
    /// 5 would make it indistinguishable from Other.
    /// </summary>
    [Guid("EE52A6B9-D885-4712-82AD-33F070DAF894")]
    public enum EST_PY7EmployeeEventType
    {
        staticentry_PY7EmployeeEventType_Hire = 1,
        staticentry_PY7EmployeeEventType_ContractStart = 2,
        staticentry_PY7EmployeeEventType_ContractEnd = 3,
        staticentry_PY7EmployeeEventType_Separation = 4,
        staticentry_PY7EmployeeEventType_Other = 5,
    }
    
    /// <summary>
    /// Consecutive codes, not flags: PrintEmpAddress | PrintEmpAddBarcode is 3, which reads as
    /// PrintEmpSSN.
    /// </summary>
    [Guid("ACD7331A-E8FA-48D6-B317-5C6ADFF3D038")]
    public enum EST_PY7EmployeeInfo
    {
        staticentry_PY7EmployeeInfo_PrintEmpAddress = 1,
        staticentry_PY7EmployeeInfo_PrintEmpAddBarcode = 2,
        staticentry_PY7EmployeeInfo_PrintEmpSSN = 3,
        staticentry_PY7EmployeeInfo_PrintEmpPrimaryDept = 4,
    }
    
    /// <summary>
    /// Include is 1 and Exclude is 2. This is a separate type from the Resident enum below even
    /// though both use 1 and 2, so the compiler will not mix them without a cast.
    /// </summary>
    [Guid("61541FA3-B01B-4981-82DA-D34D1C2E1303")]
    public enum EST_PY7EmployeeLocalTax_Employer
    {
        staticentry_PY7EmployeeLocalTax_IncludeEmployee = 1,
        staticentry_PY7EmployeeLocalTax_ExcludeEmployee = 2,
    }
    
    [Guid("926A3EDB-29D2-48BD-89D1-E7C96A13E0EB")]
    public enum EST_PY7EmployeeLocalTax_Resident
    {
        staticentry_PY7EmployeeLocalTax_ResidentYes = 1,
        staticentry_PY7EmployeeLocalTax_ResidentNo = 2,
    }
    
    /// <summary>
    /// Carries the same two values as EST_PY7FlexFilters, ShowAll=1 and OnlyShowRecords=2.
    /// </summary>
    [Guid("33D863BB-E31E-4305-B538-1DD479F60C7E")]
    public enum EST_PY7EventFilters
    {
        staticentry_PY7EventFilters_ShowAll = 1,
        staticentry_PY7EventFilters_OnlyShowRecords = 2,
    }
    
    /// <summary>
    /// Subject=1 and NotSubject=2, the same pair as EST_PY7SDI, EST_PY7SUTA and EST_PY7UHIC. This
    /// differs from the employee-level labor tax enums, where 1 is UseSettingsOnPaytype and
    /// "subject" is 2.
    /// </summary>
    [Guid("BA18FD71-43B3-4E48-90A6-3A71DB9BA27F")]
    public enum EST_PY7FUTA
    {
        staticentry_PY7FUTA_SubjectToFUTA = 1,
        staticentry_PY7FUTA_NotSubjectToFUTA = 2,
    }
    
    /// <summary>
    /// The first three values match EST_PY7Taxes by number. SupplimentalRate at 4 has no
    /// counterpart there, so casting it to EST_PY7Taxes gives an undefined value.
    /// </summary>
    [Guid("EDC3575D-F64E-4761-A43E-D2EEEA082B77")]
    public enum EST_PY7FederalTax
    {
        staticentry_PY7FederalTax_Withhold = 1,
        staticentry_PY7FederalTax_DoNotWithhold = 2,
        staticentry_PY7FederalTax_ReportOnly = 3,
        staticentry_PY7FederalTax_SupplimentalRate = 4,
    }
    
    /// <summary>
    /// Values are not contiguous: 1 to 4, then AdvanceEIC at 10, with 5 to 9 unnamed. A loop from 1
    /// up to the member count (5) would reach 5 and miss AdvanceEIC, whereas Enum.GetValues returns
    /// the defined values themselves.
    /// </summary>
    [Guid("18E47C86-25B9-4643-919B-12653737FCD7")]
    public enum EST_PY7FederalTaxTypes
    {
        staticentry_PY7FederalTaxTypes_FederalTax = 1,
        staticentry_PY7FederalTaxTypes_FUTATax = 2,
        staticentry_PY7FederalTaxTypes_SocialSecurity = 3,
        staticentry_PY7FederalTaxTypes_MedicareTax = 4,
        staticentry_PY7FederalTaxTypes_AdvanceEIC = 10,
    }
    
    /// <summary>
    /// Like the hourly, piece and salary amount enums, this one starts at 1. A bare 1 therefore
    /// means FixedTotalAmount here, AmountPerHour in EST_PY7HourlyAmountType, AmountPerUnit in
    /// EST_PY7PieceAmountType and AnnualSalary in EST_PY7SalaryAmountType, and it only has meaning
    /// together with its enum type.
    /// </summary>
    [Guid("58207854-5E1E-49CC-9CAF-53F394BCC897")]
    public enum EST_PY7FixedAmountType
    {
        staticentry_PY7CompTypes_FixedTotalAmount = 1,
        staticentry_PY7CompTypes_FixedAmountPerPeriod = 2,
    }
    
    [Guid("15836460-AAF0-4C41-9DBE-046F5D5B2962")]
    public enum EST_PY7FlexFilters
    {
        staticentry_PY7FlexFilters_ShowAll = 1,
        staticentry_PY7FlexFilters_OnlyShowRecords = 2,
    }
    
    /// <summary>
    /// NoStartOption is an explicit member at 1 rather than 0, and the three measures follow at 2
    /// to 4.
    /// </summary>
    [Guid("ED9AFEC1-77E9-43C0-BA73-7B982206C96F")]
    public enum EST_PY7GrantStartOption
    {
        staticentry_PY7GrantStartOption_NoStartOption = 1,
        staticentry_PY7GrantStartOption_HoursWorkedIncrements = 2,
        staticentry_PY7GrantStartOption_HoursWorkedPerPeriod = 3,
        staticentry_PY7GrantStartOption_TotalWorkedHours = 4,
    }
    
    /// <summary>
    /// Mirrors the start option layout, with NoStopOption at 1 and three stop measures at 2 to 4.
    /// </summary>
    [Guid("8F762771-C8F9-485F-89B5-90C1BD9FC0E2")]
    public enum EST_PY7GrantStoptOption
    {
        staticentry_PY7GrantStopOption_NoStopOption = 1,
        staticentry_PY7GrantStopOption_Amount = 2,
        staticentry_PY7GrantStopOption_PercentageOfAnnualGross = 3,
        staticentry_PY7GrantStopOption_PercentPayPeriod = 4,
    }
    
    [Guid("86000391-1904-49A2-A3DA-EB86E0392EF0")]
    public enum EST_PY7GroupAssignmentType
    {
        staticentry_PY7GroupAssignmentType_AssignNewRecordToEmps = 1,
        staticentry_PY7GroupAssignmentType_CopyExistingRecordToEmps = 2,
    }
    
    /// <summary>
    /// Blank is an explicit member at 1, so a blank choice is distinct from the default 0.
    /// </summary>
    [Guid("29C9AA01-7512-4D89-A34B-7CFAD990E08E")]
    public enum EST_PY7GrpAsgmntChangeOptions
    {
        staticentry_PY7GrpAsgmntChangeOptions_Blank = 1,
        staticentry_PY7GrpAsgmntChangeOptions_Amount = 2,
        staticentry_PY7GrpAsgmntChangeOptions_Percent = 3,
    }
    
    [Guid("B8004194-729C-4939-92F6-7BED2B69FF6E")]
    public enum EST_PY7GrpAssignmntEffectiveDates
    {
        staticentry_PY7GrpAssignmntEffectiveDates_IsAlwaysEffective = 1,
        staticentry_PY7GrpAssignmntEffectiveDates_OnlyEfftOnPeriodEndgDtsFrom = 2,
    }
    
    /// <summary>
    /// Benefit=1, PayType=2 and Deduction=3 match Benefits, PayTypes and Deductions in
    /// EST_PYCompensationRecordType, so those three convert by cast. Values 4 to 6 have no
    /// counterpart there.
    /// </summary>
    [Guid("7F853E5E-4944-451E-89CF-5C3175FB542C")]
    public enum EST_PY7GrpAssignmntRecordType
    {
        staticentry_PY7GrpAssignmntRecordType_Benefit = 1,
        staticentry_PY7GrpAssignmntRecordType_PayType = 2,
        staticentry_PY7GrpAssignmntRecordType_Deduction = 3,
        staticentry_PY7GrpAssignmntRecordType_AttendanceRecord = 4,
        staticentry_PY7GrpAssignmntRecordType_Event = 5,
        staticentry_PY7GrpAssignmntRecordType_AttendancePlan = 6,
    }
    
    /// <summary>
    /// Three hourly modes numbered 1 to 3, restarting at 1 independently of the other amount enums.
    /// </summary>
    [Guid("A0E65D5B-0877-4A6B-B540-D66558699EEC")]
    public enum EST_PY7HourlyAmountType
    {
        staticentry_PY7CompTypes_AmountPerHour = 1,
        staticentry_PY7CompTypes_PercentOfHourlyGross = 2,
        staticentry_PY7CompTypes_CreditAttendanceCode = 3,
    }
    
    [Guid("5A7718C9-039B-4C6D-B8FB-6E8EADED6E42")]
    public enum EST_PY7I9CitizenshipStatus
    {
        staticentry_PY7I9CitizenshipStatus_USCitizenOrNational = 1,
        staticentry_PY7I9CitizenshipStatus_LawfulUSPermanentResident = 2,
        staticentry_PY7I9CitizenshipStatus_AuthorizedAlien = 3,
    }
    
    [Guid("BCC26798-693F-4A92-8460-7B144F02C8D7")]
    public enum EST_PY7I9ListOptions
    {
        staticentry_PY7I9ListOptions_ListA = 1,
        staticentry_PY7I9ListOptions_ListB = 2,
    }
    
    /// <summary>
    /// AnyDate is 1, so an unset 0 is undefined and does not mean "any date".
    /// </summary>
    [Guid("50D04590-2C55-4538-A537-11D831DE8F32")]
    public enum EST_PY7IncCalcsDates
    {
        staticentry_PY7IncCalcsDates_AnyDate = 1,
        staticentry_PY7IncCalcsDates_Yesterday = 2,
        staticentry_PY7IncCalcsDates_Today = 3,
        staticentry_PY7IncCalcsDates_Tomorrow = 4,
        staticentry_PY7IncCalcsDates_SpecificDate = 5,
        staticentry_PY7IncCalcsDates_Range = 6,
    }
    
    [Guid("D5E827D4-01B0-4ABD-9CD5-0CFEDCDD9FE7")]
    public enum EST_PY7IncCalcsForPrinting
    {
        staticentry_PY7IncCalcsForPrinting_PeriodEndDate = 1,
        staticentry_PY7IncCalcsForPrinting_PayDate = 2,
    }
    
    [Guid("BB811881-CB81-4D0C-8BFD-D600E6C1A863")]
    public enum EST_PY7JournalRefType
    {
        staticentry_PY7JournalRefType_Calculation = 1,
        staticentry_PY7JournalRefType_Payment = 2,
        /// <summary>
        /// TypeLibVar(64) is TypeLibVarFlags.FHidden, which marks this member hidden in an exported
        /// type library. It still exists with value 3 and is usable from C#.
        /// </summary>
        [TypeLibVar(64)]
        staticentry_PY7JournalRefType_AttendanceAccrual = 3,
    }
    
    /// <summary>
    /// Resident=1 and NonResident=2 line up with ResidentYes=1 and ResidentNo=2 of
    /// EST_PY7EmployeeLocalTax_Resident. Employer=3 has no counterpart there, so casting it gives
    /// an undefined value.
    /// </summary>
    [Guid("AEAD1D0E-6F44-4757-A987-8B1FBB289321")]
    public enum EST_PY7LocalTaxResidency
    {
        staticentry_PY7LocalTaxResidency_Resident = 1,
        staticentry_PY7LocalTaxResidency_NonResident = 2,
        staticentry_PY7LocalTaxResidency_Employer = 3,
    }
    
    /// <summary>
    /// Values 1 to 3 follow the same include, exclude and report order as EST_PY7Taxes.
    /// UseSupplementalRate at 4 sits where SupplimentalRate does in EST_PY7FederalTax.
    /// </summary>
    [Guid("453545F4-F9AE-43BD-8FEC-149D63D4E719")]
    public enum EST_PY7Localtax
    {
        staticentry_PY7Localtax_IncludeEarnings = 1,
        staticentry_PY7Localtax_DontIncludeEarnings = 2,
        staticentry_PY7Localtax_ReportEarnings = 3,
        staticentry_PY7Localtax_UseSupplementalRate = 4,
        staticentry_PY7Localtax_SpecifySettings = 5,
    }
    
    [Guid("F61C2104-155C-4469-BAE7-0312265D20DE")]
    public enum EST_PY7NewTimeBatchShow
    {
        staticentry_PY7NewTimeBatchShow_Batch = 1,
        staticentry_PY7TimebatchEntryType_BatchWizard = 2,
    }
    
    /// <summary>
    /// This enum, EST_PY7PayType, EST_PY7PercentageAmountType, EST_PY7PieceAmountType and
    /// EST_PY7SalaryAmountType each define only 1, so any other integer cast to them is undefined.
    /// </summary>
    [Guid("13F722D4-4079-404E-B97D-605C7F243565")]
    public enum EST_PY7PAmountType
    {
        staticentry_PY7PAmountType_Percentage = 1,
    }
    
    /// <summary>
    /// Unlike EST_PY7PAmountType, where 1 is Percentage, here 1 is NoPercent and Percent is 2.
    /// </summary>
    [Guid("916824F7-0CA9-4DAF-9658-BFDBD4E495DD")]
    public enum EST_PY7PVAmountType
    {
        staticentry_PY7PVAmountType_NoPercent = 1,
        staticentry_PY7PVAmountType_Percent = 2,
        staticentry_PY7PVAmountType_VariablePercentage = 3,
    }
    
    [Guid("05119321-A836-4F98-8DCE-6CB03F0FF9C6")]
    public enum EST_PY7PayPeriodOptions
    {
        staticentry_PY7PayPeriodOptions_EndofNextPay = 1,
        staticentry_PY7PayPeriodOptions_EndofLastPay = 2,
    }
    
    [Guid("A747FAB0-A1DA-4C39-AB99-F094704213E6")]
    public enum EST_PY7PayType
    {
        staticentry_PY7PayType_NewPayType = 1,
    }
    
    /// <summary>
    /// Rate kinds numbered 1 to 5, independent of the per-kind amount enums, each of which restarts
    /// at 1.
    /// </summary>
    [Guid("6128AF0F-6008-4A64-A48E-4E456EFAA710")]
    public enum EST_PY7PayTypeRates
    {
        staticentry_PY7PayTypeRates_Salary = 1,
        staticentry_PY7PayTypeRates_FixedAmount = 2,
        staticentry_PY7PayTypeRates_Hourly = 3,
        staticentry_PY7PayTypeRates_PieceRate = 4,
        staticentry_PY7PayTypeRates_PercentOfGross = 5,
    }
    
    /// <summary>
    /// Consecutive codes, not flags: GrossPay | Deductions is 3, which reads as Taxes.
    /// </summary>
    [Guid("DD50B1E1-8D6E-4FFB-B5FA-EA0BE090A783")]
    public enum EST_PY7PaymentDetails
    {
        staticentry_PY7PaymentDetails_GrossPay = 1,
        staticentry_PY7PaymentDetails_Deductions = 2,
        staticentry_PY7PaymentDetails_Taxes = 3,
        staticentry_PY7PaymentDetails_Benefits = 4,
    }
    
    [Guid("214B39D3-5B8A-4368-A93E-E5CF8CAE0FE0")]
    public enum EST_PY7PercentageAmountType
    {
        staticentry_PY7PercentageAmountType_PercentAmountType = 1,
    }
    
    [Guid("5B926B49-340D-452F-BE74-1F0DCDD72D55")]
    public enum EST_PY7PieceAmountType
    {
        staticentry_PY7CompTypes_AmountPerUnit = 1,
    }
    
    /// <summary>
    /// NotDefined=1, SpecificAmt=2, Range=3. EST_PY7PositionsNumEmployed keeps NotDefined at 1 but
    /// puts Range at 2, so the same name is 3 here and 2 there.
    /// </summary>
    [Guid("D2270ACC-9036-40B1-A991-DB5232DD3685")]
    public enum EST_PY7PositionsAGP
    {
        staticentry_PY7PositionsAGP_NotDefined = 1,
        staticentry_PY7PositionsAGP_SpecificAmt = 2,
        staticentry_PY7PositionsAGP_Range = 3,
    }
    
    [Guid("709F2D88-71AD-49A2-9767-0B045754A922")]
    public enum EST_PY7PositionsAvailability
    {
        staticentry_PY7PositionsAvailability_AnyDate = 1,
        staticentry_PY7PositionsAvailability_ValidFrom = 2,
    }
    
    /// <summary>
    /// Thirteen consecutive codes 1 to 13. A new entry needs 14 or higher so that existing codes
    /// keep their member names.
    /// </summary>
    [Guid("238694EB-F2B7-4CB2-AD7F-44683D40525E")]
    public enum EST_PY7PositionsHistoryType
    {
        staticentry_PY7PositionsHistoryType_PositionsID = 1,
        staticentry_PY7PositionsHistoryType_Status = 2,
        staticentry_PY7PositionsHistoryType_Description = 3,
        staticentry_PY7PositionsHistoryType_EEOCategory = 4,
        staticentry_PY7PositionsHistoryType_Availability = 5,
        staticentry_PY7PositionsHistoryType_StartDate = 6,
        staticentry_PY7PositionsHistoryType_EndDate = 7,
        staticentry_PY7PositionsHistoryType_NumEmployed = 8,
        staticentry_PY7PositionsHistoryType_MinEmploy = 9,
        staticentry_PY7PositionsHistoryType_MaxEmploy = 10,
        staticentry_PY7PositionsHistoryType_AnnualGrossPay = 11,
        staticentry_PY7PositionsHistoryType_MinGrossPay = 12,
        staticentry_PY7PositionsHistoryType_MaxGrossPay = 13,
    }
    
    [Guid("281B54C1-FF61-4F06-A381-6480E1E0BF1B")]
    public enum EST_PY7PositionsNumEmployed
    {
        staticentry_PY7PositionsNumEmployed_NotDefined = 1,
        staticentry_PY7PositionsNumEmployed_Range = 2,
    }
    
    /// <summary>
    /// Starts at 2 and defines no 1, so both 0 and 1 cast to this type are undefined;
    /// PercentageOfDeduction is the lowest member.
    /// </summary>
    [Guid("0D404BE8-12A3-4C25-9FCA-6AAF744CE5D4")]
    public enum EST_PY7Rates
    {
        staticentry_PY7Rates_PercentageOfDeduction = 2,
        staticentry_PY7Rates_Amount = 3,
        staticentry_PY7Rates_PercentageOfGross = 4,
    }
    
    [Guid("2E733CB0-47A5-49B5-8E71-3BE1CC9FD790")]
    public enum EST_PY7SDI
    {
        staticentry_PY7SDI_SubjectToSDI = 1,
        staticentry_PY7SDI_NotSubjectToSDI = 2,
    }
    
    [Guid("ACC59B60-1839-4AFE-B6FE-27D684BC23CB")]
    public enum EST_PY7SUTA
    {
        staticentry_PY7SUTA_SubjectToSUTA = 1,
        staticentry_PY7SUTA_NotSubjectToSUTA = 2,
    }
    
    [Guid("908DE207-5547-403F-8448-6BDC675E6790")]
    public enum EST_PY7SalaryAmountType
    {
        staticentry_PY7CompTypes_AnnualSalary = 1,
    }
    
    /// <summary>
    /// Codes are not ordered by period length: Custom=5 sits between Weekly=4 and Quarterly=6, and
    /// BiWeekly=7 and Daily=8 follow. Comparing with &lt; or sorting by value does not rank
    /// periods; for example, Quarterly (6) compares greater than Weekly (4).
    /// </summary>
    [Guid("C3FFC2EC-6EAD-4169-8A7E-28B4B619A045")]
    public enum EST_PY7ScheduleFrequency
    {
        staticentry_PYScheduleFrequency_Annually = 1,
        staticentry_PYScheduleFrequency_Monthly = 2,
        staticentry_PYScheduleFrequency_SemiMonthly = 3,
        staticentry_PYScheduleFrequency_Weekly = 4,
        staticentry_PYScheduleFrequency_Custom = 5,
        staticentry_PYScheduleFrequency_Quarterly = 6,
        staticentry_PYScheduleFrequency_BiWeekly = 7,
        staticentry_PYScheduleFrequency_Daily = 8,
    }
    
    /// <summary>
    /// Members use the bare staticentry_ prefix, as EST_PY7EmpStatus does, but the types are
    /// separate, so Calculated and Active can both be 1 without clashing.
    /// </summary>
    [Guid("082FD0B0-5A23-426F-9578-4A897206FDFD")]
    public enum EST_PY7ScheduleStatus
    {
        staticentry_Calculated = 1,
        staticentry_NonEffective = 2,
        staticentry_NotEmployed = 3,
        staticentry_NotInContract = 4,
        staticentry_DoNotCalculate = 5,
        staticentry_Scheduled = 6,
    }
    
    [Guid("EAA06C2B-3818-4E09-A1EB-325CE43BD4DD")]
    public enum EST_PY7SummrzPayCatgry
    {
        staticentry_PY7SummrzPayCatgry_SummrzPaysAndCashBenft = 1,
        staticentry_PY7SummrzPayCatgry_SummrzDeductionByPayStubID = 2,
        staticentry_PY7SummrzPayCatgry_SummrzTaxesByPayStubID = 3,
    }
    
    /// <summary>
    /// FederalTax and StateTax share 1 and 2 with EST_PY7EmpTaxSettings, but LocalTax is 3 here and
    /// 4 there. Casting LocalTax (3) to that type gives StateLaborTax.
    /// </summary>
    [Guid("2902BC72-1653-4F60-B8C7-DB6FDF8C3383")]
    public enum EST_PY7TaxOptions
    {
        staticentry_PY7TaxOptions_FederalTax = 1,
        staticentry_PY7TaxOptions_StateTax = 2,
        staticentry_PY7TaxOptions_LocalTax = 3,
    }
    
    /// <summary>
    /// Seven calculation methods numbered 1 to 7 with no gaps.
    /// </summary>
    [Guid("4CFBD54C-6AF7-4783-9B64-4CE6EC81AD67")]
    public enum EST_PY7TaxType
    {
        staticentry_PY7TaxTable = 1,
        staticentry_PY7FlatPerRate = 2,
        staticentry_PY7PerOfStateTax = 3,
        staticentry_PY7PerOfAnotherLocalTax = 4,
        staticentry_PY7RatePerWage = 5,
        staticentry_PY7AmtPerHour = 6,
        staticentry_PY7AmtPerWage = 7,
    }
    
    [Guid("1FC379AE-3EAE-4060-9F5F-21CC9F57F6F5")]
    public enum EST_PY7Taxes
    {
        staticentry_PY7Taxes_Withhold = 1,
        staticentry_PY7Taxes_DoNotWithhold = 2,
        staticentry_PY7Taxes_ReportOnly = 3,
    }
    
    [Guid("327689E4-A80F-4398-AD72-5EB45855401D")]
    public enum EST_PY7TimeBatchImportFormat
    {
        staticentry_PY7TimeBatchImportFormat_Eltelix = 1,
        staticentry_PY7TimeBatchImportFormat_Unitime = 2,
        staticentry_PY7TimeBatchImportFormat_Timecentre = 3,
    }
    
    [Guid("83EE15A7-661B-4E54-8DE5-496AFDC869BE")]
    public enum EST_PY7TimebatchActionType
    {
        staticentry_PY7TimebatchActionType_Used = 1,
        staticentry_PY7TimebatchActionType_Credited = 2,
    }
    
    [Guid("1DB6ACCD-61C0-4039-B6AB-F83BE7C41854")]
    public enum EST_PY7TimebatchEntryType
    {
        staticentry_PY7TimebatchEntryType_TimeEntry = 1,
        staticentry_PY7TimebatchEntryType_AttendanceEntry = 2,
    }
    
    /// <summary>
    /// Statuses are consecutive from Open=1 to Calculated=5, so a range check between those two
    /// bounds covers exactly the defined members.
    /// </summary>
    [Guid("9F8599BF-A2CE-493A-A44C-9EAD2922B804")]
    public enum EST_PY7TimebatchStatus
    {
        staticentry_PY7Timebatch_Open = 1,
        staticentry_PY7Timebatch_PendingApproval = 2,
        staticentry_PY7Timebatch_Approved = 3,
        staticentry_PY7Timebatch_PartiallyCalculated = 4,
        staticentry_PY7Timebatch_Calculated = 5,
    }
    
    [Guid("CF5A358D-A26B-47E1-BAB0-19DA34DE30EB")]
    public enum EST_PY7TrackAttributesDate
    {
        staticentry_PY7TrackAttributesDate_ActionDate = 1,
        staticentry_PY7TrackAttributesDate_ChecklistItemDateRequested = 2,
    }
    
    [Guid("537D0461-3DA2-449B-9AAB-4D37EB4EED81")]
    public enum EST_PY7TrackCompleteType
    {
        staticentry_PY7TrackCompleteType_LastItemComplete = 1,
        staticentry_PY7TrackCompleteType_AllItemsComplete = 2,
    }
    
    [Guid("E73694EF-9BB5-4F34-A7E6-3351B846ED80")]
    public enum EST_PY7TracksType
    {
        staticentry_PY7TracksType_PreConditionAction = 1,
        staticentry_PY7TracksType_PostConditionAction = 2,
    }
    
    /// <summary>
    /// The member names drop the tax name, but the values are the same 1 and 2 as FUTA, SDI and
    /// SUTA.
    /// </summary>
    [Guid("B4D6450C-B9A4-43A7-8F8C-0FA4B9386F69")]
    public enum EST_PY7UHIC
    {
        staticentry_PY7UHIC_SubjectTo = 1,
        staticentry_PY7UHIC_NotSubjectTo = 2,
    }
    
    /// <summary>
    /// The number in each member name is not its value: Box_9 to Box_12 are 1 to 4, Box_14 is 5,
    /// and there is no member for 13. Mapping a box number here needs a lookup, since box minus 8
    /// works up to Box_12 but gives 6 for Box_14.
    /// </summary>
    [Guid("D948BF10-5FC3-47A2-AAE9-224C47C57170")]
    public enum EST_PY7W2Box
    {
        staticentry_PY7W2Box_9 = 1,
        staticentry_PY7W2Box_10 = 2,
        staticentry_PY7W2Box_11 = 3,
        staticentry_PY7W2Box_12 = 4,
        staticentry_PY7W2Box_14 = 5,
    }
    
    /// <summary>
    /// Letters A to Z are numbered 1 to 21 in alphabetical order, skipping I, O, Q, U and X. Q then
    /// follows at 22, before AA=23 and BB=24, so value order is not alphabetical and Q sorts after
    /// Z.
    /// </summary>
    [Guid("0C6D1B0B-4845-4B42-8FD0-C0E574BF24E7")]
    public enum EST_PY7W2boxCodes
    {
        staticentry_PY7W2boxCodes_A = 1,
        staticentry_PY7W2boxCodes_B = 2,
        staticentry_PY7W2boxCodes_C = 3,
        staticentry_PY7W2boxCodes_D = 4,
        staticentry_PY7W2boxCodes_E = 5,
        staticentry_PY7W2boxCodes_F = 6,
        staticentry_PY7W2boxCodes_G = 7,
        staticentry_PY7W2boxCodes_H = 8,
        staticentry_PY7W2boxCodes_J = 9,
        staticentry_PY7W2boxCodes_K = 10,
        staticentry_PY7W2boxCodes_L = 11,
        staticentry_PY7W2boxCodes_M = 12,
        staticentry_PY7W2boxCodes_N = 13,
        staticentry_PY7W2boxCodes_P = 14,
        staticentry_PY7W2boxCodes_R = 15,
        staticentry_PY7W2boxCodes_S = 16,
        staticentry_PY7W2boxCodes_T = 17,
        staticentry_PY7W2boxCodes_V = 18,
        staticentry_PY7W2boxCodes_W = 19,
        staticentry_PY7W2boxCodes_Y = 20,
        staticentry_PY7W2boxCodes_Z = 21,
        staticentry_PY7W2boxCodes_Q = 22,
        staticentry_PY7W2boxCodes_AA = 23,
        staticentry_PY7W2boxCodes_BB = 24,
    }
    
    /// <summary>
    /// Complete=1 and Waived=2 here, but EST_PYCheckListItemStatus puts Pending at 1. Casting this
    /// type's Complete (1) to that type therefore yields Pending; converting by member name keeps
    /// the meaning.
    /// </summary>
    [Guid("124D590E-D4B7-4DA0-8BF9-B6AD1C7FC3FA")]
    public enum EST_PYActionChecklistItemStatus
    {
        staticentry_PYActionChecklistItemStatus_Complete = 1,
        staticentry_PYActionChecklistItemStatus_Waived = 2,
    }
    
    [Guid("838A487A-D074-4033-9374-3136B74A0FAA")]
    public enum EST_PYCheckListItemStatus
    {
        staticentry_PYCheckListItemStatus_Pending = 1,
        staticentry_PYCheckListItemStatus_Complete = 2,
        staticentry_PYCheckListItemStatus_Waived = 3,
    }
    
    [Guid("CA2ED9E1-6DA4-4E33-9DB6-4E062EA767B3")]
    public enum EST_PYCompensationRecordType
    {
        staticentry_PYCompensationRecordType_Benefits = 1,
        staticentry_PYCompensationRecordType_PayTypes = 2,
        staticentry_PYCompensationRecordType_Deductions = 3,
    }
    
    /// <summary>
    /// AdditionalDept, AdditionalPos, AdditionalJoblevel and AdditionalSupervisor are the primary
    /// codes plus 5 (6→11 through 9→14). FTE at 16 instead follows AdditionalFte at 15, so the +5
    /// offset does not hold for FTE.
    /// </summary>
    [Guid("F4DCB2B6-FD67-4D39-B677-6E9487E7C394")]
    public enum EST_PYEmployeeHistoryType
    {
        staticentry_PYEmployeeHistory_EmployeeName = 1,
        staticentry_PYEmployeeHistory_EmployeeID = 2,
        staticentry_PYEmployeeHistory_Status = 3,
        staticentry_PYEmployeeHistory_SSN = 4,
        staticentry_PYEmployeeHistory_Citizenship = 5,
        staticentry_PYEmployeeHistory_PrimaryDept = 6,
        staticentry_PYEmployeeHistory_PrimaryPos = 7,
        staticentry_PYEmployeeHistory_PrimaryJoblevel = 8,
        staticentry_PYEmployeeHistory_PrimarySupervisor = 9,
        staticentry_PYEmployeeHistory_PaySchedule = 10,
        staticentry_PYEmployeeHistory_AdditionalDept = 11,
        staticentry_PYEmployeeHistory_AdditionalPos = 12,
        staticentry_PYEmployeeHistory_AdditionalJoblevel = 13,
        staticentry_PYEmployeeHistory_AdditionalSupervisor = 14,
        staticentry_PYEmployeeHistory_AdditionalFte = 15,
        staticentry_PYEmployeeHistory_FTE = 16,
    }
}
