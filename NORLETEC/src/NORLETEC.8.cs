/*
 * Defines the numeric constants the program uses for statement field identifiers, option choices
 * and a signature mask, and exposes them to COM through System.Runtime.InteropServices attributes.
 * Each enum has the default Int32 underlying type. Most number their members upward from 1, a
 * group of wizard and calculation options count downward from -1, and two give each member its own
 * bit so that values can be combined. No enum here declares a member with value 0, so a
 * default-initialised variable of any of these types matches no named member, and Enum.IsDefined
 * returns false for it. All but two enums carry a fixed Guid, which pins the identity of that enum
 * in the exported type library.
 */
namespace NORLETEC {
    using System.Runtime.InteropServices;

    /// <summary>
    /// Field identifiers for a statement copy, numbered 1 to 8 in declaration order. The Guid
    /// attribute fixes the identity COM sees for this enum, so editing it makes COM clients built
    /// against the old type library treat this as a different type.
    /// </summary>
    [Guid("4C7FB234-AA6A-41EA-B0D7-26EE40EE6C10")]
    public enum ESTATEMENTCOPYFields {
        STATEMENTCOPY_fld_STATEMENTCOPIESID = 1,

        STATEMENTCOPY_fld_STATEMENTID = 2,

        STATEMENTCOPY_fld_COPYRECIPIENTID = 3,

        STATEMENTCOPY_fld_SHOWAMOUNTDUE = 4,

        STATEMENTCOPY_fld_COPYMESSAGE = 5,

        STATEMENTCOPY_fld_NOTES = 6,

        STATEMENTCOPY_fld_IMPORTID = 7,

        /// <summary>
        /// TypeLibVar(0x0040) sets the hidden flag on this member in the exported type library, so
        /// type library browsers do not list it. .NET callers still see value 8 and can use it like
        /// any other member.
        /// </summary>
        [TypeLibVar(0x0040)]
        STATEMENTCOPY_fld_STATEMENTRECIPIENTID = 8,
    }

    /// <summary>
    /// Statement field identifiers, numbered 1 to 9. Field numbers do not line up with the copy
    /// enum above: STATEMENTID is 1 here but 2 there, NOTES is 8 here but 6 there, and IMPORTID is
    /// 9 here but 7 there. An integer field number therefore has to be read through the enum it
    /// came from.
    /// </summary>
    [Guid("E9674952-1A51-40BF-A168-06F7C436CADD")]
    public enum ESTATEMENTFields {
        STATEMENT_fld_STATEMENTID = 1,

        STATEMENT_fld_PAYERID = 2,

        STATEMENT_fld_PARENTID = 3,

        STATEMENT_fld_CONTRACTID = 4,

        STATEMENT_fld_STATEMENTTYPE = 5,

        STATEMENT_fld_PRINTSEPERATESTATEMENT = 6,

        STATEMENT_fld_STATEMENTMESSAGE = 7,

        STATEMENT_fld_NOTES = 8,

        STATEMENT_fld_IMPORTID = 9,
    }

    /// <summary>
    /// Statement reference field identifiers, numbered 1 to 9 with no gaps. A new field appended at
    /// the end would take 10, which keeps every existing number unchanged.
    /// </summary>
    [Guid("EFACE4E4-8FCC-42EA-9521-E1C5C8CD12D5")]
    public enum ESTATEMENTREFSFields {
        STATEMENTREFS_fld_STATEMENTREFSID = 1,

        STATEMENTREFS_fld_STATEMENTREFFIELDSID = 2,

        STATEMENTREFS_fld_SYSTEMMASK = 3,

        STATEMENTREFS_fld_TYPE = 4,

        STATEMENTREFS_fld_CREDIT = 5,

        STATEMENTREFS_fld_LENGTH = 6,

        STATEMENTREFS_fld_COMPANYID = 7,

        STATEMENTREFS_fld_SEQUENCE = 8,

        STATEMENTREFS_fld_RECORDID = 9,
    }

    [Guid("7AF684D3-1B21-4F0E-BFB3-E166A6382CF3")]
    public enum ESTL_AutoPayDatesAllowed {
        staticlocalentry_AutoPayDatesAllowed_AnyDate = 1,

        staticlocalentry_AutoPayDatesAllowed_SpecificDates = 2,
    }

    [Guid("BBA67315-09D2-456E-ADD2-7980E9DDA1CB")]
    public enum ESTL_AutoPayPaymentPlanType {
        staticlocalentry_AutoPayPaymentPlanType_Fixed = 1,

        staticlocalentry_AutoPayPaymentPlanType_Variable = 2,
    }

    /// <summary>
    /// Five record types numbered 1 to 5. These are plain choices, not bits. For example, 4 names
    /// the AdvanceDeposit payment on its own and is not a combination of 1 with anything.
    /// </summary>
    [Guid("2CEB09F1-AFFE-4986-806A-4FCE7D60A289")]
    public enum ESTL_ChargeAppRecordTypes {
        staticlocalentry_ChargeAppRecordType_Payment = 1,

        staticlocalentry_ChargeAppRecordType_Credit = 2,

        staticlocalentry_ChargeAppRecordType_ReturnLineItem = 3,

        staticlocalentry_ChargeAppRecordType_AdvanceDeposit_Payment = 4,

        staticlocalentry_ChargeAppRecordType_AdvanceDeposit_Credit = 5,
    }

    /// <summary>
    /// The three CreateManualCheckProcess date enums reuse member names with different numbers.
    /// Today is 2 here and in the PostDateTypes enum, but 1 in the PaymentDateTypes enum.
    /// SpecificDate is 4 here and 3 there. A stored integer only has meaning together with the enum
    /// it was saved from.
    /// </summary>
    [Guid("5ECD0658-C4C9-4630-9661-4E63238C3D61")]
    public enum ESTL_CreateManualCheckProcess_DiscountDateTypes {
        staticlocalentry_CreateManualCheckProcessDiscountDateType_PaymentDate = 1,

        staticlocalentry_CreateManualCheckProcessDiscountDateType_Today = 2,

        staticlocalentry_CreateManualCheckProcessDiscountDateType_PeriodEndDate = 3,

        staticlocalentry_CreateManualCheckProcessDiscountDateType_SpecificDate = 4,
    }

    /// <summary>
    /// PaymentDate is not a member here, because this enum chooses the payment date itself. That
    /// shifts every other choice down by one relative to the discount and post date enums: Today is
    /// 1, PeriodEndDate is 2 and SpecificDate is 3.
    /// </summary>
    [Guid("C6694E45-789D-4CDF-8AB9-C4629B9DC62A")]
    public enum ESTL_CreateManualCheckProcess_PaymentDateTypes {
        staticlocalentry_CreateManualCheckProcessPaymentDateType_Today = 1,

        staticlocalentry_CreateManualCheckProcessPaymentDateType_PeriodEndDate = 2,

        staticlocalentry_CreateManualCheckProcessPaymentDateType_SpecificDate = 3,
    }

    [Guid("7DCD6B15-32AA-4839-9396-F35B0149D262")]
    public enum ESTL_CreateManualCheckProcess_PostDateTypes {
        staticlocalentry_CreateManualCheckProcessPostDateType_PaymentDate = 1,

        staticlocalentry_CreateManualCheckProcessPostDateType_Today = 2,

        staticlocalentry_CreateManualCheckProcessPostDateType_PeriodEndDate = 3,

        staticlocalentry_CreateManualCheckProcessPostDateType_SpecificDate = 4,
    }

    [Guid("BCF6C423-F549-4552-974F-4E50F5E4172A")]
    public enum ESTL_CreateManualCheckProcess_PostStatus {
        staticlocalentry_CreateManualCheckProcessPostStatus_NotYetPosted = 1,

        staticlocalentry_CreateManualCheckProcessPostStatus_DoNotPost = 2,
    }

    /// <summary>
    /// Status values 1 to 3. The PY checklist enum further down uses the same names with the same
    /// numbers, so casting an integer from one type to the other maps each status to the
    /// identically named one.
    /// </summary>
    [Guid("DA102A1F-4E2E-4D67-AC1A-50DDACA48B52")]
    public enum ESTL_EAChecklistItem_StatusOptions {
        staticlocalentry_EAChecklistItem_Pending = 1,

        staticlocalentry_EAChecklistItem_Complete = 2,

        staticlocalentry_EAChecklistItem_Waived = 3,
    }

    [Guid("AD9A98BE-41DE-41A4-A57F-7DA325769ADF")]
    public enum ESTL_EAEnterResLifeShow {
        staticlocalentry_EAEnterResLifeShow_Current = 1,

        staticlocalentry_EAEnterResLifeShow_Request = 2,
    }

    [Guid("A63AB347-8B2E-4172-8AA5-C641B3226E0A")]
    public enum ESTL_EAGMSCourseSortOrder {
        staticlocalentry_EAGMSCourseSortOrder_Priority = 1,

        staticlocalentry_EAGMSCourseSortOrder_Singletons = 2,

        staticlocalentry_EAGMSCourseSortOrder_NumCourseRules = 3,

        staticlocalentry_EAGMSCourseSortOrder_ClassSize = 4,

        staticlocalentry_EAGMSCourseSortOrder_SingleResource = 5,
    }

    [Guid("EC881C40-6B21-4373-9990-F7D1A9F61DE8")]
    public enum ESTL_EAGMSMeetingDependencies {
        staticlocalentry_EAGMSMeetingDependencies_Room = 1,

        staticlocalentry_EAGMSMeetingDependencies_Teacher = 2,

        staticlocalentry_EAGMSMeetingDependencies_RoomAndTeacher = 3,

        staticlocalentry_EAGMSMeetingDependencies_RoomOrTeacher = 4,
    }

    [Guid("6C58FB81-F536-45BB-9321-7313CBE37858")]
    public enum ESTL_EAGMSRestrictionType {
        staticlocalentry_EAGMSRestrictionType_Standard = 1,

        staticlocalentry_EAGMSRestrictionType_CourseRule = 2,
    }

    [Guid("FBEEA1AF-F351-4E43-8103-14B7C1C9A2AA")]
    public enum ESTL_EAGMSRestrictions {
        staticlocalentry_EAGMSRestrictions_CourseAvailability = 1,

        staticlocalentry_EAGMSRestrictions_CourseExcludedFromGMS = 2,

        staticlocalentry_EAGMSRestrictions_RoomRestrictedToHomeroomTeacher = 3,

        staticlocalentry_EAGMSRestrictions_RoomAvailability = 4,

        staticlocalentry_EAGMSRestrictions_LunchGradeLevels = 5,

        staticlocalentry_EAGMSRestrictions_FacultyMaxClassesPerTerm = 6,

        staticlocalentry_EAGMSRestrictions_FacultyMaxCourseSections = 7,

        staticlocalentry_EAGMSRestrictions_FacultyMaxMeetings = 8,

        staticlocalentry_EAGMSRestrictions_FacultyMaxConxecutiveMeetings = 9,

        staticlocalentry_EAGMSRestrictions_FacultyRestrictedToRoom = 10,

        staticlocalentry_EAGMSRestrictions_FacultyAvailability = 11,
    }

    /// <summary>
    /// The values 1, 2 and 4 are distinct bits, and 3 is skipped, so Room and Teacher can be OR-ed
    /// together without colliding with Meeting. The enum has no Flags attribute, so ToString on a
    /// combination prints a number. Room | Teacher gives 3, which has no name, and ToString returns
    /// "3".
    /// </summary>
    [Guid("8A7E429B-CCFF-4140-97DE-7E341FF8FDD9")]
    public enum ESTL_EAGMSScheduleInfo {
        staticlocalentry_EAGMSScheduleInfo_Room = 1,

        staticlocalentry_EAGMSScheduleInfo_Teacher = 2,

        /// <summary>
        /// Value 4 rather than 3 keeps this member on its own bit. A test such as (value &amp; 4)
        /// != 0 finds it whatever Room or Teacher bits are also set.
        /// </summary>
        staticlocalentry_EAGMSScheduleInfo_Meeting = 4,
    }

    [Guid("693E65C9-1EE2-4C81-A61F-7E64CB9BD819")]
    public enum ESTL_EAGSSFullClassOrder {
        staticlocalentry_EAGSSFullClassOrder_RequestPriority = 1,

        staticlocalentry_EAGSSFullClassOrder_GradeLevel = 2,
    }

    [Guid("86032DA6-1240-494A-BE30-3140FA7250E5")]
    public enum ESTL_EAGSSGenderRatioOptions {
        staticlocalentry_EAGSSGenderRatioOpt_SpecificRatio = 1,

        staticlocalentry_EAGSSGenderRatioOpt_CourseRequest = 2,

        staticlocalentry_EAGSSGenderRatioOpt_BalanceAcross = 3,
    }

    [Guid("1BACC951-E765-46B2-A904-6A76C6B431D6")]
    public enum ESTL_EAGSSRescheduleEnrollmentOptions {
        staticlocalentry_EAGSSRescheduleEnrollmentOpt_AnyStudent = 1,

        staticlocalentry_EAGSSRescheduleEnrollmentOpt_AnySelectedStudent = 2,

        staticlocalentry_EAGSSRescheduleEnrollmentOpt_CurrentStudent = 3,
    }

    [Guid("F19CFA86-DAFE-4A28-8C4B-DF5309997DA6")]
    public enum ESTL_EAGSSRescheduleEnrollmentSection {
        staticlocalentry_EAGSSRescheduleEnrollmentSection_AnySection = 1,

        staticlocalentry_EAGSSRescheduleEnrollmentSection_SameTeachers = 2,
    }

    [Guid("B0B545E1-45F3-471E-857E-9A96F1ABC010")]
    public enum ESTL_EAGSSRestrictions {
        staticlocalentry_EAGSSRestrictions_CourseExcludedFromGSS = 1,

        staticlocalentry_EAGSSRestrictions_TargetClassSize = 2,

        staticlocalentry_EAGSSRestrictions_RoomTargetCapacity = 3,

        staticlocalentry_EAGSSRestrictions_FacultyProhibitedStudents = 4,

        staticlocalentry_EAGSSRestrictions_StudentMaxClassesPerTerm = 5,

        /// <summary>
        /// Hidden in the exported type library by the same 0x0040 flag used in the statement copy
        /// enum. .NET code can still read and assign value 6.
        /// </summary>
        [TypeLibVar(0x0040)]
        staticlocalentry_EAGSSRestrictions_StudentMultiTermEnrollmentAcrossSections = 6,
    }

    [Guid("E570A4E6-423D-435C-910E-038F8B76D77D")]
    public enum ESTL_EAGSSScheduleOrder {
        staticlocalentry_EAGSSScheduleOrder_SumRequestPriorities = 1,

        staticlocalentry_EAGSSScheduleOrder_SumCoursePriorities = 2,

        staticlocalentry_EAGSSScheduleOrder_TotalEnrollment = 3,

        staticlocalentry_EAGSSScheduleOrder_NumSingletons = 4,
    }

    [Guid("7D690FDC-9D43-4777-9A0D-9ED51A032E40")]
    public enum ESTL_EAMergeConflictResolution {
        staticlocalentry_EAMergeConflictResolution_DateLastChanged = 1,

        staticlocalentry_EAMergeConflictResolution_ConversionSystem = 2,

        staticlocalentry_EAMergeConflictResolution_NotConversionSystem = 3,
    }

    [Guid("B14F28FF-184E-4DF1-B8C6-BF8C8FC25670")]
    public enum ESTL_EAMergeUsing {
        staticlocalentry_EAMergeUsing_SpecifiedCriteria = 1,

        staticlocalentry_EAMergeUsing_SpecificRecords = 2,
    }

    /// <summary>
    /// This enum has no Guid attribute. The COM identity recorded for it is therefore generated
    /// from its name and assembly instead of being pinned, so renaming it or moving it to another
    /// namespace changes that identity.
    /// </summary>
    public enum ESTL_EANCFacultyFormat {
        staticlocalentry_EANCFacultyFormat_FullName = 1,

        staticlocalentry_EANCFacultyFormat_FirstLast = 2,

        staticlocalentry_EANCFacultyFormat_TitleLast = 3,

        staticlocalentry_EANCFacultyFormat_TitleFirstLastSuffix = 4,

        staticlocalentry_EANCFacultyFormat_TitleLastSuffix = 5,

        staticlocalentry_EANCFacultyFormat_NickLast = 6,
    }

    /// <summary>
    /// Both RunCalculation enums count down from -1. In each, -1 is the specific choice and -2 is
    /// the current one, so the two enums have matching numbers for their Specific and This members.
    /// </summary>
    [Guid("85F0ED1D-EC3E-4BDE-813A-F31372AE7719")]
    public enum ESTL_EARunCalculationSessionThis {
        staticlocalentry_EARunCalculationSessionThis_SpecificSession = -1,

        staticlocalentry_EARunCalculationSessionThis_ThisSession = -2,
    }

    [Guid("12BC275B-516C-45ED-A841-3B9949376116")]
    public enum ESTL_EARunCalculationYearThis {
        staticlocalentry_EARunCalculationYearThis_SpecificYear = -1,

        staticlocalentry_EARunCalculationYearThis_ThisYear = -2,
    }

    [Guid("3081B475-A481-4C6F-8CD4-6F7E13ABE162")]
    public enum ESTL_EAStatusWizardCopyType {
        staticlocalentry_EAStatusWizardCopyType_SpecificValue = 1,

        staticlocalentry_EAStatusWizardCopyType_CopyPrevious = 2,
    }

    /// <summary>
    /// Four choices numbered -1 to -4 in declaration order. Zero, and every positive number,
    /// matches no member here.
    /// </summary>
    [Guid("9575ABC4-FC25-4C23-8F6E-35FB86243439")]
    public enum ESTL_EAStatusWizardDateType {
        staticlocalentry_EAStatusWizardDateType_DoNotUpdate = -1,

        staticlocalentry_EAStatusWizardDateType_ClearField = -2,

        staticlocalentry_EAStatusWizardDateType_CurrentDate = -3,

        staticlocalentry_EAStatusWizardDateType_SpecificDate = -4,
    }

    /// <summary>
    /// GradeApply is -2 here but -3 in the GradeCurrentApply enum that follows, where CurrentGrade
    /// takes -2. Casting -2 from this type to that one yields CurrentGrade, not GradeApply.
    /// </summary>
    [Guid("5856AD3F-2243-45B3-89EC-69D2C44F9B24")]
    public enum ESTL_EAStatusWizardGradeApply {
        staticlocalentry_EAStatusWizardGradeApply_SpecificGrade = -1,

        staticlocalentry_EAStatusWizardGradeApply_GradeApply = -2,
    }

    [Guid("0D379338-4718-4713-B9C2-B9C2DF121E72")]
    public enum ESTL_EAStatusWizardGradeCurrentApply {
        staticlocalentry_EAStatusWizardGradeCurrentApply_SpecificGrade = -1,

        staticlocalentry_EAStatusWizardGradeCurrentApply_CurrentGrade = -2,

        staticlocalentry_EAStatusWizardGradeCurrentApply_GradeApply = -3,
    }

    [Guid("561E1505-7A43-484D-97CB-36C31DFA282F")]
    public enum ESTL_EAStatusWizardGradeProgression {
        staticlocalentry_EAStatusWizardGradeProgression_SpecificGrade = -1,

        staticlocalentry_EAStatusWizardGradeProgression_StudentProgressionGrade = -2,
    }

    [Guid("2863B8DC-5FF6-426E-8838-97FA25629EA9")]
    public enum ESTL_EAStatusWizardItemsType {
        staticlocalentry_EAStatusWizardItemsType_AllItems = -1,

        staticlocalentry_EAStatusWizardItemsType_SpecificChecklistItem = -2,

        staticlocalentry_EAStatusWizardItemsType_ItemsCompletedByCurrent = -3,

        staticlocalentry_EAStatusWizardItemsType_ItemsCompletedBySpecific = -4,
    }

    [Guid("8091195D-E002-46F1-89DE-F7D8D7D54117")]
    public enum ESTL_EAStatusWizardRepcar {
        staticlocalentry_EAStatusWizardRepcar_ReportCard = 1,

        staticlocalentry_EAStatusWizardRepcar_Transcript = 2,
    }

    /// <summary>
    /// This enum and the SetValueBased enum below have the same two member names with their numbers
    /// swapped. BasedOnPromotionSchedule is -1 here and -2 there, and ToValue is -2 here and -1
    /// there. Converting between them by integer cast turns one choice into the other, so
    /// converting by member name keeps the meaning.
    /// </summary>
    [Guid("1C9EE003-1A0F-4F80-84C3-3A0FB8012CC8")]
    public enum ESTL_EAStatusWizardSetBasedValue {
        staticlocalentry_EAStatusWizardSetBasedValue_BasedOnPromotionSchedule = -1,

        staticlocalentry_EAStatusWizardSetBasedValue_ToValue = -2,
    }

    [Guid("55BF20B6-6D02-46F5-8CB4-D8B2B4A44400")]
    public enum ESTL_EAStatusWizardSetDegreeInfoTo {
        staticlocalentry_EAStatusWizardSetDegreeInfoTo_ValuesFromApplicantRecord = -1,

        staticlocalentry_EAStatusWizardSetDegreeInfoTo_Specificvalue = -2,
    }

    /// <summary>
    /// Counterpart of the SetBasedValue enum above, with the numbers reversed. ToValue is -1 here.
    /// </summary>
    [Guid("A3DC670A-0C8F-41A3-A858-7616D585C50E")]
    public enum ESTL_EAStatusWizardSetValueBased {
        staticlocalentry_EAStatusWizardSetValueBased_ToValue = -1,

        staticlocalentry_EAStatusWizardSetValueBased_BasedOnPromotionSchedule = -2,
    }

    [Guid("3C3253E0-3521-4651-9C17-DA00A243A1AE")]
    public enum ESTL_EAStatusWizardTracksType {
        staticlocalentry_EAStatusWizardTracksType_AllTracks = -1,

        staticlocalentry_EAStatusWizardTracksType_SpecificTrack = -2,

        staticlocalentry_EAStatusWizardTracksType_TracksCompletedByCurrent = -3,

        staticlocalentry_EAStatusWizardTracksType_TracksCompletedBySpecific = -4,
    }

    /// <summary>
    /// In all three year enums, SpecificYear is -1. In the two that follow, ThisYear is also -2 in
    /// both. The number -3, however, means LastYear in one and NextYear in the other.
    /// </summary>
    [Guid("1074924B-EDC6-444C-9B97-457FFAC2D5E6")]
    public enum ESTL_EAStatusWizardYearAll {
        staticlocalentry_EAStatusWizardYearAll_SpecificYear = -1,

        staticlocalentry_EAStatusWizardYearAll_AllYears = -2,
    }

    [Guid("6A6888A6-2FAA-4612-A313-D72550C44729")]
    public enum ESTL_EAStatusWizardYearThisLast {
        staticlocalentry_EAStatusWizardYearThisLast_SpecificYear = -1,

        staticlocalentry_EAStatusWizardYearThisLast_ThisYear = -2,

        staticlocalentry_EAStatusWizardYearThisLast_LastYear = -3,
    }

    /// <summary>
    /// Shares -1 and -2 with the ThisLast enum above, but its -3 is NextYear, so the same integer
    /// points in the opposite direction.
    /// </summary>
    [Guid("ADE9FDC7-1484-4917-9C1B-7C848EFE052E")]
    public enum ESTL_EAStatusWizardYearThisNext {
        staticlocalentry_EAStatusWizardYearThisNext_SpecificYear = -1,

        staticlocalentry_EAStatusWizardYearThisNext_ThisYear = -2,

        staticlocalentry_EAStatusWizardYearThisNext_NextYear = -3,
    }

    [Guid("4A0A1857-E07A-48AE-8C80-9F24BA1694C2")]
    public enum ESTL_EATrackItem_AddWhen {
        staticlocalentry_ItemAddWhen_PreviousItemComplete = 1,

        staticlocalentry_ItemAddWhen_PreviousItemAdded = 2,
    }

    [Guid("7909DD3B-7C9D-4D17-A5B6-E766D344F722")]
    public enum ESTL_EATrackItem_DateOptions {
        staticlocalentry_TrackItemDateOptions_SpecificDate = 1,

        staticlocalentry_TrackItemDateOptions_ItemAddedDate = 2,

        staticlocalentry_TrackItemDateOptions_BasedOnCompletionDate = 3,

        staticlocalentry_TrackItemDateOptions_BasedOnDateAdded = 4,
    }

    [Guid("DDFFF593-7DD3-442C-9DB9-BBF8187B42B7")]
    public enum ESTL_EATrack_ActionDateMode {
        staticlocalentry_ActionDateMode_SpecificDate = 1,

        staticlocalentry_ActionDateMode_CompletedDate = 2,

        staticlocalentry_ActionDateMode_AddedDate = 3,
    }

    /// <summary>
    /// This enum has a single member, so Enum.IsDefined is true only for 1.
    /// </summary>
    [Guid("6D2F178F-E1C8-488F-BE9E-4FEAD1228009")]
    public enum ESTL_EATrack_ApplicantStatusDate {
        staticlocalentry_ApplicantStatusDate_DateCompleted = 1,
    }

    [Guid("636E38C2-4581-42D7-BB2D-B4A1ACC153DE")]
    public enum ESTL_EATrack_TrackCompleteWhen {
        staticlocalentry_TrackCompleteWhen_LastChecklistItemComplete = 1,

        staticlocalentry_TrackCompleteWhen_AllChecklistItemsComplete = 2,
    }

    [Guid("38188F4A-7483-4824-9986-8E6D361ABEED")]
    public enum ESTL_EFTBanksAccountType {
        staticlocalentry_EFTBanksAccountType_Checking = 1,

        staticlocalentry_EFTBanksAccountType_Savings = 2,
    }

    [Guid("6E37B520-88F0-498C-831E-EA55E0B2B640")]
    public enum ESTL_ER2ApprovalRuleTypes {
        staticlocalentry_ApprovalRuleType_WebPurchasing = 1,

        staticlocalentry_ApprovalRuleType_WebInvoicing = 2,
    }

    [Guid("6EE8279D-6908-4BC8-9D4B-EE8E7788A41F")]
    public enum ESTL_ExportCriteria_ActionCompletion {
        staticlocalentry_ActionCompletion_Either = 1,

        staticlocalentry_ActionCompletion_Complete = 2,

        staticlocalentry_ActionCompletion_Incomplete = 3,
    }

    /// <summary>
    /// This enum has no Guid attribute, and its COM identity is generated from its name. Its
    /// members have the same names and numbers as ActionLetterSent below. The member names do not
    /// clash, because each enum scopes its own members. An integer cast from one to the other maps
    /// each member to its same-named counterpart.
    /// </summary>
    public enum ESTL_ExportCriteria_ActionLetter {
        staticlocalentry_ActionLetter_Either = 1,

        staticlocalentry_ActionLetter_Sent = 2,

        staticlocalentry_ActionLetter_NotSent = 3,
    }

    /// <summary>
    /// Same three members and values as ActionLetter above, 1 to 3, but this enum carries a fixed
    /// Guid.
    /// </summary>
    [Guid("F762954E-5085-478D-9C29-BFEE5EEDD200")]
    public enum ESTL_ExportCriteria_ActionLetterSent {
        staticlocalentry_ActionLetter_Either = 1,

        staticlocalentry_ActionLetter_Sent = 2,

        staticlocalentry_ActionLetter_NotSent = 3,
    }

    [Guid("A2D82841-1098-4CEB-89BE-3668E3EF4897")]
    public enum ESTL_ExportCriteria_ParentType {
        staticlocalentry_ParentType_Export = 1,

        staticlocalentry_ParentType_GACD = 2,
    }

    /// <summary>
    /// Filter choices 1 to 3, from all addresses to specified ones.
    /// </summary>
    [Guid("CA47621A-A36D-4EDA-B7CD-AAF2325BAAC1")]
    public enum ESTL_GACD_AddressFilterOptions {
        staticlocalnum_IncludeAddress_All = 1,

        staticlocalnum_IncludeAddress_Primary = 2,

        staticlocalnum_IncludeAddress_Specified = 3,
    }

    [Guid("3EFF8753-28B0-4746-9379-14613AE3688A")]
    public enum ESTL_GenerateAutoPaymentsParentProcesses {
        staticlocalentry_GenerateAutoPaymentsParentProcesses_SpecificRecord = 1,

        staticlocalentry_GenerateAutoPaymentsParentProcesses_Administration = 2,

        staticlocalentry_GenerateAutoPaymentsParentProcesses_Payments = 3,

        staticlocalentry_GenerateAutoPaymentsParentProcesses_Statements = 4,
    }

    [Guid("E2714793-D17E-479E-800C-EBE4C4CB96CD")]
    public enum ESTL_GenerateAutoPaymentsPaymentDates {
        staticlocalentry_GenerateAutoPaymentsPaymentDates_ScheduledDate = 1,

        staticlocalentry_GenerateAutoPaymentsPaymentDates_SpecificDate = 2,
    }

    [Guid("681DF005-7407-4256-B278-8E8693F29D12")]
    public enum ESTL_GenerateAutoPaymentsUnlimitedCriteria {
        staticlocalentry_GenerateAutoPaymentsUnlimitedCriteria_DateThru = 1,

        staticlocalentry_GenerateAutoPaymentsUnlimitedCriteria_NumberTo = 2,
    }

    /// <summary>
    /// Two choices, 1 and 2, for the table entry selection used during import.
    /// </summary>
    [Guid("13367A41-2E29-4FF3-B5EE-FBED944A95CC")]
    public enum ESTL_Import_TableEntrySelection {
        staticlocalnum_ImportTableEntrySelection_Long = 1,

        staticlocalnum_ImportTableEntrySelection_Short = 2,
    }

    [Guid("E0A70A80-AAED-42BC-92A0-3C6C4F8B4D0B")]
    public enum ESTL_IntMatchConfig_TableGroup {
        staticlocalentry_IMC_TableGroup_Records = 1,

        staticlocalentry_IMC_TableGroup_Addresses = 2,

        staticlocalentry_IMC_TableGroup_Addressoptions = 3,
    }

    [Guid("0457BB36-5813-4688-874A-457500BB4804")]
    public enum ESTL_IntMatchConfig_Type {
        staticlocalentry_IMC_Type_People = 1,

        staticlocalentry_IMC_Type_Organizations = 2,

        staticlocalentry_IMC_Type_Addresses = 3,
    }

    /// <summary>
    /// Shares names with the CreateManualCheckProcess payment date enum, but the numbers differ.
    /// PayDate takes 2 here, so PeriodEndDate is 3 and SpecificDate is 4, against 2 and 3 there.
    /// </summary>
    [Guid("420D047C-29D4-4967-B4A4-1D2BE5C0C55C")]
    public enum ESTL_PY7PaymentDates {
        staticentry_PY7PaymentDates_Today = 1,

        staticentry_PY7PaymentDates_PayDate = 2,

        staticentry_PY7PaymentDates_PeriodEndDate = 3,

        staticentry_PY7PaymentDates_SpecificDate = 4,
    }

    /// <summary>
    /// Eight sort keys numbered 1 to 8. Each is a single choice, and the values are not meant to be
    /// combined.
    /// </summary>
    [Guid("0ABED302-4F8D-471B-A5E8-9FA5B8EE15BC")]
    public enum ESTL_PY7PaymentSortTypes {
        staticentry_PY7PaymentSortTypes_EmpLastName = 1,

        staticentry_PY7PaymentSortTypes_EmpFirstName = 2,

        staticentry_PY7PaymentSortTypes_EmpMidName = 3,

        staticentry_PY7PaymentSortTypes_EmpID = 4,

        staticentry_PY7PaymentSortTypes_EmpSSN = 5,

        staticentry_PY7PaymentSortTypes_EmpPriDep = 6,

        staticentry_PY7PaymentSortTypes_EmpSupervisor = 7,

        staticentry_PY7PaymentSortTypes_CheckAmount = 8,
    }

    /// <summary>
    /// Same status names and values, 1 to 3, as the EA checklist enum earlier.
    /// </summary>
    [Guid("B0DF067B-3836-41C3-A178-78619049E24E")]
    public enum ESTL_PYChecklistItem_StatusOptions {
        staticlocalentry_PYChecklistItem_Pending = 1,

        staticlocalentry_PYChecklistItem_Complete = 2,

        staticlocalentry_PYChecklistItem_Waived = 3,
    }

    [Guid("6105F6E0-689C-457D-B59A-53FD45DA0428")]
    public enum ESTL_SBCopyBillingItemChangeScheduleDates {
        staticlocalentry_SBCopyBillingItemChangeScheduleDates_PreviousWeekday = 1,

        staticlocalentry_SBCopyBillingItemChangeScheduleDates_NextWeekday = 2,
    }

    /// <summary>
    /// This enum has a single member, value 1, so any other integer stored in it has no name.
    /// </summary>
    [Guid("35814051-F1C4-4039-A44B-E7A328C12FD3")]
    public enum ESTL_SBFinAidImpImportFrom {
        staticlocalentry_SBFinAidImpImportFrom_PowerFAIDS = 1,
    }

    [Guid("2EB74ED5-59EA-418E-A86E-76670E65E2B4")]
    public enum ESTL_SBFinAidImpImportWhat {
        staticlocalentry_SBFinAidImpImportWhat_AnticipatedAid = 1,

        staticlocalentry_SBFinAidImpImportWhat_StandardDisbursements = 2,

        staticlocalentry_SBFinAidImpImportWhat_ExpandedDisbursements = 3,
    }

    [Guid("45FDF2DA-46BA-4062-9437-4590BEFDCCCD")]
    public enum ESTL_SBFinAidImpMatchUsing {
        staticlocalentry_SBFinAidImpMatchUsing_StudentID = 1,

        staticlocalentry_SBFinAidImpMatchUsing_SSN = 2,

        staticlocalentry_SBFinAidImpMatchUsing_StudentName = 3,
    }

    [Guid("EF40EFC5-E68C-4B09-91D8-D0BE1488AF05")]
    public enum ESTL_SBFinAidImpPreviewStatus {
        staticlocalentry_SBFinAidImpPreviewStatus_NoMatch = 1,

        staticlocalentry_SBFinAidImpPreviewStatus_Update = 2,

        staticlocalentry_SBFinAidImpPreviewStatus_Multiple = 3,
    }

    [Guid("A9C1D1FB-BD40-4C24-90D5-B7558A45ED6E")]
    public enum ESTL_SBFinAidImpTransactionDate {
        staticlocalentry_SBFinAidImpTransactionDate_Today = 1,

        staticlocalentry_SBFinAidImpTransactionDate_SpecificDate = 2,

        staticlocalentry_SBFinAidImpTransactionDate_FileCreateDate = 3,
    }

    /// <summary>
    /// This enum has only one member, -1. Enum.IsDefined returns true for -1 alone, and any other
    /// number, including 0, falls outside the named set.
    /// </summary>
    [Guid("9F1DE2DB-BF8E-478F-8249-3C292922317B")]
    public enum ESTL_SBFinancialAidSessionAll {
        staticlocalentry_SBFinancialAidSessionAll_AllSessions = -1,
    }

    /// <summary>
    /// Six file types numbered 1 to 6 with no gaps. A new layout appended at the end would take 7.
    /// </summary>
    [Guid("72FC13A5-35BD-4472-9AB8-2733E40624A8")]
    public enum ESTL_SBTMSImportFileTypes {
        staticlocalentry_SBTMSImportFileType_DefaultTransactionLayout = 1,

        staticlocalentry_SBTMSImportFileType_AcademicManagementSystems = 2,

        staticlocalentry_SBTMSImportFileType_FACTSTuitionManagement = 3,

        staticlocalentry_SBTMSImportFileType_KeyEducationResources = 4,

        staticlocalentry_SBTMSImportFileType_TutionManagementSystems = 5,

        staticlocalentry_SBTMSImportFileType_SMART = 6,
    }

    /// <summary>
    /// A bit mask in which each member owns one bit, from 0x0001 up to 0x0020. A value can name
    /// several users at once. For example, SIGNATURE_USEDBY_AP | SIGNATURE_USEDBY_AR is 0x0009.
    /// Membership is tested with (mask &amp; SIGNATURE_USEDBY_PY) != 0. There is no Flags
    /// attribute, so ToString on 0x0009 returns "9" rather than the member names.
    /// </summary>
    [Guid("D96C24D1-EA6F-11D4-9328-00C04F231689")]
    public enum ESIGNATUREUSEDBYMASK {
        SIGNATURE_USEDBY_AP = 0x0001,

        SIGNATURE_USEDBY_PO = 0x0002,

        SIGNATURE_USEDBY_PY = 0x0004,

        SIGNATURE_USEDBY_AR = 0x0008,

        SIGNATURE_USEDBY_CR = 0x0010,

        /// <summary>
        /// The highest bit in use. All six members together give 0x003F, which is 63. A seventh
        /// member would need 0x0040 to stay on its own bit.
        /// </summary>
        SIGNATURE_USEDBY_SB = 0x0020,
    }
}
