/*
 * Declares integer-backed enumerations that give fixed numeric codes to report parameters,
 * criteria entries, form controls, sort options, events, export settings, filter and font fields,
 * and formatting options. Most carry a GuidAttribute, which fixes the type's identity for COM
 * interop. Each declares an explicit int underlying type, so every member is a 32-bit code and
 * that number is what crosses the interop boundary. Several families come in pairs: a
 * SpecificParams enum with positive indexes and a Criteria enum with negative ones. Within a pair
 * the two values are sometimes exact negations by name and sometimes not. No methods or state live
 * here; the numbers themselves are the contract.
 */
namespace NORLETEC
{
    /// <summary>
    /// Twelve parameter indexes numbered 1 to 12 without gaps. 0 is not a member, so
    /// default(Ebbrep_CurrencyRevaluation_SpecificParams) is an unnamed value and Enum.IsDefined
    /// reports false for it.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("51C1C743-B85A-4294-A111-0AE3B5E397F3")]
    public enum Ebbrep_CurrencyRevaluation_SpecificParams : int
    {
        
        gartadex_CurrencyRevaluation_RevalueType = 1,
        
        gartadex_CurrencyRevaluation_RevalueDate = 2,
        
        gartadex_CurrencyRevaluation_CurrencyType = 3,
        
        gartadex_CurrencyRevaluation_Subsidiaries = 4,
        
        gartadex_CurrencyRevaluation_AccountCodes = 5,
        
        gartadex_CurrencyRevaluation_Accounts = 6,
        
        gartadex_CurrencyRevaluation_Categories = 7,
        
        gartadex_CurrencyRevaluation_Funds = 8,
        
        gartadex_CurrencyRevaluation_AccountAttributes = 9,
        
        gartadex_CurrencyRevaluation_Preview = 10,
        
        gartadex_CurrencyRevaluation_Batches = 11,
        
        gartadex_CurrencyRevaluation_AcctSegments = 12,
    }
    
    /// <summary>
    /// Three export parameter indexes, 1 to 3. As with most enums here, 0 is left unnamed, so an
    /// uninitialized field of this type holds no listed member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("984DE375-8F06-4F44-8490-22B47C1337CF")]
    public enum Ebbrep_CustomExport_SpecificParams : int
    {
        
        gartadex_CustomExport_ExportID = 1,
        
        gartadex_CustomExport_RPT = 2,
        
        gartadex_CustomExport_RefreshExport = 3,
    }
    
    /// <summary>
    /// Unlike most enums here, numbering starts at 0. So default(Ebbrep_DateOrderOptions) and any
    /// zero-initialized field or array slot read as YMD rather than as an unnamed value. Each name
    /// spells the order of year, month and day: DMY = 1 means day, then month, then year.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F51D9B5B-345C-4BE0-8729-A4ADA2FFCC66")]
    public enum Ebbrep_DateOrderOptions : int
    {
        
        gartadex_DateOrderOptions_YMD = 0,
        
        gartadex_DateOrderOptions_DMY = 1,
        
        gartadex_DateOrderOptions_MDY = 2,
    }
    
    /// <summary>
    /// Seven control identifiers, 1 to 7. The academic year, session and term controls follow at 5
    /// to 7, after the four combo, start, end and check box entries at 1 to 4.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("00C1CDEB-CDCB-44BC-B53C-553CC6D89B23")]
    public enum Ebbrep_DateRangeObjects_EA : int
    {
        
        gartadex_DateRangeObject_EA_Combo = 1,
        
        gartadex_DateRangeObject_EA_StartDate = 2,
        
        gartadex_DateRangeObject_EA_EndDate = 3,
        
        gartadex_DateRangeObject_EA_CheckBox = 4,
        
        gartadex_DateRangeObject_EA_AcademicYear = 5,
        
        gartadex_DateRangeObject_EA_Session = 6,
        
        gartadex_DateRangeObject_EA_Term = 7,
    }
    
    /// <summary>
    /// Criteria entries of mixed sign: ReportName and OutputQuery are positive (1 and 2), while the
    /// remaining twelve run from -1 down to -12. The negative values do not mirror
    /// Ebbrep_DepositReports_SpecificParams. PostDate is -1 here but PostDateType is 7 there, so a
    /// criteria code cannot be turned into a parameter index by negation.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("EAE4C79D-8579-47A0-8A48-E3AEDED8D1EB")]
    public enum Ebbrep_DepositReports_Criteria : int
    {
        
        gartadex_DepositReports_Criteria_ReportName = 1,
        
        gartadex_DepositReports_Criteria_OutputQuery = 2,
        
        /// <summary>
        /// First of the negative codes. Numbering restarts at -1 after the two positive entries, so
        /// -1 and 1 in this enum mean different things (PostDate and ReportName).
        /// </summary>
        gartadex_DepositReports_Criteria_PostDate = -1,
        
        gartadex_DepositReports_Criteria_DepositDate = -2,
        
        gartadex_DepositReports_Criteria_EnteredOnDate = -3,
        
        gartadex_DepositReports_Criteria_DepositNumberRange = -4,
        
        gartadex_DepositReports_Criteria_IncludeAmounts = -5,
        
        gartadex_DepositReports_Criteria_IncludeAmountsValue = -6,
        
        gartadex_DepositReports_Criteria_SystemsToInclude = -7,
        
        gartadex_DepositReports_Criteria_Deposits = -8,
        
        gartadex_DepositReports_Criteria_PostStatus = -9,
        
        gartadex_DepositReports_Criteria_BankAccounts = -10,
        
        gartadex_DepositReports_Criteria_UpdateDeposits = -11,
        
        gartadex_DepositReports_Criteria_CloseDeposit = -12,
    }
    
    /// <summary>
    /// Control identifiers 1 to 18. Values 1 to 11 follow the same order and meaning by name as
    /// Ebbrep_DepositReports_SpecificParams, but from 12 on the two diverge. UpdateDeposits is 12
    /// here and 17 there, and IncludeAmounts is 14 here and 12 there. A cast between the two enums
    /// keeps the name only for 1 to 11.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("416FC374-54F5-4DEC-B66B-B365DB8377DF")]
    public enum Ebbrep_DepositReports_GenTabControls : int
    {
        
        gartadex_DepositReports_GenTabControls_DateCombo_Deposit = 1,
        
        gartadex_DepositReports_GenTabControls_StartDate_Deposit = 2,
        
        gartadex_DepositReports_GenTabControls_EndDate_Deposit = 3,
        
        gartadex_DepositReports_GenTabControls_DateCombo_EnteredOn = 4,
        
        gartadex_DepositReports_GenTabControls_StartDate_EnteredOn = 5,
        
        gartadex_DepositReports_GenTabControls_EndDate_EnteredOn = 6,
        
        gartadex_DepositReports_GenTabControls_DateCombo_Post = 7,
        
        gartadex_DepositReports_GenTabControls_StartDate_Post = 8,
        
        gartadex_DepositReports_GenTabControls_EndDate_Post = 9,
        
        gartadex_DepositReports_GenTabControls_DepositNumberFrom = 10,
        
        gartadex_DepositReports_GenTabControls_DepositNumberTo = 11,
        
        gartadex_DepositReports_GenTabControls_UpdateDeposits = 12,
        
        /// <summary>
        /// CloseDeposit is 13 here, 18 in the specific parameters and -12 among the criteria codes,
        /// so the three enums must be mapped member by member.
        /// </summary>
        gartadex_DepositReports_GenTabControls_CloseDeposit = 13,
        
        gartadex_DepositReports_GenTabControls_IncludeAmounts = 14,
        
        gartadex_DepositReports_GenTabControls_IncludeAmountsValue = 15,
        
        gartadex_DepositReports_GenTabControls_IncludeAR = 16,
        
        gartadex_DepositReports_GenTabControls_IncludeCR = 17,
        
        gartadex_DepositReports_GenTabControls_IncludeSB = 18,
    }
    
    /// <summary>
    /// Sort choices 1 to 6 with no duplicates. No member is 0, so an unset sort option matches none
    /// of these.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("1879A7FF-69F1-4BF4-9E00-8C64803F4D94")]
    public enum Ebbrep_DepositReports_SortOptions : int
    {
        
        gartadex_DepositReports_SortOption_DepositNumber = 1,
        
        gartadex_DepositReports_SortOption_PayerName = 2,
        
        gartadex_DepositReports_SortOption_BankAccount = 3,
        
        gartadex_DepositReports_SortOption_DepositDate = 4,
        
        gartadex_DepositReports_SortOption_DateEntered = 5,
        
        gartadex_DepositReports_SortOption_System = 6,
    }
    
    /// <summary>
    /// Twenty-two parameter indexes, 1 to 22. The three date filters each take three consecutive
    /// values (type, start, end): deposit date at 1 to 3, entered-on date at 4 to 6 and post date
    /// at 7 to 9.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F7BA9465-398A-47C7-9DF9-00797DFA25BC")]
    public enum Ebbrep_DepositReports_SpecificParams : int
    {
        
        gartadex_DepositReports_DepositDateType = 1,
        
        gartadex_DepositReports_DepositStartDate = 2,
        
        gartadex_DepositReports_DepositEndDate = 3,
        
        gartadex_DepositReports_EnteredOnDateType = 4,
        
        gartadex_DepositReports_EnteredOnStartDate = 5,
        
        gartadex_DepositReports_EnteredOnEndDate = 6,
        
        gartadex_DepositReports_PostDateType = 7,
        
        gartadex_DepositReports_PostStartDate = 8,
        
        gartadex_DepositReports_PostEndDate = 9,
        
        gartadex_DepositReports_DepositNumberFrom = 10,
        
        gartadex_DepositReports_DepositNumberTo = 11,
        
        /// <summary>
        /// The include options start at 12 here but at 14 in Ebbrep_DepositReports_GenTabControls.
        /// That enum places UpdateDeposits and CloseDeposit at 12 and 13 first, while this one puts
        /// them last at 17 and 18.
        /// </summary>
        gartadex_DepositReports_IncludeAmounts = 12,
        
        gartadex_DepositReports_IncludeAmountsValue = 13,
        
        gartadex_DepositReports_IncludeAR = 14,
        
        gartadex_DepositReports_IncludeCR = 15,
        
        gartadex_DepositReports_IncludeSB = 16,
        
        gartadex_DepositReports_UpdateDeposits = 17,
        
        gartadex_DepositReports_CloseDeposit = 18,
        
        gartadex_DepositReports_ShowPaymentMethods = 19,
        
        gartadex_DepositReports_Characteristics = 20,
        
        gartadex_DepositReports_SeperatePagePerMethod = 21,
        
        gartadex_DepositReports_SeperatePagePerDeposit = 22,
    }
    
    /// <summary>
    /// Two values, 1 and 2, for showing invoices before or after creating them. 0 is not named.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("50425591-35A4-11D5-A68F-00C04F0258E0")]
    public enum Ebbrep_DisplayInvoices : int
    {
        
        gartadex_DisplayInvoices_BeforeCreating = 1,
        
        gartadex_DisplayInvoices_AfterCreating = 2,
    }
    
    /// <summary>
    /// Both members are negative (-1 and -2). 0 and every positive value are unnamed in this enum.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("C812D495-3D9E-4123-A902-173314A5C498")]
    public enum Ebbrep_DynamicCategories : int
    {
        
        gartadex_Category_Attributes = -1,
        
        gartadex_Category_PhoneTypes = -2,
    }
    
    /// <summary>
    /// Twelve address option indexes, 1 to 12 without gaps. ValidateAsOf (3) and ValidateAsOfDate
    /// (4) are separate entries, as are NoAddressFound (7) and NoAddressUse (8).
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0F8FEBD7-0B1A-49B3-B138-8B2B272488D3")]
    public enum Ebbrep_EAAddress : int
    {
        
        gartadex_EAAddress_MailTo = 1,
        
        gartadex_EAAddress_IncludeOrgName = 2,
        
        gartadex_EAAddress_ValidateAsOf = 3,
        
        gartadex_EAAddress_ValidateAsOfDate = 4,
        
        gartadex_EAAddress_ConsiderSeasonal = 5,
        
        gartadex_EAAddress_ConsiderTypes = 6,
        
        gartadex_EAAddress_NoAddressFound = 7,
        
        gartadex_EAAddress_NoAddressUse = 8,

        gartadex_EAAddress_AddressAttributes = 9,

        gartadex_EAAddress_UseAddressFrom = 10,

        gartadex_EAAddress_ShowAddress = 11,

        gartadex_EAAddress_CheckOtherAddressFirst = 12
    }
    
    /// <summary>
    /// Criteria codes -1 to -9. Each is the exact negation of the same-named member of
    /// Ebbrep_EACopyCourseInfo_SpecificParams: CopyFromSession is -3 here and 3 there. For these
    /// nine, negating the int value converts between the two enums.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("00A5E90F-3136-4AFF-BC9F-F5EC05A585F9")]
    public enum Ebbrep_EACopyCourseInfo_Criteria : int
    {
        
        gartadex_EACopyCourseInfo_Criteria_School = -1,
        
        gartadex_EACopyCourseInfo_Criteria_CopyFromYear = -2,
        
        gartadex_EACopyCourseInfo_Criteria_CopyFromSession = -3,
        
        gartadex_EACopyCourseInfo_Criteria_CopytoYear = -4,
        
        gartadex_EACopyCourseInfo_Criteria_CopytoSession = -5,
        
        gartadex_EACopyCourseInfo_Criteria_CourseFilterDesc = -6,
        
        gartadex_EACopyCourseInfo_Criteria_CourseTypeFilterDesc = -7,
        
        gartadex_EACopyCourseInfo_Criteria_CourseDepartmentFilterDesc = -8,
        
        gartadex_EACopyCourseInfo_Criteria_CourseAttributeFilterDesc = -9,
    }
    
    /// <summary>
    /// Parameter indexes 1 to 13. Values 1 to 9 pair by name with the negative criteria codes,
    /// while 10 to 13 have no criteria counterpart.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("071AA0FD-DD60-48D2-80F3-A67306A2BB5D")]
    public enum Ebbrep_EACopyCourseInfo_SpecificParams : int
    {
        
        gartadex_EACopyCourseInfo_School = 1,
        
        gartadex_EACopyCourseInfo_CopyFromYear = 2,
        
        gartadex_EACopyCourseInfo_CopyFromSession = 3,
        
        gartadex_EACopyCourseInfo_CopytoYear = 4,
        
        gartadex_EACopyCourseInfo_CopytoSession = 5,
        
        gartadex_EACopyCourseInfo_CourseFilterDesc = 6,
        
        gartadex_EACopyCourseInfo_CourseTypeFilterDesc = 7,
        
        gartadex_EACopyCourseInfo_CourseDepartmentFilterDesc = 8,
        
        gartadex_EACopyCourseInfo_CourseAttributeFilterDesc = 9,
        
        /// <summary>
        /// From here on the values have no negative twin in Ebbrep_EACopyCourseInfo_Criteria, whose
        /// lowest member is -9.
        /// </summary>
        gartadex_EACopyCourseInfo_Precopying = 10,
        
        gartadex_EACopyCourseInfo_ShowRestrictionColumn = 11,
        
        gartadex_EACopyCourseInfo_ShowGradeInfoColumn = 12,
        
        gartadex_EACopyCourseInfo_ShowBIColumn = 13,
    }
    
    /// <summary>
    /// Criteria codes -1 to -20, each the negation of its same-named member in
    /// Ebbrep_EACopyResLifeInfo_SpecificParams. For example, Criteria_CopyMealPlan is -11 and
    /// CopyMealPlan is 11.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B00B4F66-07DF-43FE-983C-F3BF5CD680AB")]
    public enum Ebbrep_EACopyResLifeInfo_Criteria : int
    {
        
        gartadex_EACopyResLifeInfo_Criteria_CopyFrom = -1,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyFromSchool = -2,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyFromYear = -3,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyFromSession = -4,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyTo = -5,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyToSchool = -6,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyToYear = -7,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyToSession = -8,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyInclude = -9,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyHousingInfo = -10,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyMealPlan = -11,
        
        gartadex_EACopyResLifeInfo_Criteria_CopyMailbox = -12,
        
        gartadex_EACopyResLifeInfo_Criteria_StudentFilterDesc = -13,
        
        gartadex_EACopyResLifeInfo_Criteria_CurrentStudentStatusesFilterDesc = -14,
        
        gartadex_EACopyResLifeInfo_Criteria_CurrentGradeFilterDesc = -15,
        
        gartadex_EACopyResLifeInfo_Criteria_BoardTypeFilterDesc = -16,
        
        gartadex_EACopyResLifeInfo_Criteria_StudentAttributesFilterDesc = -17,
        
        gartadex_EACopyResLifeInfo_Criteria_ResidencesFilterDesc = -18,
        
        gartadex_EACopyResLifeInfo_Criteria_ResidenceHallsFilterDesc = -19,
        
        gartadex_EACopyResLifeInfo_Criteria_MealPlansFilterDesc = -20,
    }
    
    /// <summary>
    /// Parameter indexes 1 to 24. Values 1 to 20 mirror the criteria codes by absolute value, and
    /// 21 to 24 exist only here.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A5A3A366-D490-4F35-BCD4-6C255DDF790E")]
    public enum Ebbrep_EACopyResLifeInfo_SpecificParams : int
    {
        
        gartadex_EACopyResLifeInfo_CopyFrom = 1,
        
        gartadex_EACopyResLifeInfo_CopyFromSchool = 2,
        
        gartadex_EACopyResLifeInfo_CopyFromYear = 3,
        
        gartadex_EACopyResLifeInfo_CopyFromSession = 4,
        
        gartadex_EACopyResLifeInfo_CopyTo = 5,
        
        gartadex_EACopyResLifeInfo_CopyToSchool = 6,
        
        gartadex_EACopyResLifeInfo_CopyToYear = 7,
        
        gartadex_EACopyResLifeInfo_CopyToSession = 8,
        
        gartadex_EACopyResLifeInfo_CopyInclude = 9,
        
        gartadex_EACopyResLifeInfo_CopyHousingInfo = 10,
        
        gartadex_EACopyResLifeInfo_CopyMealPlan = 11,
        
        gartadex_EACopyResLifeInfo_CopyMailbox = 12,
        
        gartadex_EACopyResLifeInfo_StudentFilterDesc = 13,
        
        gartadex_EACopyResLifeInfo_CurrentStudentStatusesFilterDesc = 14,
        
        gartadex_EACopyResLifeInfo_CurrentGradeFilterDesc = 15,
        
        gartadex_EACopyResLifeInfo_BoardTypeFilterDesc = 16,
        
        gartadex_EACopyResLifeInfo_StudentAttributesFilterDesc = 17,
        
        gartadex_EACopyResLifeInfo_ResidencesFilterDesc = 18,
        
        gartadex_EACopyResLifeInfo_ResidenceHallsFilterDesc = 19,
        
        gartadex_EACopyResLifeInfo_MealPlansFilterDesc = 20,
        
        /// <summary>
        /// Precopying is 21, one past the last mirrored value, so Ebbrep_EACopyResLifeInfo_Criteria
        /// has no -21 member to match it.
        /// </summary>
        gartadex_EACopyResLifeInfo_Precopying = 21,
        
        gartadex_EACopyResLifeInfo_ShowHousingInfoColumn = 22,
        
        gartadex_EACopyResLifeInfo_ShowMailboxColumn = 23,
        
        gartadex_EACopyResLifeInfo_ShowMealPlanColumn = 24,
    }
    
    /// <summary>
    /// Criteria codes -1 to -12. Only -1 to -7 are the negation of the same-named entry in
    /// Ebbrep_EAPostFAWeb_SpecificParams; from ClassFilterDesc on, the two are offset by one.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6413F8B9-71A0-4EC9-BEFF-325C6B121C26")]
    public enum Ebbrep_EAPostFAWeb_Criteria : int
    {
        
        gartadex_EAPostFAWeb_Criteria_School = -1,
        
        gartadex_EAPostFAWeb_Criteria_Year = -2,
        
        gartadex_EAPostFAWeb_Criteria_Session = -3,
        
        gartadex_EAPostFAWeb_Criteria_CourseFilterDesc = -4,
        
        gartadex_EAPostFAWeb_Criteria_CourseTypeFilterDesc = -5,
        
        gartadex_EAPostFAWeb_Criteria_CourseDepartmentFilterDesc = -6,
        
        gartadex_EAPostFAWeb_Criteria_CourseAttributeFilterDesc = -7,
        
        /// <summary>
        /// ClassFilterDesc is -8 here but 9 in the specific parameters, because Preposting takes 8
        /// there. Negating -8 therefore gives Preposting, not ClassFilterDesc. The same one-step
        /// shift holds through FacultyAttributeFilterDesc, which is -12 here and 13 there.
        /// </summary>
        gartadex_EAPostFAWeb_Criteria_ClassFilterDesc = -8,
        
        gartadex_EAPostFAWeb_Criteria_ClassAttributeFilterDesc = -9,
        
        gartadex_EAPostFAWeb_Criteria_FacultyFilterDesc = -10,
        
        gartadex_EAPostFAWeb_Criteria_FacultyDepartmentFilterDesc = -11,
        
        gartadex_EAPostFAWeb_Criteria_FacultyAttributeFilterDesc = -12,
    }
    
    /// <summary>
    /// Parameter indexes 1 to 13, with Preposting at 8 between the course filter descriptions (4 to
    /// 7) and the class filter descriptions (9 and 10).
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("16981967-ABCC-4C62-8FE8-07D6E101F4E9")]
    public enum Ebbrep_EAPostFAWeb_SpecificParams : int
    {
        
        gartadex_EAPostFAWeb_School = 1,
        
        gartadex_EAPostFAWeb_Year = 2,
        
        gartadex_EAPostFAWeb_Session = 3,
        
        gartadex_EAPostFAWeb_CourseFilterDesc = 4,
        
        gartadex_EAPostFAWeb_CourseTypeFilterDesc = 5,
        
        gartadex_EAPostFAWeb_CourseDepartmentFilterDesc = 6,
        
        gartadex_EAPostFAWeb_CourseAttributeFilterDesc = 7,
        
        /// <summary>
        /// Value 8 has no matching criteria code, and it pushes every later member one above the
        /// absolute value of its criteria code.
        /// </summary>
        gartadex_EAPostFAWeb__Preposting = 8,
        
        gartadex_EAPostFAWeb_ClassFilterDesc = 9,
        
        gartadex_EAPostFAWeb_ClassAttributeFilterDesc = 10,
        
        gartadex_EAPostFAWeb_FacultyFilterDesc = 11,
        
        gartadex_EAPostFAWeb_FacultyDepartmentFilterDesc = 12,
        
        gartadex_EAPostFAWeb_FacultyAttributeFilterDesc = 13,
    }
    
    /// <summary>
    /// Nine relationship filters, 1 to 9. Members 6 to 9 repeat four of 1 to 4 for siblings, each
    /// exactly five above its counterpart. For example, Sibling_EmergencyContacts is 6 = 1 + 5 and
    /// Sibling_Transcripts is 9 = 4 + 5. Spouses (5) has no sibling entry.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E0B273EB-A31A-4270-9F77-07A0FFA17707")]
    public enum Ebbrep_EARelationshipFilter : int
    {
        
        gartadex_EARelationshipFilter_EmergencyContacts = 1,
        
        gartadex_EARelationshipFilter_ReportCards = 2,
        
        gartadex_EARelationshipFilter_LivesWith = 3,
        
        gartadex_EARelationshipFilter_Transcripts = 4,
        
        gartadex_EARelationshipFilter_Spouses = 5,
        
        gartadex_EARelationshipFilter_Sibling_EmergencyContacts = 6,
        
        gartadex_EARelationshipFilter_Sibling_ReportCards = 7,
        
        gartadex_EARelationshipFilter_Sibling_LivesWith = 8,
        
        gartadex_EARelationshipFilter_Sibling_Transcripts = 9,
    }

    /// <summary>
    /// Row option codes in which two pairs share values: rowEachContact equals
    /// rowCombineSpouseLabels (7), and rowOrgNameWhereNoContact equals rowCombineSameRelated (8).
    /// C# allows this, but each pair is the same value at run time. A switch cannot list both as
    /// case labels, and Enum.GetName or ToString may return either name for 7 or 8.
    /// </summary>
    public enum Ebbrep_ERowTypes : int
    {
        
        rowOmitPunctuation = 1, 
        
        rowAllCaps = 2,
        
        rowNumLinesToSkip = 3,
        
        rowNumSpacesToInclude = 4,
        
        rowTotalNumOfLabels = 5,
        
        rowMessageOnSameLineAs = 6,
        
        rowCombineSpouseLabels = 7,
        
        rowCombineSameRelated = 8,
        
        /// <summary>
        /// Value 7 again, so comparing this member with rowCombineSpouseLabels yields true;
        /// equality checks cannot tell the two apart.
        /// </summary>
        rowEachContact = 7,
        
        /// <summary>
        /// Value 8 again, equal to rowCombineSameRelated.
        /// </summary>
        rowOrgNameWhereNoContact = 8,
    }
    
    /// <summary>
    /// A single parameter index, 1; 0 is unnamed.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6EEAEEAB-185F-40BF-831C-F43CCE75C905")]
    public enum Ebbrep_EmployeeProfile_SpecificParams : int
    {
        
        gartadex_EmployeeProfile_ControlReportID = 1,
    }
    
    /// <summary>
    /// Thirteen parameter indexes, 1 to 13. The two date filters each take three consecutive values
    /// (type, start, end): PO dates at 1 to 3 and post dates at 4 to 6. The GT-prefixed ShowDist
    /// and Characteristics at 11 and 12 are separate entries from the plain ones at 9 and 10.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("EB2C46B2-7440-4452-97AA-CF2A710C6355")]
    public enum Ebbrep_Encumbrance_SpecificParams : int
    {
        
        gartadex_Encumbrance_PODateType = 1,
        
        gartadex_Encumbrance_POStartDate = 2,
        
        gartadex_Encumbrance_POEndDate = 3,
        
        gartadex_Encumbrance_PostDateType = 4,
        
        gartadex_Encumbrance_PostStartDate = 5,
        
        gartadex_Encumbrance_PostEndDate = 6,
        
        gartadex_Encumbrance_ShowAccountSummary = 7,
        
        gartadex_Encumbrance_IncludeZeroBalance = 8,
        
        gartadex_Encumbrance_ShowDist = 9,
        
        gartadex_Encumbrance_Characteristics = 10,
        
        gartadex_Encumbrance_GTShowDist = 11,
        
        gartadex_Encumbrance_GTCharacteristics = 12,
        
        gartadex_Encumbrance_ShowCharacteristicInMainReportBody = 13,
    }
    
    /// <summary>
    /// Event codes 1 to 18, with no gaps and no duplicates. 0 is unnamed, so a switch over this
    /// type that receives 0 has no matching member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("C6637B93-04BD-11D3-BCE8-00E0290E10D2")]
    public enum Ebbrep_Event : int
    {
        
        gartadex_Event_Mail_LabelsPrintedOK = 1,
        
        gartadex_Event_Mail_CardsPrintedOK = 2,
        
        gartadex_Event_Mail_EnvelopesPrintedOK = 3,
        
        gartadex_Event_Mail_1099FormsPrintedOK = 4,
        
        gartadex_Event_Mail_PurchaseOrdersPrintedOK = 5,
        
        gartadex_Event_Mail_UpdatePOStatus = 6,
        
        gartadex_Event_Mail_Update1099Status = 7,
        
        gartadex_Event_Mail_InsertCorrectPaper = 8,
        
        gartadex_Event_Mail_NoTruncationsFound = 9,
        
        gartadex_Event_Mail_OverwriteExistingQuery = 10,
        
        gartadex_Event_Mail_ShowExportUI = 11,
        
        gartadex_Event_Mail_NoRecordsMeetCriteria = 12,
        
        gartadex_Event_Mail_GenericMessage = 13,
        
        gartadex_Event_Mail_UpdateAttributes = 14,
        
        gartadex_Event_Mail_ShowUpdateForm = 15,
        
        gartadex_Event_Mail_UpdateAll = 16,
        
        gartadex_Event_Mail_FormsPrintedOK = 17,
        
        gartadex_Event_Mail_UpdateStatus = 18,
    }
    
    /// <summary>
    /// Export parameter indexes 1 to 7 without gaps; 0 is unnamed.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("477EF436-C6E8-4567-8601-D5A40E679877")]
    public enum Ebbrep_ExportParamters : int
    {
        
        gartadex_Export_FileName = 1,
        
        gartadex_Export_ExportType = 2,
        
        gartadex_Export_IncludeHeader = 3,
        
        gartadex_Export_Separator = 4,
        
        gartadex_Export_Quote = 5,
        
        gartadex_Export_RunControlRpt = 6,
        
        gartadex_Export_PreviewControlReport = 7,
    }
    
    /// <summary>
    /// Five parameter indexes, 1 to 5, with no duplicates.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("220949CA-C81D-4A8E-A024-83AF66C7AC2B")]
    public enum Ebbrep_FastControl_SpecificParams : int
    {
        
        gartadex_FastControl_TotalCommittedRecords = 1,
        
        gartadex_FastControl_TotalExceptions = 2,
        
        gartadex_FastControl_QueryName = 3,
        
        gartadex_FastControl_ElapsedTime = 4,
        
        gartadex_FastControl_ReferenceNumber = 5,
    }
    
    /// <summary>
    /// Members here share values heavily. Message and both Text entries equal 18; both Value
    /// entries, NumRecordsToExport, OrderByField and OrderByDir equal 11; StartDate and EndDate
    /// equal 16; and UseShortDescription is 9. So a number read from this enum cannot identify
    /// which option it came from. Enum.GetName returns only one name for a shared value, and a
    /// switch cannot list two members with the same value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("47FAA049-5098-49AA-9267-B1D322CE5457")]
    public enum Ebbrep_FieldOptionSaveFields : int
    {
        
        /// <summary>
        /// These names match Ebbrep_FieldOption_Values, but the numbers differ: PhoneType_Text is
        /// 18 here and 2 there. A cast between the two enums therefore does not preserve the
        /// member.
        /// </summary>
        gartadex_FieldOptionSaveField_PhoneType_Text = 18,
        
        gartadex_FieldOptionSaveField_PhoneType_Value = 11,
        
        gartadex_FieldOptionSaveField_Message = 18,
        
        gartadex_FieldOptionSaveField_CodeTable_Text = 18,
        
        gartadex_FieldOptionSaveField_CodeTable_Value = 11,
        
        gartadex_FieldOptionSaveField_NumRecordsToExport = 11,
        
        gartadex_FieldOptionSaveField_OrderByField = 11,
        
        gartadex_FieldOptionSaveField_OrderByDir = 11,
        
        gartadex_FieldOptionSaveField_StartDate = 16,
        
        gartadex_FieldOptionSaveField_EndDate = 16,
        
        gartadex_FieldOptionSaveField_UseShortDescription = 9,
    }
    
    /// <summary>
    /// Three choices, 1 to 3. Numerically, Both (3) also equals Category | Description (1 | 2).
    /// Because there is no FlagsAttribute, Enum.ToString prints Both for 3 and a bare number for
    /// undefined values such as 4.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("03B5D679-7BA5-4080-B6DF-F639F0C21CF3")]
    public enum Ebbrep_FieldOption_Attrib : int
    {
        
        gartadex_AttribOption_Category = 1,
        
        gartadex_AttribOption_Description = 2,
        
        gartadex_AttribOption_Both = 3,
    }
    
    /// <summary>
    /// Option identifiers 1 to 11 with no duplicates. Each option here has its own number, whereas
    /// the same-named members of Ebbrep_FieldOptionSaveFields collapse onto four shared values.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0FB27DC3-C762-45F2-B35C-A6C0F1B63840")]
    public enum Ebbrep_FieldOption_Values : int
    {
        
        gartadex_OptionValue_Message = 1,
        
        gartadex_OptionValue_PhoneType_Text = 2,
        
        gartadex_OptionValue_PhoneType_Value = 3,
        
        gartadex_OptionValue_CodeTable_Text = 4,
        
        gartadex_OptionValue_CodeTable_Value = 5,
        
        gartadex_OptionValue_NumRecordsToExport = 6,
        
        gartadex_OptionValue_OrderByField = 7,
        
        gartadex_OptionValue_OrderByDir = 8,
        
        gartadex_OptionValue_StartDate = 9,
        
        gartadex_OptionValue_EndDate = 10,
        
        gartadex_OptionValue_UseShortDescription = 11,
    }
    
    /// <summary>
    /// Four descriptor positions, 1 to 4; 0 is unnamed, so the positions are 1-based.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A96A7DF1-9031-47BE-8E2D-A408F310964E")]
    public enum Ebbrep_FieldsArray_Descriptor : int
    {
        
        gartadex_FieldDesc_FieldCode = 1,
        
        gartadex_FieldDesc_StringValue = 2,
        
        gartadex_FieldDesc_OptionCodeTable = 3,
        
        gartadex_FieldDesc_AttributeType = 4,
    }
    
    /// <summary>
    /// Field numbers in no sequential order, with repeats: FROMID equals CATEGORY (12) and TOID
    /// equals ACTION (13). Each paired name is the same value, so a switch cannot hold both, and
    /// Enum.GetName returns only one of them.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4910801A-12A4-40FF-8481-3C4FBB88BD3B")]
    public enum Ebbrep_FilterFields : int
    {
        
        FILTERS_fld_CATEGORY = 12,
        
        FILTERS_fld_ACTION = 13,
        
        FILTERS_fld_TABLEENTRIESID = 14,
        
        FILTERS_fld_TOTABLEENTRIESID = 10,
        
        FILTERS_fld_GLOBALATTRIBUTETYPE = 15,
        
        FILTERS_fld_INCLUDEOPTION = 11,
        
        /// <summary>
        /// Same value as FILTERS_fld_CATEGORY.
        /// </summary>
        FILTERS_fld_FROMID = 12,
        
        /// <summary>
        /// Same value as FILTERS_fld_ACTION.
        /// </summary>
        FILTERS_fld_TOID = 13,
        
        FILTERS_fld_FROMVALUE = 19,
        
        FILTERS_fld_TOVALUE = 20,
    }
    
    /// <summary>
    /// Load types 1 to 5. DoNotLoad is the named value 5, not 0, so a zero-initialized field does
    /// not mean DoNotLoad.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B5269436-20BF-4E2E-8070-BD0A25519859")]
    public enum Ebbrep_FilterLabelsType : int
    {
        
        gartadex_LoadType_Standard = 1,
        
        gartadex_LoadType_LabelsOnly = 2,
        
        gartadex_LoadType_Cards = 3,
        
        gartadex_LoadType_Envelopes = 4,
        
        gartadex_LoadType_DoNotLoad = 5,
    }
    
    /// <summary>
    /// Only 2 and 4 are named; 0, 1 and 3 are not members. A loop over 1 to 4 would therefore pass
    /// through two undefined values.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("444F9991-9066-11D3-BD66-00C04F20CBAA")]
    public enum Ebbrep_FilterParameters : int
    {
        
        gartadex_FilterParameter_FilterValues = 2,
        
        gartadex_FilterParameter_IncludeInactiveRecords = 4,
    }
    
    /// <summary>
    /// Three statement types. IncomeAndBalance is its own value, 3, which numerically also equals
    /// IncomeStatement | BalanceSheet (1 | 2). These members are spelled with gartaDex, and C#
    /// names are case-sensitive.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("03E11F2F-6F12-4CAB-BA30-11076F5F1DBA")]
    public enum Ebbrep_FinancialStatementTypes : int
    {
        
        gartaDex_FinancialStatementTypes_IncomeStatement = 1,
        
        gartaDex_FinancialStatementTypes_BalanceSheet = 2,
        
        gartaDex_FinancialStatementTypes_IncomeAndBalance = 3,
    }
    
    /// <summary>
    /// Three field numbers, 18, 12 and 13, declared in the order name, size, attributes. The values
    /// are not ascending, so declaration order does not match numeric order.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("01D5680C-DE86-4415-8851-74D812A32ADE")]
    public enum Ebbrep_FontFieldMap : int
    {
        
        FONT_fld_NAME = 18,
        
        FONT_fld_SIZE = 12,
        
        FONT_fld_ATTRIBUTES = 13,
    }
    
    /// <summary>
    /// Power-of-two values, so any set of styles combines with bitwise OR without loss. For
    /// example, Bold | Underline = 1 | 4 = 5, and (style &amp; gartadex_FontStyleBitMask_Italics)
    /// != 0 tests for italics. Without FlagsAttribute, a combined value such as 5 formats as the
    /// number 5.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FC72CEB0-0C39-4821-853E-DFDC60B04A2F")]
    public enum Ebbrep_FontStyleBitMask : int
    {
        
        gartadex_FontStyleBitMask_Bold = 1,
        
        gartadex_FontStyleBitMask_Italics = 2,
        
        gartadex_FontStyleBitMask_Underline = 4,
    }
    
    /// <summary>
    /// Sequential codes 1 to 4, not bits. Bold | Italics would be 2 | 3 = 3, which is Italics, so
    /// BoldItalics is its own value, 4. The numbers also differ from Ebbrep_FontStyleBitMask: 2
    /// means Italics there but Bold here, so converting between the two needs an explicit mapping.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("83CA7258-1E08-4AB2-AC20-9ACC5646F653")]
    public enum Ebbrep_FontStyles : int
    {
        
        gartadex_FontStyles_Regular = 1,
        
        gartadex_FontStyles_Bold = 2,
        
        gartadex_FontStyles_Italics = 3,
        
        gartadex_FontStyles_BoldItalics = 4,
    }
    
    /// <summary>
    /// Four parameter indexes, 1 to 4, each distance followed by its units entry: Vertical 1 with
    /// VerticalUnits 2, and Horizontal 3 with HorizontalUnits 4.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0DACB701-C36F-4148-9285-09FADBEC1C31")]
    public enum Ebbrep_FormAlignmentParameters : int
    {
        
        gartadex_FormAlignmentParameters_Vertical = 1,
        
        gartadex_FormAlignmentParameters_VerticalUnits = 2,
        
        gartadex_FormAlignmentParameters_Horizontal = 3,
        
        gartadex_FormAlignmentParameters_HorizontalUnits = 4,
    }
    
    /// <summary>
    /// Formatting parameter indexes 1 to 52, with no gaps or duplicates, laid out in blocks by
    /// prefix. Header takes 1 to 11, Criteria 12 to 14, Footer 15 to 22, ReportFooter 23 to 24,
    /// Misc 25 to 33, SortBreak 34 to 38, ColorScheme 39 to 43 and Margin 44 to 47. Values 48 to 52
    /// fall outside those blocks, so a member's group cannot be told from its number alone.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4E94DB32-D5CC-11D3-90BA-00C04F37AA48")]
    public enum Ebbrep_FormatParameters : int
    {
        
        gartadex_Format_Header_Title = 1,
        
        gartadex_Format_Header_SubTitle = 2,
        
        gartadex_Format_Header_Align = 3,
        
        gartadex_Format_Header_PrintOrgName = 4,
        
        gartadex_Format_Header_PrintPageNumber = 5,
        
        gartadex_Format_Header_PageNumberFormat = 6,
        
        gartadex_Format_Header_PageNumberAlign = 7,
        
        gartadex_Format_Header_PrintDate = 8,
        
        gartadex_Format_Header_DateFormat = 9,
        
        gartadex_Format_Header_DateAlign = 10,
        
        gartadex_Format_Header_PrintOnEachPage = 11,
        
        gartadex_Format_Criteria_PrintCriteria = 12,
        
        gartadex_Format_Criteria_PrintOnSeparatePage = 13,
        
        gartadex_Format_Criteria_ListOfIncludedItems = 14,
        
        gartadex_Format_Footer_Text = 15,
        
        gartadex_Format_Footer_Align = 16,
        
        gartadex_Format_Footer_PrintPageNumber = 17,
        
        gartadex_Format_Footer_PageNumberFormat = 18,
        
        gartadex_Format_Footer_PageNumberAlign = 19,
        
        gartadex_Format_Footer_PrintDate = 20,
        
        gartadex_Format_Footer_DateFormat = 21,
        
        gartadex_Format_Footer_DateAlign = 22,
        
        gartadex_Format_ReportFooter_Text = 23,
        
        gartadex_Format_ReportFooter_Align = 24,
        
        gartadex_Format_Misc_ShowCurrencyOn = 25,
        
        gartadex_Format_Misc_ShowPercentOn = 26,
        
        gartadex_Format_Misc_NegativeAmountFormat = 27,
        
        gartadex_Format_Misc_NumDecimalsAmount = 28,
        
        gartadex_Format_Misc_NumDecimalsPercent = 29,
        
        gartadex_Format_Misc_ShowThousandSep = 30,
        
        gartadex_Format_Misc_ShowBlanksWhereZero = 31,
        
        gartadex_Format_Misc_FontSize = 32,
        
        gartadex_Format_Misc_Landscape = 33,
        
        /// <summary>
        /// The SortBreak entries run from 34 to 38 here, but gartadex_Format_SortBreak_Action is
        /// 48, outside this range.
        /// </summary>
        gartadex_Format_SortBreak_SortBy = 34,
        
        gartadex_Format_SortBreak_PrintSeparateStatement = 35,
        
        gartadex_Format_SortBreak_SeparateStatementFor = 36,
        
        gartadex_Format_SortBreak_StatementSummaryOption = 37,
        
        gartadex_Format_SortBreak_StatementSummizeBy = 38,
        
        gartadex_Format_ColorScheme_ApplyColorScheme = 39,
        
        gartadex_Format_ColorScheme_ColumnHeadingBackColor = 40,
        
        gartadex_Format_ColorScheme_ColumnHeadingForeColor = 41,
        
        gartadex_Format_ColorScheme_GroupHeadingBackColor = 42,
        
        gartadex_Format_ColorScheme_GroupHeadingForeColor = 43,
        
        gartadex_Format_Margin_Left = 44,
        
        gartadex_Format_Margin_Right = 45,
        
        gartadex_Format_Margin_Top = 46,
        
        gartadex_Format_Margin_Bottom = 47,
        
        /// <summary>
        /// Belongs by name to the SortBreak block yet sits at 48, after the margins. Likewise, the
        /// Header entries at 49 to 51 stand apart from Header 1 to 11.
        /// </summary>
        gartadex_Format_SortBreak_Action = 48,
        
        gartadex_Format_Header_OrgName = 49,
        
        gartadex_Format_Header_OrgAddress = 50,
        
        gartadex_Format_Header_PrintOrgAddress = 51,
        
        /// <summary>
        /// The last index, 52, is the only member with a Format2 prefix, and callers must use that
        /// prefix as written.
        /// </summary>
        gartadex_Format2_PaperSize = 52,
    }
    
    /// <summary>
    /// Criteria codes -1 to -3, each the negation of the same-named member of
    /// Ebbrep_GLGenerateARTranWizard_SpecificParams. For example, Criteria_GenerateType is -3 and
    /// GenerateType is 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("79293202-4896-4232-BBDC-A64AFE9916BF")]
    public enum Ebbrep_GLGenerateARTranWizard_Criteria : int
    {
        
        gartadex_GLGenerateARTranWizard_Criteria_Name = -1,
        
        gartadex_GLGenerateARTranWizard_Criteria_Description = -2,
        
        gartadex_GLGenerateARTranWizard_Criteria_GenerateType = -3,
    }
    
    /// <summary>
    /// Parameter indexes 1 to 3, matching the criteria codes by absolute value; 0 is unnamed.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("083A7D19-4AF6-4EA8-AD8A-F5E968B0C765")]
    public enum Ebbrep_GLGenerateARTranWizard_SpecificParams : int
    {
        
        gartadex_GLGenerateARTranWizard_Name = 1,
        
        gartadex_GLGenerateARTranWizard_Description = 2,
        
        gartadex_GLGenerateARTranWizard_GenerateType = 3,
    }
}
