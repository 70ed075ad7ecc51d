/*
 * Declares integer enumerations that name option codes, record and transaction types, field and
 * child indexes, rule numbers and security module numbers. GuidAttribute gives each one a fixed
 * GUID for COM. The types hold no logic and no shared state. Callers pass, store and compare the
 * underlying numbers, and over COM it is the number, not the name, that crosses the boundary, so a
 * member's value matters more than its spelling. Most enums count up from 1, but some start at 0,
 * use negative values, skip numbers, give two names the same value, or combine bit values.
 */
namespace NORLETEC {
    using System.Runtime.InteropServices;

    /// <summary>
    /// GuidAttribute pins the type's identity when it is exported to COM, so replacing a GUID turns
    /// the enum into a different type for COM clients. Renumbering a member changes what an already
    /// stored or passed number means. Like most enums here, this one starts at 1, so
    /// default(EST_SBR_SB_STU_UseThisBillingOption), which is 0, matches no member and should be
    /// treated as unset rather than as a valid choice.
    /// </summary>
    [GuidAttribute("CA419160-3C2A-4A63-ABAA-2F0E10B4E695")]
    public enum EST_SBR_SB_STU_UseThisBillingOption {

        staticentry_SBR_SB_STU_UseThisBillingOption_AssignToStudent = 1,

        staticentry_SBR_SB_STU_UseThisBillingOption_AssignToPayer = 2,
    }

    [GuidAttribute("A7EB897D-E55D-4664-93AF-C78234A2BD44")]
    public enum EST_SBR_ShowOwnerDistributedPayments {

        staticentry_SBR_ShowOwnerDistributedPayments_OwnerStatementsOnly = 1,

        staticentry_SBR_ShowOwnerDistributedPayments_OwnerAndOtherStatements = 2,
    }

    /// <summary>
    /// The members are plain ordinals 1 to 5, and the value is the code's 1-based position. A loop
    /// from 1 through 5, cast to this type, visits every member once, and 0 or 6 fall outside it.
    /// </summary>
    [GuidAttribute("92911D35-4848-4EB6-A4A1-C13C4BB11F15")]
    public enum EST_SBR_TransactionCode {

        staticentry_SBR_TranCode1 = 1,

        staticentry_SBR_TranCode2 = 2,

        staticentry_SBR_TranCode3 = 3,

        staticentry_SBR_TranCode4 = 4,

        staticentry_SBR_TranCode5 = 5,
    }

    [GuidAttribute("8199A1DD-1D9D-42C7-A672-01232E07C77C")]
    public enum EST_SBRecalculateType {

        staticentry_SBRecalculateType_EntirePlan = 1,

        staticentry_SBRecalculateType_RemainingPayments = 2,

        staticentry_SBRecalculateType_LastPayment = 3,
    }

    /// <summary>
    /// Numbered 1 to 12 in the same order as EST_SBRecordActivityTranTypes, so a cast between the
    /// two keeps each number. Only the name at 5 differs: Deposit here, AdvanceDeposit there.
    /// </summary>
    [GuidAttribute("E9FF0645-656A-4D4F-8F3C-B2257A415032")]
    public enum EST_SBRecordActivityAcctTranTypes {

        staticentry_SBRecordActivityAcctTranTypes_Charge = 1,

        staticentry_SBRecordActivityAcctTranTypes_Credit = 2,

        staticentry_SBRecordActivityAcctTranTypes_Refund = 3,

        staticentry_SBRecordActivityAcctTranTypes_Payment = 4,

        staticentry_SBRecordActivityAcctTranTypes_Deposit = 5,

        staticentry_SBRecordActivityAcctTranTypes_Invoice = 6,

        staticentry_SBRecordActivityAcctTranTypes_InvoiceLineItem = 7,

        staticentry_SBRecordActivityAcctTranTypes_Return = 8,

        staticentry_SBRecordActivityAcctTranTypes_ReturnLineItem = 9,

        staticentry_SBRecordActivityAcctTranTypes_BillingSchedule = 10,

        staticentry_SBRecordActivityAcctTranTypes_AdvanceDepositSchedule = 11,

        staticentry_SBRecordActivityAcctTranTypes_FinancialAidSchedule = 12,
    }

    /// <summary>
    /// Shares values 1 to 12 one to one with EST_SBRecordActivityAcctTranTypes. For example,
    /// casting Invoice (6) to the other type yields that type's Invoice (6).
    /// </summary>
    [GuidAttribute("84913F38-F54D-44AB-939E-CE601E06EB74")]
    public enum EST_SBRecordActivityTranTypes {

        staticentry_SBRecordActivityTranTypes_Charge = 1,

        staticentry_SBRecordActivityTranTypes_Credit = 2,

        staticentry_SBRecordActivityTranTypes_Refund = 3,

        staticentry_SBRecordActivityTranTypes_Payment = 4,

        staticentry_SBRecordActivityTranTypes_AdvanceDeposit = 5,

        staticentry_SBRecordActivityTranTypes_Invoice = 6,

        staticentry_SBRecordActivityTranTypes_InvoiceLineItem = 7,

        staticentry_SBRecordActivityTranTypes_Return = 8,

        staticentry_SBRecordActivityTranTypes_ReturnLineItem = 9,

        staticentry_SBRecordActivityTranTypes_BillingSchedule = 10,

        staticentry_SBRecordActivityTranTypes_AdvanceDepositSchedule = 11,

        staticentry_SBRecordActivityTranTypes_FinancialAidSchedule = 12,
    }

    /// <summary>
    /// Both values are negative, unlike the positive ranges used elsewhere in the file, so a check
    /// such as value &gt; 0 is false for every member here.
    /// </summary>
    [GuidAttribute("C2FDF8F3-10A2-4A1E-B4ED-926DA217F2B2")]
    public enum EST_SBRestrictionOptions {

        staticentry_SBRestrictionOption_NoRestriction = -1,

        staticentry_SBRestrictionOption_DistributionSpecific = -2,
    }

    /// <summary>
    /// Uses the same two negative numbers as EST_SBRestrictionOptions. Comparing raw integers
    /// cannot tell which of the two enums a value came from.
    /// </summary>
    [GuidAttribute("13DE1321-54BB-4950-BD11-AB5263B1FFF2")]
    public enum EST_SBRestrictionType {

        staticentry_SBRestrictionType_NoRestriction = -1,

        staticentry_SBRestrictionType_SpecificRestriction = -2,
    }

    /// <summary>
    /// The three values rise with how much has been received, so ordinal comparisons such as status
    /// &lt; FullyReceived hold for the first two members.
    /// </summary>
    [GuidAttribute("103E978F-1389-4E3F-BE93-97776AA60B36")]
    public enum EST_SBReturnStatus {

        staticentry_SBReturnStatus_NotYetReceived = 1,

        staticentry_SBReturnStatus_PartiallyReceived = 2,

        staticentry_SBReturnStatus_FullyReceived = 3,
    }

    /// <summary>
    /// Has a single member, so any value other than 1 cast to this type is undefined;
    /// Enum.IsDefined returns false for it.
    /// </summary>
    [GuidAttribute("816192AF-3606-4902-B2FE-B380940A3D77")]
    public enum EST_SBSSMInstalledSystem {

        staticentry_SBSSMInstalledSystem_QSC = 1,
    }

    [GuidAttribute("B466BEF0-F965-4AAC-9517-85E0E577EDD9")]
    public enum EST_SBSSMPrintIDsFor {

        staticentry_SBSSMPrintIDsFor_Students = 1,

        staticentry_SBSSMPrintIDsFor_Faculty = 2,
    }

    [GuidAttribute("F1542FD4-F49A-4804-A906-1D562A8ACAA1")]
    public enum EST_SBSSMPrintIDsSortBy {

        staticentry_SBSSMPrintIDsSortBy_LastName = 1,

        staticentry_SBSSMPrintIDsSortBy_FirstName = 2,

        staticentry_SBSSMPrintIDsSortBy_AcctNo = 3,

        staticentry_SBSSMPrintIDsSortBy_ClassOf = 4,

        staticentry_SBSSMPrintIDsSortBy_Grade = 5,
    }

    [GuidAttribute("E5F530C8-0063-45B8-9A63-00D0A1762589")]
    public enum EST_SBSSMStoreAcctNumMap {

        staticentry_SBSSMStoreAcctNumMap_SSN = 1,

        staticentry_SBSSMStoreAcctNumMap_StudentID = 2,
    }

    /// <summary>
    /// All is 3, which equals Active | Inactive numerically. The enum carries no Flags attribute,
    /// so ToString on 3 prints All and not a combined list.
    /// </summary>
    [GuidAttribute("CDB8F61B-F98E-4FBF-B5B6-C4022D3136BB")]
    public enum EST_SBSSMStoreStatus {

        staticentry_SBSSMStoreStatus_Active = 1,

        staticentry_SBSSMStoreStatus_Inactive = 2,

        staticentry_SBSSMStoreStatus_All = 3,
    }

    /// <summary>
    /// The four date rules are numbered 1 to 4. The number, not the position in this list, is what
    /// gets stored, so reordering lines is harmless but renumbering is not.
    /// </summary>
    [GuidAttribute("CF00BA9B-06D3-49A4-96E6-619C97B0F539")]
    public enum EST_SBScheduleDateType {

        staticentry_SBScheduleDateType_DaysFromTransactionDate = 1,

        staticentry_SBScheduleDateType_SpecificDayOfMonth = 2,

        staticentry_SBScheduleDateType_TransactionDateOfNextMonth = 3,

        staticentry_SBScheduleDateType_TransactionDate = 4,
    }

    /// <summary>
    /// First is 0 and stands apart from day 1. Days 1 through 28 map to their own numbers, there
    /// are no members for 29, 30 or 31, and Last is 32. Casting 30 to this type therefore gives an
    /// undefined value, and any range check on the day has to special-case 0 and 32.
    /// </summary>
    [GuidAttribute("A1E93EBE-8A79-4576-8943-48F2CD7FF538")]
    public enum EST_SBTermsDueMonthDays {

        staticentry_SBTermsDueMonthDays_First = 0,

        staticentry_SBTermsDueMonthDays_1 = 1,

        staticentry_SBTermsDueMonthDays_2 = 2,

        staticentry_SBTermsDueMonthDays_3 = 3,

        staticentry_SBTermsDueMonthDays_4 = 4,

        staticentry_SBTermsDueMonthDays_5 = 5,

        staticentry_SBTermsDueMonthDays_6 = 6,

        staticentry_SBTermsDueMonthDays_7 = 7,

        staticentry_SBTermsDueMonthDays_8 = 8,

        staticentry_SBTermsDueMonthDays_9 = 9,

        staticentry_SBTermsDueMonthDays_10 = 10,

        staticentry_SBTermsDueMonthDays_11 = 11,

        staticentry_SBTermsDueMonthDays_12 = 12,

        staticentry_SBTermsDueMonthDays_13 = 13,

        staticentry_SBTermsDueMonthDays_14 = 14,

        staticentry_SBTermsDueMonthDays_15 = 15,

        staticentry_SBTermsDueMonthDays_16 = 16,

        staticentry_SBTermsDueMonthDays_17 = 17,

        staticentry_SBTermsDueMonthDays_18 = 18,

        staticentry_SBTermsDueMonthDays_19 = 19,

        staticentry_SBTermsDueMonthDays_20 = 20,

        staticentry_SBTermsDueMonthDays_21 = 21,

        staticentry_SBTermsDueMonthDays_22 = 22,

        staticentry_SBTermsDueMonthDays_23 = 23,

        staticentry_SBTermsDueMonthDays_24 = 24,

        staticentry_SBTermsDueMonthDays_25 = 25,

        staticentry_SBTermsDueMonthDays_26 = 26,

        staticentry_SBTermsDueMonthDays_27 = 27,

        staticentry_SBTermsDueMonthDays_28 = 28,

        staticentry_SBTermsDueMonthDays_Last = 32,
    }

    [GuidAttribute("6096F6A0-170C-405C-9262-8D6424972601")]
    public enum EST_SBTermsDueMonths {

        /// <summary>
        /// 0 makes Current the default value of the type, so a zeroed field already reads as
        /// Current.
        /// </summary>
        staticentry_SBTermsDueMonths_Current = 0,

        staticentry_SBTermsDueMonths_Next = 1,
    }

    [GuidAttribute("8DC16207-38FE-4641-8164-8729A6455E2E")]
    public enum EST_SBTranDateType {

        staticentry_SBTranDateType_PlanAddedDate = 1,

        staticentry_SBTranDateType_SpecificDate = 2,
    }

    [GuidAttribute("07A24479-7854-487F-9A16-919B472A3CB1")]
    public enum EST_SBTranPrintStatus {

        staticentry_SBTranPrintStatus_NotYetPrinted = 1,

        staticentry_SBTranPrintStatus_Printed = 2,

        staticentry_SBTranPrintStatus_DoNotPrint = 3,

        staticentry_SBTranPrintStatus_Reprint = 4,
    }

    [GuidAttribute("ECB0B6BD-7D99-4C9D-8E12-6945FB115E3B")]
    public enum EST_SBTranStatus {

        staticentry_SBTranStatus_Unpaid = 1,

        staticentry_SBTranStatus_PartiallyPaid = 2,

        staticentry_SBTranStatus_FullyPaid = 3,
    }

    /// <summary>
    /// Two pairs share a number: Charge and Credit are both 1, and LineItem and ReturnLineItem are
    /// both 3. Each pair compares equal, so a switch can hold only one case label per pair, and
    /// Enum.ToString or Enum.GetName on 1 or 3 may return either name of the pair. Refund is 2 and
    /// CommentLineItem is 4, each alone.
    /// </summary>
    [GuidAttribute("A32BB382-52C9-4175-BDE9-199B45FE6ECE")]
    public enum EST_SBTransactionTypes {

        staticentry_SBTransactionType_Charge = 1,

        staticentry_SBTransactionType_Credit = 1,

        staticentry_SBTransactionType_Refund = 2,

        staticentry_SBTransactionType_LineItem = 3,

        staticentry_SBTransactionType_ReturnLineItem = 3,

        staticentry_SBTransactionType_CommentLineItem = 4,
    }

    [GuidAttribute("C8089D93-11AC-46AE-AFC9-1701A0B51722")]
    public enum EST_SBUseRestrictionFrom {

        staticentry_SBUseRestrictionFrom_Configuration = 1,

        staticentry_SBUseRestrictionFrom_SpecificSettings = 2,
    }

    /// <summary>
    /// Always, Never and Ask are 1, 2 and 3. A zeroed field matches none of them and has to be
    /// handled separately from Ask.
    /// </summary>
    [GuidAttribute("5A539950-102D-4CE9-B675-9D74C9B62D53")]
    public enum EST_SB_SBR_TranGenOption {

        staticentry_SB_SBR_TranGenOption_Always = 1,

        staticentry_SB_SBR_TranGenOption_Never = 2,

        staticentry_SB_SBR_TranGenOption_Ask = 3,
    }

    [GuidAttribute("19227CAD-18F6-489B-87CF-2E43B5C82549")]
    public enum EST_SalutationFieldsType {

        staticentry_SalutationFieldsType_UserDefined = 1,

        staticentry_SalutationFieldsType_SystemDefined = 2,
    }

    /// <summary>
    /// The record kinds are numbered 1 to 5, and the value identifies which kind of record a
    /// salutation belongs to.
    /// </summary>
    [GuidAttribute("141C1149-D7BD-446D-A505-CF36A81FFD17")]
    public enum EST_SalutationRecordType {

        staticentry_SalutationRecordType_ARClient = 1,

        staticentry_SalutationRecordType_SBStudent = 2,

        staticentry_SalutationRecordType_SBParentGuardian = 3,

        staticentry_SalutationRecordType_EARecord = 4,

        staticentry_SalutationRecordType_PYEmployee = 5,
    }

    /// <summary>
    /// Irregular is 5, the last value. Code that steps through the fixed frequencies by number
    /// would stop at Weekly (4).
    /// </summary>
    [GuidAttribute("FE20E7B1-C577-11D4-91B1-00C04F37AA48")]
    public enum EST_ScheduleFrequency {

        staticentry_ScheduleFrequency_Annually = 1,

        staticentry_ScheduleFrequency_Monthly = 2,

        staticentry_ScheduleFrequency_SemiMonthly = 3,

        staticentry_ScheduleFrequency_Weekly = 4,

        staticentry_ScheduleFrequency_Irregular = 5,
    }

    [GuidAttribute("64CABCBF-FD81-4185-87A8-E3847B79EF7E")]
    public enum EST_SharedJournalRefType {

        staticentry_SharedJournalRefType_Interfund = 1,
    }

    /// <summary>
    /// Starts at 0, so a zeroed setting means MMDDYY. The two-digit and four-digit year variants of
    /// the same order sit on adjacent numbers: 0 and 1, then 4 and 5.
    /// </summary>
    [GuidAttribute("EF32E87F-03FB-45FE-8FE0-A95D68542BB2")]
    public enum EST_ShortDateFmt {

        staticentry_ShortDateFmt_MMDDYY = 0,

        staticentry_ShortDateFmt_MMDDYYYY = 1,

        staticentry_ShortDateFmt_YYYYMMDD = 2,

        staticentry_ShortDateFmt_YYMMDD = 3,

        staticentry_ShortDateFmt_DDMMYY = 4,

        staticentry_ShortDateFmt_DDMMYYYY = 5,
    }

    [GuidAttribute("6D051364-BE0B-480C-A7A0-1114BE36702E")]
    public enum EST_StatementCharges {

        staticentry_StatementCharges_AllCharges = 1,

        staticentry_StatementCharges_AssignedCharges = 2,

        staticentry_StatementCharges_OwnerCharges = 3,

        staticentry_StatementCharges_OwnerAndAssigned = 4,
    }

    [GuidAttribute("E6705239-1379-4CA4-B5B9-50D71C1212F4")]
    public enum EST_StatementType {

        staticentry_StatementType_SendTo = 1,

        staticentry_StatementType_ReceiveFrom = 2,

        staticentry_StatementType_SendCopyTo = 3,

        staticentry_StatementType_ReceiveCopyFrom = 4,
    }

    [GuidAttribute("82F83AA2-4E33-4162-96B5-3BF894E9EC75")]
    public enum EST_StatusEx {

        staticentry_ActiveEx = 1,

        staticentry_InactiveEx = 2,
    }

    /// <summary>
    /// Most members are single bits, GL = 1 through AllocMgmt = 262144. The values 2 and 1024 have
    /// no member of their own, and no member lies between 8192 and 262144. Values can be ORed and
    /// tested with &amp;, but the enum has no Flags attribute, so ToString on a combination that
    /// matches no member prints the bare number.
    /// </summary>
    [GuidAttribute("58B0F821-7AB8-11D4-9314-00C04F20D3F8")]
    public enum EST_SystemNames {

        staticentry_SystemName_GL = 1,

        staticentry_SystemName_AP = 4,

        staticentry_SystemName_AR = 8,

        staticentry_SystemName_SB = 16,

        staticentry_SystemName_RE = 32,

        staticentry_SystemName_PY = 64,

        staticentry_SystemName_FA = 128,

        staticentry_SystemName_RE6 = 256,

        staticentry_SystemName_BR = 512,

        staticentry_SystemName_CR = 2048,

        staticentry_SystemName_AO = 4096,

        staticentry_SystemName_RO = 8192,

        /// <summary>
        /// 1638 is not one bit. It is 1024 + 512 + 64 + 32 + 4 + 2, which covers BR (512), PY (64),
        /// RE (32) and AP (4), plus bits 1024 and 2, which have no member.
        /// </summary>
        staticentry_SystemName_SHARED = 1638,

        /// <summary>
        /// 12304 is 8192 + 4096 + 16, which is RO | AO | SB, so (value &amp; SB) != 0 holds for EA.
        /// </summary>
        staticentry_SystemName_EA = 12304,

        /// <summary>
        /// 32767 sets every bit from 1 through 16384. That covers every member from GL to RO, but
        /// not AllocMgmt (262144), so (ALL &amp; AllocMgmt) is 0.
        /// </summary>
        staticentry_SystemName_ALL = 32767,

        staticentry_SystemName_AllocMgmt = 262144,
    }

    [GuidAttribute("04DB2DE7-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_TimeUnit {

        staticentryTimeUnitSecond = 1,

        staticentryTimeUnitMinute = 2,

        staticentryTimeUnitHour = 3,

        staticentryTimeUnitDay = 4,
    }

    /// <summary>
    /// Each value counts half hours from midnight, so minutes since midnight are value × 30. For
    /// example, ThreePM is 30, and 30 × 30 = 900 minutes, which is 15:00. ElevenHalfPM is 47, the
    /// last slot, covering 23:30.
    /// </summary>
    [GuidAttribute("E3F4702C-37C2-4751-8BB1-D2DB70B75A6F")]
    public enum EST_Times {

        staticentry_Time_TwelveAM = 0,

        staticentry_Time_TwelveHalfAM = 1,

        staticentry_Time_OneAM = 2,

        staticentry_Time_OneHalfAM = 3,

        staticentry_Time_TwoAM = 4,

        staticentry_Time_TwoHalfAM = 5,

        staticentry_Time_ThreeAM = 6,

        staticentry_Time_ThreeHalfAM = 7,

        staticentry_Time_FourAM = 8,

        staticentry_Time_FourHalfAM = 9,

        staticentry_Time_FiveAM = 10,

        staticentry_Time_FiveHalfAM = 11,

        staticentry_Time_SixAM = 12,

        staticentry_Time_SixHalfAM = 13,

        staticentry_Time_SevenAM = 14,

        staticentry_Time_SevenHalfAM = 15,

        staticentry_Time_EightAM = 16,

        staticentry_Time_EightHalfAM = 17,

        staticentry_Time_NineAM = 18,

        staticentry_Time_NineHalfAM = 19,

        staticentry_Time_TenAM = 20,

        staticentry_Time_TenHalfAM = 21,

        staticentry_Time_ElevenAM = 22,

        staticentry_Time_ElevenHalfAM = 23,

        staticentry_Time_TwelvePM = 24,

        staticentry_Time_TwelveHalfPM = 25,

        staticentry_Time_OnePM = 26,

        staticentry_Time_OneHalfPM = 27,

        staticentry_Time_TwoPM = 28,

        staticentry_Time_TwoHalfPM = 29,

        staticentry_Time_ThreePM = 30,

        staticentry_Time_ThreeHalfPM = 31,

        staticentry_Time_FourPM = 32,

        staticentry_Time_FourHalfPM = 33,

        staticentry_Time_FivePM = 34,

        staticentry_Time_FiveHalfPM = 35,

        staticentry_Time_SixPM = 36,

        staticentry_Time_SixHalfPM = 37,

        staticentry_Time_SevenPM = 38,

        staticentry_Time_SevenHalfPM = 39,

        staticentry_Time_EightPM = 40,

        staticentry_Time_EightHalfPM = 41,

        staticentry_Time_NinePM = 42,

        staticentry_Time_NineHalfPM = 43,

        staticentry_Time_TenPM = 44,

        staticentry_Time_TenHalfPM = 45,

        staticentry_Time_ElevenPM = 46,

        staticentry_Time_ElevenHalfPM = 47,
    }

    [GuidAttribute("E2033091-F171-11D4-A75A-00C04F5C88E4")]
    public enum EST_TopBottom {

        staticentry_TopBottom_Top = 1,

        staticentry_TopBottom_Bottom = 2,
    }

    /// <summary>
    /// Debit is 1 and Credit is 2. A zeroed field matches neither and does not mean debit.
    /// </summary>
    [GuidAttribute("04DB2DEE-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_TransactionSign {

        staticentryTranSignDebit = 1,

        staticentryTranSignCredit = 2,
    }

    [GuidAttribute("4F5433EF-2822-4853-90D1-4443BB41F36E")]
    public enum EST_User_UIType {

        staticentry_User_UIType_Shell = 1,

        staticentry_User_UIType_OnLine = 2,

        staticentry_User_UIType_BothShellAndOnline = 3,
    }

    /// <summary>
    /// Negative is -1 and Positive is 0, so a zeroed setting shows debits as positive. The -1 value
    /// has all bits set, which makes a test of value != 0 equivalent to checking for the negative
    /// option.
    /// </summary>
    [GuidAttribute("850934B5-441A-458E-B243-D7914CBBAC78")]
    public enum EST_VCO_ShowDebitsAsNegative {

        staticentry_GL_VCO_ShowDebitsAsNegative = -1,

        staticentry_GL_VCO_ShowDebitsAsPositive = 0,
    }

    [GuidAttribute("3B6311C1-FC43-11D4-9344-00C04F231689")]
    public enum EST_VoidOnDate {

        staticentry_VoidOnDate_Today = 1,

        staticentry_VoidOnDate_PaymentPostDate = 2,

        staticentry_VoidOnDate_SpecificDate = 3,
    }

    /// <summary>
    /// LastWeek is 5, one past FourthWeek, which keeps the values in ascending order for
    /// comparisons even though it is not named as a fifth week.
    /// </summary>
    [GuidAttribute("04DB2DDD-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_WeekOrdinals {

        staticentry_FirstWeek = 1,

        staticentry_SecondWeek = 2,

        staticentry_ThirdWeek = 3,

        staticentry_FourthWeek = 4,

        staticentry_LastWeek = 5,
    }

    /// <summary>
    /// 0 is the four-digit form, so a zeroed setting formats years as YYYY.
    /// </summary>
    [GuidAttribute("A4A69E61-D9A1-11D3-90BE-00C04F37AA48")]
    public enum EST_YearFMT {

        staticentryYYYY = 0,

        staticentryYY = 1,
    }

    /// <summary>
    /// Yes is -1, with all bits set, and No is 0. Code that tests value != 0 treats Yes as true,
    /// but code that compares to 1 never matches Yes, so comparisons should use the members.
    /// </summary>
    [GuidAttribute("04DB2DFB-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_YesNo {

        staticentryYes = -1,

        staticentryNo = 0,
    }

    /// <summary>
    /// The values start at 55 and 56 rather than 1, so they line up with numbers defined elsewhere
    /// and must not be renumbered from 1.
    /// </summary>
    [GuidAttribute("4707AB62-EB25-4B8A-B3FD-2853519EB76B")]
    public enum ESYSBUSRULERULESCONT {

        SYSBUSRULE_rul_SB_StartInvoiceIDValidNumber = 55,

        SYSBUSRULE_rul_SB_StartReturnIDValidNumber = 56,
    }

    /// <summary>
    /// Each value is a 1-based field index, and the order of numbers is the contract: ID 1, SESSION
    /// 2, YEAR 3, rule ID 4, VALUE 5, display year 6.
    /// </summary>
    [GuidAttribute("FEB46589-134E-4B51-9836-09D109DCD1AC")]
    public enum ESYSBUSRULEVALUESFields {

        SYSBUSRULEVALUES_fld_SYSBUSRULEVALUESID = 1,

        SYSBUSRULEVALUES_fld_SESSION = 2,

        SYSBUSRULEVALUES_fld_YEAR = 3,

        SYSBUSRULEVALUES_fld_SYSTEMBUSINESSRULESID = 4,

        SYSBUSRULEVALUES_fld_VALUE = 5,

        SYSBUSRULEVALUES_fld_YEARFORDISPLAY = 6,
    }

    [GuidAttribute("DDBEB562-F5BA-42B2-8D7F-9CFBCFD3D8DC")]
    public enum ESYSBUSRULEVALUESFilterProperties {

        SYSBUSRULEVALUES_FilterProp_SYSTEMBUSINESSRULESID = 1,
    }

    /// <summary>
    /// The single member is 3, not 1, so it keeps a number outside this enum's own sequence.
    /// </summary>
    [GuidAttribute("9E1F6F59-D3CF-4CCF-AE0B-C3A6B2E7F0E6")]
    public enum ESYSBUSRULEWARNRULESCONT {

        SYSBUSRULE_warn_RO_RecalculateQualityPoints = 3,
    }

    [GuidAttribute("D42F80CF-4597-4B4F-9E7B-064DC90BF09D")]
    public enum ESalesTaxEntityChildren {

        SALESTAXENTITIES_child_DISTRIBUTION = 1,
    }

    [GuidAttribute("6E4254DE-1AB3-4C89-9233-2F3BCA8ADF5C")]
    public enum ESalutationChildren {

        SALUTATIONS_child_Details = 1,
    }

    [GuidAttribute("A2A766F4-7FB5-4954-91EC-5155F1A11943")]
    public enum ESalutationDetailChildren {

        SALUTATIONDETAILS_child_SALUTATIONFIELD = 1,
    }

    [GuidAttribute("3CA0B020-95FB-4C48-A53A-810C17C97434")]
    public enum ESalutationDetailRules {

        SalutationDetail_rul_FieldIDExists = 1,
    }

    [GuidAttribute("5C8DDC6B-8D90-43C9-A53D-89BAF36B969F")]
    public enum ESalutationFieldDeletionRules {

        SalutationField_deleterul_RelatedRecords = 1,
    }

    [GuidAttribute("9C554B92-8ED1-472A-BCF8-AE0D5D9041D0")]
    public enum ESalutationRules {

        Salutation_rul_AtLeastOneDetail = 1,
    }

    [GuidAttribute("CDA04549-4689-4CF7-BE69-79FD80A6FCE9")]
    public enum EScheduleChildren {

        Schedule_Child_ScheduleDetails = 1,
    }

    /// <summary>
    /// Field indexes run 1 to 19 without gaps, so the highest index equals the member count. A new
    /// field appended as 20 keeps every existing index valid.
    /// </summary>
    [GuidAttribute("22765021-0563-11D5-A71C-00C04F0258E0")]
    public enum EScheduleFields {

        SCHEDULE_fld_SCHEDULEID = 1,

        SCHEDULE_fld_PARENTID = 2,

        SCHEDULE_fld_FREQUENCY = 3,

        SCHEDULE_fld_NUMITEMS = 4,

        SCHEDULE_fld_STARTDATE = 5,

        SCHEDULE_fld_ANNUALMONTH = 6,

        SCHEDULE_fld_ANNUALDAY = 7,

        SCHEDULE_fld_MONTHLYMETHOD = 8,

        SCHEDULE_fld_MONTHLYDAY = 9,

        SCHEDULE_fld_MONTHLYWEEKDESIGNATION = 10,

        SCHEDULE_fld_MONTHLYDAYOFWEEK = 11,

        SCHEDULE_fld_SEMIMONTHLYDAY1 = 12,

        SCHEDULE_fld_SEMIMONTHLYSPECIFICDAY1 = 13,

        SCHEDULE_fld_SEMIMONTHLYDAY2 = 14,

        SCHEDULE_fld_SEMIMONTHLYSPECIFICDAY2 = 15,

        SCHEDULE_fld_WEEKLYDAYS = 16,

        SCHEDULE_fld_OCCURRENCE = 17,

        SCHEDULE_fld_SCHEDULESTRING = 18,

        SCHEDULE_fld_FIXEDSCHEDULE = 19,
    }

    /// <summary>
    /// Rule numbers 1 to 4 identify schedule validation rules. Each number stands for one rule and
    /// must stay stable.
    /// </summary>
    [GuidAttribute("82BCC8D1-0564-11D5-A71C-00C04F0258E0")]
    public enum EScheduleRules {

        Schedule_rul_Days = 1,

        Schedule_rul_AmountFullyDistributed = 2,

        Schedule_rul_ValidDateOrder = 3,

        Schedule_rul_ValidDayOfMonth = 4,
    }

    /// <summary>
    /// Module numbers run 1 to 12 without gaps, so a loop from 1 through 12 reaches every member
    /// once.
    /// </summary>
    [GuidAttribute("8994820C-BED7-467B-B5E5-B42D7D4D5B90")]
    public enum ESecurityAOModules {

        secMod_AORecords = 1,

        secMod_AOConfiguration = 2,

        secMod_AOMail = 3,

        secMod_AONotes = 4,

        secMod_AOQuery = 5,

        secMod_AOReports = 6,

        secMod_AOAdministration = 7,

        secMod_AOExport = 8,

        secMod_AOCodeTables = 9,

        secMod_AODashboard = 10,

        secMod_AOOnlineAdmissions = 11,

        secMod_AOIntegration = 12,
    }
}
