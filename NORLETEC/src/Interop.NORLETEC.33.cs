/*
 * Declares integer code sets and one imported COM interface that managed code shares with an
 * unmanaged host. Each enum member's number crosses the COM boundary as a plain integer, so the
 * number is what the other side sees, not the name. ExportNodeType and ExportSpecialFields split
 * their members into numeric blocks that follow the name prefixes. GrantTabBits and
 * FavoritesFilters instead use powers of two, so their values can be combined with bitwise OR.
 * IBBAPCMApplicationEx holds no state; a COM object that supports its Guid must be obtained first,
 * and only then can its single string-returning method be called.
 */
namespace NORLETEC {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System;

    
    /// <summary>
    /// The Guid gives this enum a fixed identity in the COM type library. Both sides exchange
    /// members as integers, so renaming a member is harmless to the unmanaged side, but changing
    /// its number or this Guid breaks that agreement.
    /// </summary>
    [Guid("5606B9B4-50D3-4F34-9C19-286E42346600")]
    public enum ExportNodeType {
        
        /// <summary>
        /// Numbering starts at 1 with no member for 0, so default(ExportNodeType) and a zeroed
        /// field hold an unnamed value. Casting any int to this enum never throws, so a value
        /// received from COM is not guaranteed to be a defined member.
        /// </summary>
        xntGLAccount = 1,
        
        xntGLAccountSegments = 2,
        
        xntGLAccountTrancodes = 3,
        
        xntGLAccountBudgets = 4,
        
        xntGLAccountBudgetDetails = 5,
        
        xntGLAccountSummary = 6,
        
        xntGLAccountBudgetSummary = 7,
        
        xntGLProject = 8,
        
        xntGLProjectContacts = 9,
        
        xntGLProjectContactPhones = 10,
        
        xntGLProjectBudget = 11,
        
        xntGLProjectBudgetDetails = 12,
        
        xntGLProjectSummary = 13,
        
        xntGLProjectBudgetSummary = 14,
        
        xntGLBatch = 15,
        
        xntGLTransaction = 16,
        
        xntGLTranDistribution = 17,
        
        xntGLRecBatch = 18,
        
        xntGLRecTransaction = 19,
        
        xntGLRecDistribution = 20,
        
        xntGLProjectAcctRestrictions = 21,
        
        xntGLProjectAcctRestrictionDetails = 22,
        
        xntGLProjectICDist = 23,
        
        xntGLProjectICRates = 24,
        
        xntGLProjectICPools = 25,
        
        xntGLGrants = 26,
        
        xntGLGrantsContacts = 27,
        
        xntGLGrantsContactsName = 28,
        
        xntGLGrantsContactsAddress = 29,
        
        xntGLGrantsContactsPhones = 30,
        
        xntGLGrantsProjects = 31,
        
        xntGLGrantsAttributes = 32,
        
        xntGLGrantsSummary = 33,
        
        xntGLGrantsActions = 34,
        
        xntGLGrantsNotes = 35,
        
        xntGLRates = 36,
        
        xntGLRateValues = 37,
        
        xntGLProjectTotalBudgets = 38,
        
        xntGLProjectTotalBudgetSummary = 39,
        
        xntGLGrantsExpenseTypes = 40,
        
        xntGLGrantsItems = 41,
        
        xntGLGrantsItemsDistribution = 42,
        
        xntGLGrantsBudget = 43,
        
        xntGLGrantsBudgetDetails = 44,
        
        xntGLGrantsBudgetSummary = 45,
        
        xntGLGrantsTotalBudgets = 46,
        
        xntGLGrantsTotalBudgetSummary = 47,
        
        /// <summary>
        /// The numbers jump from 47 to 100 here, starting a block of four consecutive members (100
        /// to 103) for the names that begin with xntFA. Each prefix group gets its own numeric
        /// block, so a new member belongs in the unused numbers of its own block.
        /// </summary>
        xntFAAsset = 100,
        
        xntFALocation = 101,
        
        xntFAAssetSummary = 102,
        
        xntFATransaction = 103,
        
        /// <summary>
        /// The members with the xntAP prefix run without gaps from 200 to 228. Nothing in this enum
        /// uses 104 to 199.
        /// </summary>
        xntAPVENDOR = 200,
        
        xntAPVendorContact = 201,
        
        xntAPVendorAddress = 202,
        
        xntAPVendorPhone = 203,
        
        xntAPVendorName = 204,
        
        xntAPVendorEFTBank = 205,
        
        xntAPINVOICE = 206,
        
        xntAPCREDITMEMO = 207,
        
        xntAPPURCHASEORDER = 208,
        
        xntAPPOLINEITEMS = 209,
        
        xntAPRECEIPT = 210,
        
        xntAPRECEIPTITEM = 211,
        
        xntAPRECEIPTITEMSERIAL = 212,
        
        xntAPProduct = 213,
        
        xntAPProductPriceSchedule = 214,
        
        xntAPPayment = 215,
        
        xntAPPaymentOptions = 216,
        
        xntAPInvoicePayments = 217,
        
        xntAP1099Distribution = 218,
        
        xntAPVendor1099Dist = 219,
        
        xntAPVendor1099Adj = 220,
        
        xntAPRecInvoice = 221,
        
        xntAPRecInvoiceSchedule = 222,
        
        xntAPBank = 223,
        
        xntAPBankCashAccount = 224,
        
        xntAPBankAdjustment = 225,
        
        xntAPInvCheck = 226,
        
        xntAPCreditMemoApplication = 227,
        
        xntAPInvoiceRequest = 228,
        
        /// <summary>
        /// A block of five members runs from 400 to 404. No value between 229 and 399 is named, so
        /// a range test such as value &gt;= 400 &amp;&amp; value &lt;= 404 picks out exactly these
        /// members.
        /// </summary>
        xntCRDeposit = 400,
        
        xntCRDepositBankInfo = 401,
        
        xntCRDepositSummary = 402,
        
        xntCRPaymentHeader = 403,
        
        xntCRPayment = 404,
        
        /// <summary>
        /// These members, 500 to 513, carry no module prefix after xnt. They are numbered as one
        /// block, separate from every prefixed group.
        /// </summary>
        xntNotepad = 500,
        
        xntAttribute = 501,
        
        xntSpecificAttribute = 502,
        
        xntSpecificTranCode = 503,
        
        xntActions = 504,
        
        xntMedia = 505,
        
        xntDistribution = 506,
        
        xntDistTrans = 507,
        
        xntDistAttributes = 508,
        
        xntAddress = 509,
        
        xntAddressPhones = 510,
        
        xntAddressOptions = 511,
        
        xntTableEntry = 512,
        
        xntName = 513,
        
        /// <summary>
        /// The xntAR group starts at 600 and is contiguous from 600 to 607 before it skips ahead.
        /// </summary>
        xntARClient = 600,
        
        xntARClientAddress = 601,
        
        xntARClientPhone = 602,
        
        xntARClientName = 603,
        
        xntARClientRelationship = 604,
        
        xntARClientPayer = 605,
        
        xntARClientStatement = 606,
        
        xntARClientStatementCopy = 607,
        
        /// <summary>
        /// Values 608 and 609 are skipped, so the xntAR block is not contiguous. For example,
        /// (ExportNodeType)608 casts without error, but Enum.IsDefined reports false for it. A loop
        /// from 600 to 624 must allow for those two holes.
        /// </summary>
        xntARCharge = 610,
        
        xntARCredit = 611,
        
        xntARInvoice = 612,
        
        xntARLineItem = 613,
        
        xntARRefund = 614,
        
        xntARReturn = 615,
        
        xntARRecurringInvoice = 616,
        
        xntARRecInvoiceSchedule = 617,
        
        xntARBillingItems = 618,
        
        xntARPriceSchedule = 619,
        
        xntARTaxItems = 620,
        
        xntARApplications = 621,
        
        xntARAutoPaymentPlan = 622,
        
        xntAREFTBank = 623,
        
        xntARTransaction = 624,
        
        /// <summary>
        /// The xntEA members fill 1000 to 1238, and within that range the sub-blocks start at round
        /// numbers: 1000, 1025, 1050, 1075, 1100, 1125, 1150 and 1200. Each sub-block leaves unused
        /// numbers before the next one begins.
        /// </summary>
        xntEAApplicant = 1000,
        
        xntEAApplicantOtherSchoolsAppliedTo = 1001,
        
        xntEAApplicantApplications = 1002,
        
        xntEAApplicantChecklist = 1003,
        
        xntEAApplicantChecklistItems = 1004,
        
        xntEAApplicantDegrees = 1005,
        
        xntEAApplicantDeclaredDegrees = 1006,
        
        xntEAApplicantHousingRequests = 1007,
        
        /// <summary>
        /// The applicant members stop at 1007, and this sub-block starts at 1025, so 1008 to 1024
        /// are unnamed.
        /// </summary>
        xntEAFacultyStaff = 1025,
        
        xntEAFacultyStaffDepartments = 1026,
        
        xntEAFacultyStaffEducation = 1027,
        
        xntEAFacultyStaffCertifications = 1028,
        
        xntEAFacultyStaffRestrictions1 = 1029,
        
        xntEAFacultyStaffRestrictions1Schools = 1030,
        
        xntEAFacultyStaffCourses = 1031,
        
        xntEAFacultyStaffRestrictions1ViewSchools = 1032,
        
        /// <summary>
        /// 1033 to 1049 are unnamed. This sub-block holds only 1050 and 1051, and the next one
        /// starts at 1075.
        /// </summary>
        xntEAOrganization = 1050,
        
        xntEAOrganizationIDNumbers = 1051,
        
        xntEAIndividual = 1075,
        
        xntEAIndividualSchools = 1076,
        
        /// <summary>
        /// This sub-block begins at 1100 and runs to 1124. Several of its later members (1115,
        /// 1120) were placed by number rather than next to the members they share a name stem with.
        /// </summary>
        xntEAStudent = 1100,
        
        xntEAStudentLockers = 1101,
        
        xntEAStudentCars = 1102,
        
        xntEAStudentEnrollments = 1103,
        
        xntEAStudentTests = 1104,
        
        xntEAStudentCourses = 1105,
        
        xntEAStudentGrades = 1106,
        
        xntEAStudentGradesGrades = 1107,
        
        xntEAStudentGradesGradeSkills = 1108,
        
        xntEAStudentGradesGPAs = 1109,
        
        xntEAStudentGradesPerformance = 1110,
        
        xntEAStudentGradesRankings = 1111,
        
        xntEAStudentAttendance = 1112,
        
        xntEAStudentAttendanceByDay = 1113,
        
        xntEAStudentAttendanceByDayDetail = 1114,
        
        xntEAStudentAttendanceByDaySummaryDayOnly = 1115,
        
        xntEAStudentAttendanceByClass = 1116,
        
        xntEAStudentAttendanceByClassDetail = 1117,
        
        xntEAStudentAttendanceByClassSummary = 1118,
        
        xntEAStudentProgression = 1119,
        
        xntEAStudentAttendanceByDaySummaryClassOrDay = 1120,
        
        xntEAStudentClassifications = 1121,
        
        xntEAStudentDegrees = 1122,
        
        xntEAStudentDegreeApproval = 1123,
        
        xntEAStudentHoldCodes = 1124,
        
        /// <summary>
        /// The xntEACourse sub-block runs from 1125 to 1140. Member 1140 sits after 1139 even
        /// though its name matches the grading-info members at 1133 to 1136.
        /// </summary>
        xntEACourse = 1125,
        
        xntEACourseResources = 1126,
        
        xntEACourseResourcesAvailableTeachers = 1127,
        
        xntEACourseResourcesAvailableRooms = 1128,
        
        xntEACourseRules = 1129,
        
        xntEACourseRulesSchedulingRules = 1130,
        
        xntEACourseRulesPrerequisites = 1131,
        
        xntEACourseRulesPrerequisiteCourses = 1132,
        
        xntEACourseGradingInfo = 1133,
        
        xntEACourseGradingInfoGPAs = 1134,
        
        xntEACourseGradingInfoGrades = 1135,
        
        xntEACourseGradingInfoSkills = 1136,
        
        xntEACourseBilling = 1137,
        
        xntEACourseStudents = 1138,
        
        xntEACourseClasses = 1139,
        
        xntEACourseGradingInfoPerformanceCategories = 1140,
        
        /// <summary>
        /// The class members start at 1150. From 1154 on, members with student names continue the
        /// same numeric run, so the value shows where a member was added, not which name group it
        /// belongs to.
        /// </summary>
        xntEAClass = 1150,
        
        xntEAClassMeetings = 1151,
        
        xntEAClassInfoScheduled = 1152,
        
        xntEAClassStudents = 1153,
        
        xntEAStudentDegreeReqs = 1154,
        
        xntEAStudentDegreeReqCourses = 1155,
        
        xntEAStudentDegreeReqCourseLinks = 1156,
        
        xntEAStudentDegreeReqSubstitutions = 1157,
        
        xntEAStudentResidenceLife = 1158,
        
        /// <summary>
        /// 1159 is not used, so the run jumps from 1158 to 1160.
        /// </summary>
        xntEAStudentGradebookDailyGrades = 1160,
        
        xntEAClassFAWebData = 1161,
        
        /// <summary>
        /// A new sub-block starts at 1200 after 1162 to 1199 go unused. It runs to 1238; some
        /// members with Medical in their names sit at 1214 to 1222 and others at 1237 to 1238.
        /// </summary>
        xntEAConductItems = 1200,
        
        xntEAConductItemConsequences = 1201,
        
        xntEARelationships = 1202,
        
        xntEARestrictions = 1203,
        
        xntEARestrictionMeetings = 1204,
        
        xntEARestrictionTimes = 1205,
        
        xntEARestrictionTimesByMeeting = 1206,
        
        xntEARestrictionTimesByPattern = 1207,
        
        xntEASalutations = 1208,
        
        xntEAEducations = 1209,
        
        xntEAEducationRecommendations = 1210,
        
        xntEAEducationRecommendationEvals = 1211,
        
        xntEAEducationAcademicSummary = 1212,
        
        xntEATests = 1213,
        
        xntEAMedical = 1214,
        
        xntEAMedicalAddress = 1215,
        
        xntEAMedicalVisits = 1216,
        
        xntEAMedicalMedications = 1217,
        
        xntEAMedicalConditions = 1218,
        
        xntEAMedicalHistory = 1219,
        
        xntEAMedicalImmunizations = 1220,
        
        xntEAMedicalEmergencyContacts = 1221,
        
        xntEAMedicalSummary = 1222,
        
        xntEAFinancialAids = 1223,
        
        xntEAFinancialAidTypes = 1224,
        
        xntEAActivities = 1225,
        
        xntEAActivityParticipations = 1226,
        
        xntEAStatusLogs = 1227,
        
        xntEASchool = 1228,
        
        xntEARecord = 1229,
        
        xntEARoom = 1230,
        
        xntEASchedule = 1231,
        
        xntEAConductSummary = 1232,
        
        xntEARestrictionStartTerms = 1233,
        
        xntEASummary = 1234,
        
        xntEASchedulingChanges = 1235,
        
        xntEAStudentGradesChanges = 1236,
        
        xntEAMedicalInsurances = 1237,
        
        xntEAMedicalInsuranceAddress = 1238,
        
        /// <summary>
        /// The xntSB members run without gaps from 2000 to 2040. This is the only large prefixed
        /// block in this enum with no holes.
        /// </summary>
        xntSBAdvanceDeposit = 2000,
        
        xntSBBillingSchedule = 2001,
        
        xntSBCharge = 2002,
        
        xntSBCredit = 2003,
        
        xntSBFinancialAid = 2004,
        
        xntSBBillingItems = 2005,
        
        xntSBRefund = 2006,
        
        xntSBStudent = 2007,
        
        xntSBIndividual = 2008,
        
        xntSBOrganization = 2009,
        
        xntSBSalutations = 2010,
        
        xntSBRelationships = 2011,
        
        xntSBRecord = 2012,
        
        xntSBPriceSchedule = 2013,
        
        xntSBApplications = 2014,
        
        xntSBPayer = 2015,
        
        xntSBPayee = 2016,
        
        xntSBGenericSchedule = 2017,
        
        xntSBDateDistribution = 2018,
        
        xntSBGradeAmount = 2019,
        
        xntSBGenericScheduleDetails = 2020,
        
        xntSBAutoPaymentPlan = 2021,
        
        xntSBBillCodes = 2022,
        
        xntSBStatement = 2023,
        
        xntSBStatementCopy = 2024,
        
        xntSBStudentFinancialAid = 2025,
        
        xntSBStudentFinancialAidTypes = 2026,
        
        xntSBEnrollment = 2027,
        
        xntSBEFTBank = 2028,
        
        xntSBDefaultSchedule = 2029,
        
        xntSBDefaultScheduleDates = 2030,
        
        xntSBRecordPayer = 2031,
        
        xntSBAutoPaymentPlanScheduledPayment = 2032,
        
        xntSBRecordActivitySummary = 2033,
        
        xntSBTransaction = 2034,
        
        xntSBStudentDegrees = 2035,
        
        xntSBStudentClassifications = 2036,
        
        xntSBStudentHoldCodes = 2037,
        
        xntSBDeferredPaymentPlans = 2038,
        
        xntSBDeferredPaymentPlanSchedule = 2039,
        
        xntSBDeferredPaymentPlanTransactions = 2040,
        
        /// <summary>
        /// The payroll-prefixed block runs from 3000 to 3026, and 3026 is the highest value in the
        /// enum.
        /// </summary>
        xntPYEmpAttendance = 3000,
        
        xntPYEmployee = 3001,
        
        xntPYEmpCompType = 3002,
        
        xntPYCompScheduleDetails = 3003,
        
        xntPYFlexDisb = 3004,
        
        xntPYFSP = 3005,
        
        xntPYEmpI9 = 3006,
        
        xntPYEmpDepPos = 3007,
        
        xntPYEvents = 3008,
        
        xntPYFedTax = 3009,
        
        xntPYStateTax = 3010,
        
        xntPYLaborTax = 3011,
        
        xntPYLocalTax = 3012,
        
        xntPYEmpContacts = 3013,
        
        xntPYEmpAttPlan = 3014,
        
        xntPYEmpBankInfo = 3015,
        
        xntPYEmpNotes = 3016,
        
        /// <summary>
        /// This member is named with xntEmp rather than xntPY, yet its number, 3017, puts it inside
        /// the 3000 block.
        /// </summary>
        xntEmpMedia = 3017,
        
        xntPYPayment = 3018,
        
        xntPYPaymentAddress = 3019,
        
        xntPYCalculation = 3020,
        
        xntPYHistoricEntry = 3021,
        
        xntPYEmpHistory = 3022,
        
        xntPYTimeBatch = 3023,
        
        xntPYTimeBatchEntry = 3024,
        
        xntPYEmpActivitySummary = 3025,
        
        /// <summary>
        /// The last member ends with a trailing comma, which C# allows. A member added after it
        /// should take an unused number, such as 3027, rather than reuse one that the COM side
        /// already reads.
        /// </summary>
        xntPYEmpAction = 3026,
    }
    
    /// <summary>
    /// Like ExportNodeType, this enum has its own fixed Guid and integer values that must stay
    /// stable across the COM boundary. Its members are also grouped into numeric blocks.
    /// </summary>
    [Guid("B0F4C01A-E305-47AD-BCA1-61BA3E2FEEC0")]
    public enum ExportSpecialFields {
        
        /// <summary>
        /// Numbering starts at 1, so a zero value is unnamed. The first block runs contiguously
        /// from 1 to 40.
        /// </summary>
        xfsSummaryAmount = 1,
        
        xfsScenarioID = 2,
        
        xfsScenarioYear = 3,
        
        xfsContactName = 4,
        
        xfsContactFullAddress = 5,
        
        xfsContactAddress = 6,
        
        xfsContactCity = 7,
        
        xfsContactState = 8,
        
        xfsContactZip = 9,
        
        xfsContactCountry = 10,
        
        xfsContactCounty = 11,
        
        xfsContactNZCity = 12,
        
        xfsContactNZSuburb = 13,
        
        xfsProjBudgetPeriod = 14,
        
        xfsTransAmount = 15,
        
        xfsRecBatchAmount = 16,
        
        xfsSummaryDate = 17,
        
        xfsSummaryCount = 18,
        
        xfsSummaryDetails = 19,
        
        xfsAddressEADescription = 20,
        
        xfsAddressARDescription = 21,
        
        xfsAddressCART = 22,
        
        xfsAddressRegion = 23,
        
        xfsAddressCounty = 24,
        
        xfsSummaryText1 = 25,
        
        xfsSummaryText2 = 26,
        
        xfsSummaryText3 = 27,
        
        xfsSummaryNumber1 = 28,
        
        xfsSummaryNumber2 = 29,
        
        xfsSummaryNumber3 = 30,
        
        xfsTime = 31,
        
        xfsSummaryText4 = 32,
        
        xfsFiscalYear = 33,
        
        xfsFiscalPeriodSequence = 34,
        
        xfsGrantProjectDescription = 35,
        
        xfsGrantBillingItemDescription = 36,
        
        xfsGrantBillingItemID = 37,
        
        xfsSummaryText5 = 38,
        
        xfsTransactionfund = 39,
        
        xfsEndScenarioYear = 40,
        
        /// <summary>
        /// The numbers jump from 40 to 50, leaving 41 to 49 unnamed. From here the block continues
        /// without gaps up to 144.
        /// </summary>
        xfsMedEmerContactPriType = 50,
        
        xfsMedEmerContactPriNumber = 51,
        
        xfsMedEmerContactSecType = 52,
        
        xfsMedEmerContactSecNumber = 53,
        
        xfsCourseDepartments = 54,
        
        xfsCourseGradeLevels = 55,
        
        xfsCourseTypes = 56,
        
        xfsCourseGradingInfoPerformanceCategories = 57,
        
        xfsCourseGradingInfoGradesTranslation = 58,
        
        xfsCourseGradingInfoGradesCalculation = 59,
        
        xfsCourseGradingInfoSkillsMarkingColumns = 60,
        
        xfsCourseGradingInfoSkillsSkill = 61,
        
        xfsCourseGradingInfoSkillsRatingsTable = 62,
        
        xfsCourseResourcesAvailTeachersDepts = 63,
        
        xfsStudentGradeGPACalculation = 64,
        
        xfsStudentGradeRankCalculation = 65,
        
        xfsStudentGradeRankType = 66,
        
        xfsStudentGradeRankInterval = 67,
        
        xfsStudentGradesGradeLevel = 68,
        
        xfsStudentGradeSkillDescription = 69,
        
        xfsStudentGradeSkillCategory = 70,
        
        xfsStudentGradePerformanceCategory = 71,
        
        xfsStudentGradePerformanceLevel = 72,
        
        xfsActivityParticipationsNumberOfSeasons = 73,
        
        xfsRestrictionTotalNumberOfMeetings = 74,
        
        xfsRecordAge = 75,
        
        xfsRecordType = 76,
        
        xfsRecordUserDefinedID = 77,
        
        /// <summary>
        /// TypeLibVar with 64 sets the FHidden flag of TypeLibVarFlags, which marks this member as
        /// hidden in the type library. It is still an ordinary member that C# code can use, with
        /// the value 78.
        /// </summary>
        [TypeLibVar(((short)(64)))]
        xfsRankInterval = 78,
        
        xfsAcademicYear = 79,
        
        xfsSession = 80,
        
        xfsPattern = 81,
        
        xfsBlock = 82,
        
        xfsSchedulingRule = 83,
        
        xfsMarkingColumn = 84,
        
        xfsTerm = 85,
        
        xfsActionAssignedToUserDefinedID = 86,
        
        xfsRelationshipRelationType = 87,
        
        xfsCycleDay = 88,
        
        xfsAttendanceCode = 89,
        
        xfsAttendanceDescription = 90,
        
        xfsLunch = 91,
        
        xfsEnrolled = 92,
        
        xfsAttendanceMeetingTime = 93,
        
        xfsAddressEAImportID = 94,
        
        xfsStudentCourseRequestAlternateTerm = 95,
        
        xfsStudentCourseRequestAlternateCredits = 96,
        
        xfsStudentCourseRequestAlternatePriority = 97,
        
        xfsStudentCourseRequestAlternateClassSection = 98,
        
        xfsStudentGradeClass = 99,
        
        xfsStudentGradeSkillDisplayName = 100,
        
        xfsStudentCoursesPrintPriority = 101,
        
        xfsClassSection = 102,
        
        xfsConductLetter = 103,
        
        xfsChecklistItemLetter = 104,
        
        xfsTotalGranted = 105,
        
        xfsTotalAccepted = 106,
        
        xfsRemainingAmount = 107,
        
        xfsStudentCourseRequestApprovalRelationApproves = 108,
        
        xfsStudentCourseRequestApprovalNotApprovedComments = 109,
        
        xfsActionLetter = 110,
        
        xfsAttendanceLetter = 111,
        
        xfsPrimaryAddressee = 112,
        
        xfsPrimarySalutation = 113,
        
        xfsSecondaryAddSal = 114,
        
        xfsPersonRelationPrimaryAddressee = 115,
        
        xfsPersonRelationPrimarySalutation = 116,
        
        xfsScheduleMeetingsPeriod = 117,
        
        xfsStudentClassification = 118,
        
        xfsStudentCourseEnrollmentType = 119,
        
        xfsSchool = 120,
        
        xfsNewTerm = 121,
        
        xfsPreviousTerm = 122,
        
        xfsUsersID = 123,
        
        xfsStudentDegreeExemptBy = 124,
        
        xfsStudentDegreeWaivedBy = 125,
        
        xfsStudentDegreeSubstitutedBy = 126,
        
        xfsStudentDegreeTotalCredits = 127,
        
        xfsStudentDegreeApprovalApproves = 128,
        
        xfsFinancialAidLetter = 129,
        
        xfsStudentGradebookClass = 130,
        
        xfsApplicantResidenceHall = 131,
        
        xfsApplicantResidence = 132,
        
        xfsMedicalHealthProvider = 133,
        
        xfsEAResidenceAssistant = 134,
        
        xfsApplicantPrivateRoom = 135,
        
        xfsEATotalTestScore = 136,
        
        xfsEACourseBillingItem = 137,
        
        xfsStudentDegreeReqSubForCourse = 138,
        
        xfsStudentGradeQualityPoints = 139,
        
        xfsEACourseDistributionMethod = 140,
        
        xfsEACourseAccountSegment = 141,
        
        xfsStudentDegreeHonorsEarnedCategory = 142,
        
        xfsStudentDegreeHonorsEarnedLevel = 143,
        
        xfsRecordEthnicity = 144,
        
        /// <summary>
        /// A new block starts at 200 after 145 to 199 go unused. It runs to 231 and holds members
        /// with xfsAR, xfsSB and other prefixes together.
        /// </summary>
        xfsARRelationName = 200,
        
        xfsARPayerName = 201,
        
        xfsARStatementName = 202,
        
        xfsARStatementCopyName = 203,
        
        xfsTranDist_ProjectDescription = 204,
        
        xfsAP_1099_State = 205,
        
        xfsPayment_BANKID = 206,
        
        xfsDEPOSIT_HASVOIDED_TRANS = 207,
        
        xfsInterfundSetID = 208,
        
        xfsPaymentReceiptAddress = 209,
        
        xfsSBStatementName = 210,
        
        xfsSBStatementCopyName = 211,
        
        xfsSBRecordPayerExceptionBillingItem = 212,
        
        xfsARBillingItemAmount = 213,
        
        xfsARBillingItemTaxable = 214,
        
        xfsARBillingItemSalesTaxID = 215,
        
        xfsARBillingItemBankAccountId = 216,
        
        xfsARBillingItemMaximumQuantity = 217,
        
        xfsARBillingItemUnitPrice = 218,
        
        xfsSBRelationPrimaryAddressee = 219,
        
        xfsSBRelationPrimarySalutation = 220,
        
        xfsSBRelationSecondarySalutation = 221,
        
        xfsSBBillingCycleName = 222,
        
        xfsSBTransactionsForName = 223,
        
        xfsSBDeferredPaymentPlanName = 224,
        
        xfsSBDeferredPaymentPlanNextPaymentAmount = 225,
        
        xfsSBDeferredPaymentPlanTotalRemaining = 226,
        
        xfsSBDeferredPaymentPlanScheduleStatus = 227,
        
        xfsSBPaidBy = 228,
        
        xfsSBStmtShow_Trans = 229,
        
        xfsSBPaymentBillingType = 230,
        
        xfsSBBillingItemDistributionMethod = 231,
        
        /// <summary>
        /// The xfsPY-prefixed members start at 300. The block runs contiguously to 353 and includes
        /// a few members spelled with other prefixes.
        /// </summary>
        xfsPYAttendanceCode = 300,
        
        xfsPYAttendanceType = 301,
        
        xfsPYPayFrequency = 302,
        
        xfsPYNumberOfPeriods = 303,
        
        xfsPYHoursWorked = 304,
        
        xfsPYDaysWorked = 305,
        
        xfsPYWeeksWorked = 306,
        
        xfsPYPayStubComment = 307,
        
        xfsPYAttendanceCodeDesc = 308,
        
        xfsPYPayType = 309,
        
        xfsPYPayTypeDesc = 310,
        
        xfsPYLaborRiskClass = 311,
        
        xfsPYEmpLaborInsurance = 312,
        
        xfsPYEmpStateWHStatus = 313,
        
        xfsPYCalcPayDate = 314,
        
        xfsPYEmpNickName = 315,
        
        xfsPYEmpOrginalHireDate = 316,
        
        xfsPYEmpGender = 317,
        
        xfsPYEmpBirthDate = 318,
        
        xfsPYEmpAge = 319,
        
        xfsPYEmpDeceased = 320,
        
        xfsPYMaritalStatus = 321,
        
        xfsPYTimeBatchEntryAction = 322,
        
        xfsPYCalcAddedBy = 323,
        
        xfsPYCalcLastChangedBy = 324,
        
        xfsPYCalcDateAdded = 325,
        
        xfsPYCalcDateChanged = 326,
        
        xfsPYEmpDepID = 327,
        
        xfsEmpPosID = 328,
        
        xfsPYLocalTaxTaxRate = 329,
        
        xfsPYLocalTaxWageOver = 330,
        
        xfsPYEmpJobCode = 331,
        
        xfsPYEmpGeoCode = 332,
        
        xfsPYCalculationPayTypeID = 333,
        
        xfsPYCalculationDeductionID = 334,
        
        xfsPYCalculationBenefitID = 335,
        
        xfsPYCalculationPayTypeDescription = 336,
        
        xfsPYCalculationDeductionDescription = 337,
        
        xfsPYCalculationBenefitDescription = 338,
        
        xfsPYHistoricEntryPayTypeID = 339,
        
        xfsPYHistoricEntryDeductionID = 340,
        
        xfsPYHistoricEntryBenefitID = 341,
        
        xfsPYCalculationDeductionVFR = 342,
        
        xfsPYCalculationBenefitVFR = 343,
        
        xfsPYCalculationDeductionAPInvCMID = 344,
        
        xfsPYCalculationBenefitAPInvCMID = 345,
        
        xfsPYHistoricEntryPayTypeFedTaxStatus = 346,
        
        xfsPYHistoricEntryDeductionFedTaxStatus = 347,
        
        xfsPYHistoricEntryBenefitFedTaxStatus = 348,
        
        xfsPYHistoricEntryTaxEmployerExpense = 349,
        
        xfsPYCalculationTaxEmployerExpense = 350,
        
        sfxPYHistoricEntryTaxAdjustedGross = 351,
        
        xfsPYCalculationTaxAdjustedGross = 352,
        
        xfsPYCalculationTaxAdjSupGross = 353,
        
        /// <summary>
        /// The numbers jump from 353 to 7000, so all of 354 to 6999 is unnamed. This last block,
        /// 7000 to 7018, holds the xfsMeta members and three more.
        /// </summary>
        xfsMetaGroupType = 7000,
        
        xfsMetaGroupAlias = 7001,
        
        xfsMetaGroupKey = 7002,
        
        xfsMetaGroupSpecificID = 7003,
        
        xfsMetaGroupDisplayText = 7004,
        
        xfsMetaGroupInstanceNumber = 7005,
        
        xfsMetaObjectSystemRecordID = 7006,
        
        xfsMetaObjectImportID = 7007,
        
        xfsMetaObjectDataObjectConstant = 7008,
        
        xfsMetaObjectMetaObjectConstant = 7009,
        
        xfsMetaObjectHasLegend = 7010,
        
        xfsMetaObjectLegendColor = 7011,
        
        xfsMetaObjectLegendColorHTML = 7012,
        
        xfsMetaObjectLegendBold = 7013,
        
        xfsMetaObjectLegendItalic = 7014,
        
        xfsMetaObjectLegendSuffix = 7015,
        
        xfsVBAUserField = 7016,
        
        xfsPersonalInformation = 7017,
        
        xfsShortDescCodeTable = 7018,
    }
    
    /// <summary>
    /// This small enum has its own Guid. Unlike most enums here, it starts at 0.
    /// </summary>
    [Guid("3E5A09B7-B2C5-4F7E-99AD-FBD920665F16")]
    public enum ExportTreeNodeType {
        
        /// <summary>
        /// Zero is a named member here, so default(ExportTreeNodeType), a freshly allocated field
        /// and an array element all read as xtnOneToOne until they are set.
        /// </summary>
        xtnOneToOne = 0,
        
        xtnOneToMany = 1,
        
        /// <summary>
        /// The three members are 0, 1 and 2 with no gaps. Any other integer cast to this type is an
        /// undefined value.
        /// </summary>
        xtnSummary = 2,
    }
    
    /// <summary>
    /// The five members take the values 1 to 5, and 0 is left unnamed.
    /// </summary>
    [Guid("27EE9C0C-35A2-48C4-8A80-532D2CCC934E")]
    public enum FATitleBarPrefs {
        
        eFATitleBarRowOne = 1,
        
        eFATitleBarRowTwo = 2,
        
        eFATitleBarRowThree = 3,
        
        eFATitleBarRowFour = 4,
        
        eFATitleBarRowFive = 5,
    }
    
    /// <summary>
    /// This enum has a single member with the value 1. Any other number cast to it is undefined.
    /// </summary>
    [Guid("A9BE6B26-B372-4577-B026-651B8BF68CFA")]
    public enum FATransactionPrefs {
        
        TransTab = 1,
    }
    
    /// <summary>
    /// There are two members, 1 and 2. A zeroed variable of this type matches neither.
    /// </summary>
    [Guid("33BD88F8-ED1D-44D1-AE1E-AD2F7D0C14A1")]
    public enum FATransactionTabs {
        
        FATransTab_General = 1,
        
        FATransTab_Distribution = 2,
    }
    
    /// <summary>
    /// There are two values, 1 and 2, with no member for 0. They are sequential codes, not bit
    /// flags, so combining them with OR gives 3, which is not a member.
    /// </summary>
    [Guid("1A421BC7-77EF-4AAD-AF86-55DC8B9CD3BB")]
    public enum FastDuplicateSearchOptions {
        
        FastDuplicateSearchOption_RowByRow = 1,
        
        FastDuplicateSearchOption_WhenCommitting = 2,
    }
    
    /// <summary>
    /// There are two sequential values, 1 and 2. A value of 0, such as
    /// default(FastEnterDefaultOptions), is unnamed.
    /// </summary>
    [Guid("1B9A7378-8C80-4E2A-A52F-F5C7F6FEACFD")]
    public enum FastEnterDefaultOptions {
        
        FastEnterDefaultOption_ByRow = 1,
        
        FastEnterDefaultOption_ByF2 = 2,
    }
    
    /// <summary>
    /// The eleven keys run contiguously from 1 to 11. Each one is a distinct code rather than a
    /// bit, so these values are meant to be compared for equality, not masked.
    /// </summary>
    [Guid("24C614D6-236D-4582-AB88-256207BB080A")]
    public enum FastPrefs {
        
        FastPref_MaximizeDataEntry = 1,
        
        FastPref_DisplayDetails = 2,
        
        FastPref_DefaultRowAsFirst = 3,
        
        FastPref_EnterDatasheetDefaults = 4,
        
        FastPref_AutoSave = 5,
        
        FastPref_AutoSaveMinutes = 6,
        
        FastPref_ValidateMethod = 7,
        
        FastPref_SavePrompt = 8,
        
        FastPref_CommitPrompt = 9,
        
        FastPref_DuplicateSearchMethod = 10,
        
        FastPref_CreateOutputQuery = 11,
    }
    
    /// <summary>
    /// There are two sequential codes, 1 and 2, with the same zero-is-unnamed property as the other
    /// option enums here.
    /// </summary>
    [Guid("E79EF142-FE16-4E57-92A5-587FB6187FDA")]
    public enum FastValidateOptions {
        
        FastValidateOption_WhenSaving = 1,
        
        FastValidateOption_RowByRow = 2,
    }
    
    /// <summary>
    /// The values fall into separate ranges: 1 to 8, then 99, then 100 to 102, then 200 to 208.
    /// Range checks on the raw integer can tell these groups apart.
    /// </summary>
    [Guid("6CD38D82-06F2-4C2A-80BC-F8A4634987EC")]
    public enum FavoriteTypes {
        
        fav_DataObject = 1,
        
        fav_Report = 2,
        
        fav_Batch = 3,
        
        fav_Mail = 4,
        
        fav_Query = 5,
        
        fav_Export = 6,
        
        fav_PlugIn = 7,
        
        fav_ExternalDocumentOrLink = 8,
        
        /// <summary>
        /// At 99, this member falls between the 1 to 8 group and the 100 block. Any comparison
        /// against it depends on the numbers around it staying in place.
        /// </summary>
        fav_FirstInternal = 99,
        
        fav_ReportCategory = 100,
        
        fav_MailCategory = 101,
        
        fav_MailType = 102,
        
        /// <summary>
        /// The fav_sys members form their own block, 200 to 208, above every other value in this
        /// enum.
        /// </summary>
        fav_sysNewRecord = 200,
        
        fav_sysFindRecord = 201,
        
        fav_sysFindANYRecord = 202,
        
        fav_sysInternalDocument = 203,
        
        fav_sysVBA = 204,
        
        fav_sysNewQuery = 205,
        
        fav_sysNewExport = 206,
        
        fav_sysNewMail = 207,
        
        fav_sysNewBatch = 208,
    }
    
    /// <summary>
    /// The values 1, 2 and 4 are single bits and can be combined with OR. For example,
    /// ff_CurrentUser | ff_IncludeGlobals gives 5, and (value &amp; ff_IncludeGlobals) != 0 tests
    /// for that bit. The enum has no FlagsAttribute, so ToString on a combination such as 5 returns
    /// the digits instead of member names.
    /// </summary>
    [Guid("D49F0799-E404-4609-852D-D78B492ED495")]
    public enum FavoritesFilters {
        
        ff_CurrentUser = 1,
        
        ff_IncludeAllUsers = 2,
        
        ff_IncludeGlobals = 4,
    }
    
    [Guid("3B43A00B-B031-4F2D-BDA6-79ADB7B19295")]
    public enum GLGrantPrefs {
        
        GLGrantDefaultTab = 1,
    }
    
    [Guid("55819858-CD1B-4E48-AF0E-27DFFE0E2D7E")]
    public enum GrantActivityPrefs {
        
        GrantActDefDisplay = 1,
        
        GrantActDefaultType = 2,
        
        GrantActDefDates = 3,
    }
    
    [Guid("63DB2629-B861-4436-92C4-0055C17FFFF3")]
    public enum GrantBudgetPrefs {
        
        GrantBudgetDefScenario = 1,
        
        GrantBudgetDefStartFiscalYear = 2,
        
        GrantBudgetEnterBudgetsUsing = 3,
        
        GrantBudgetRowByRowValidate = 4,
        
        GrantBudgetTotalActualExpense = 5,
    }
    
    /// <summary>
    /// Each member is a distinct power of two, so several tabs can be packed into one integer. For
    /// example, GrantTab_Grants | GrantTab_Projects | GrantTab_Notes gives 1 + 4 + 64 = 69, and
    /// (mask &amp; GrantTab_Projects) != 0 tests one tab. Without FlagsAttribute, ToString on 69
    /// prints "69".
    /// </summary>
    [Guid("35F5A54A-3112-4F3E-86C3-64BB6FF80859")]
    public enum GrantTabBits {
        
        GrantTab_Grants = 1,
        
        GrantTab_Attributes = 2,
        
        GrantTab_Projects = 4,
        
        GrantTab_Activity = 8,
        
        GrantTab_Media = 16,
        
        GrantTab_Actions = 32,
        
        GrantTab_Notes = 64,
        
        GrantTab_History = 128,
        
        GrantTab_Reimbursement = 256,
        
        /// <summary>
        /// The bits skip from 256 to 4096, leaving 512, 1024 and 2048 unnamed. A mask can still
        /// carry those bits, because nothing in the enum rejects them.
        /// </summary>
        GrantTab_Budget = 4096,
    }
    
    /// <summary>
    /// These codes start at 0 and run contiguously to 15. That makes gspHasCriteria the default
    /// value of a GroupProperty variable that has not been set.
    /// </summary>
    [Guid("89E49BC6-F475-48BC-A8B9-67F4BE3ED060")]
    public enum GroupProperty {
        
        gspHasCriteria = 0,
        
        gspHasCriteriaDataObject = 1,
        
        gspNumberOfText = 2,
        
        gspEachText = 3,
        
        gspSummaryField = 4,
        
        gspRootGroup = 5,
        
        gspXMLItemTag = 6,
        
        gspXMLGroupTag = 7,
        
        gspSupportsSort = 8,
        
        gspHasFilters = 9,
        
        gspFilterTypes = 10,
        
        gspHasFilterTable = 11,
        
        gspFilterTableNumber = 12,
        
        gspHasCustomControl = 13,
        
        gspFilterTableDescription = 14,
        
        gspSummaryFilterDescription = 15,
    }
    
    /// <summary>
    /// TypeLibType 4288 is 0x1000 | 0x80 | 0x40, which combines the TypeLibTypeFlags FDispatchable,
    /// FNonExtensible and FDual. With ComImport and this Guid, the runtime implements casts to the
    /// interface by asking the COM object for this Guid. A cast from an object that lacks it throws
    /// InvalidCastException.
    /// </summary>
    [TypeLibType(4288)]
    [Guid("DB04884B-1443-4361-BFB6-8CEB87B1318B")]
    [ComImport()]
    public interface IBBAPCMApplicationEx {
        
        /// <summary>
        /// The body lives in the COM object; the InternalCall marker is how a ComImport member is
        /// declared without managed code. DispId 1 identifies the method for late-bound IDispatch
        /// calls, and TypeLibFunc 0x41 combines FRestricted and FHidden. The BStr return is
        /// marshalled into a managed string, and the runtime frees the unmanaged BSTR.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [TypeLibFunc(((short)(0x41)))]
        string GetApplicationPostDate();
    }
}
