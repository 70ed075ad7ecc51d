/*
 * Numbers the RO security options for COM in blocks by area. Configuration starts at 1,
 * organization runs 31 to 39, mail, notes, query and reports run 50 to 66, and administration runs
 * 70 to 97. Rooms, students, courses, faculty, scheduling, individuals, attendance, grades and
 * classes follow from 100, more configuration runs 300 to 325, more student options 350 to 354,
 * residence life up to 366, and one member sits at 400. Gaps such as 3, 8, 20, 135 and 159 have no
 * member, and a cast int in them fails Enum.IsDefined.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("F334FF26-0E50-45F0-9BC0-F22946F96F3C")]
public enum ESecurityROOptions
{
    /// <summary>
    /// Zero is the default value, so an unset option reads as secOption_ROAll.
    /// </summary>
    secOption_ROAll = 0,
    secOption_ROConfig = 1,
    secOption_ROConfig_General = 2,
    /// <summary>
    /// 3 has no member, so the configuration block runs 1, 2, 4. Values 8 and 20 are skipped the
    /// same way further down.
    /// </summary>
    secOption_ROConfig_AcademicYears = 4,
    secOption_ROConfig_Salutations = 5,
    secOption_ROConfig_Attributes = 6,
    secOption_ROConfig_Letters = 7,
    secOption_ROConfig_BusRules = 9,
    secOption_ROConfig_Tables = 10,
    secOption_ROConfig_Fields = 11,
    secOption_ROConfig_CustomViews = 12,
    secOption_ROConfig_Cycles = 13,
    secOption_ROConfig_MarkingColumns = 14,
    secOption_ROConfig_TimeTables = 15,
    secOption_ROConfig_Patterns = 16,
    secOption_ROConfig_TranslationTables = 17,
    secOption_ROConfig_ChecklistItems = 18,
    secOption_ROConfig_Actions = 19,
    secOption_ROConfig_AcademicYears_VAED = 21,
    secOption_ROConfig_Letters_VAED = 22,
    secOption_ROConfig_Cycles_VAED = 23,
    secOption_ROConfig_MarkingColumns_VAED = 24,
    secOption_ROConfig_TimeTables_VAED = 25,
    secOption_ROConfig_Patterns_VAED = 26,
    secOption_ROConfig_TranslationTables_VAED = 27,
    secOption_ROConfig_SchedulingRules = 28,
    secOption_ROConfig_SchedulingRules_VAED = 29,
    secOption_ROConfig_AcademicYears_Sessions = 30,
    /// <summary>
    /// Organization options start at 31, right after 30, the highest configuration value in this
    /// first block.
    /// </summary>
    secOption_ROOrganizationRecords = 31,
    secOption_ROOrganization = 32,
    secOption_ROOrganization_Addresses = 33,
    secOption_ROOrganization_Relationships = 34,
    secOption_ROOrganization_Attributes = 35,
    secOption_ROOrganization_Notes = 36,
    secOption_ROOrganization_Actions = 37,
    secOption_ROOrganization_History = 38,
    secOption_ROOrganization_Organization = 39,
    secOption_ROMailTypes = 50,
    secOption_ROMailNames = 51,
    secOption_RONotes = 55,
    secOption_RONotePadType = 56,
    secOption_ROQuery = 60,
    secOption_ROQuery_AdditionalSBFields = 61,
    secOption_ROQuery_FAWebInformation = 62,
    secOption_ROReportTypes = 65,
    secOption_ROReportNames = 66,
    secOption_ROAdmin_SystemStats = 70,
    secOption_ROAdmin_Import = 71,
    secOption_ROAdmin_GlobalAdd = 72,
    secOption_ROAdmin_GlobalChange = 73,
    secOption_ROAdmin_GlobalDelete = 74,
    secOption_ROAdmin_GlobalAddActions = 75,
    secOption_ROAdmin_StatusWizards = 76,
    /// <summary>
    /// Flag 64 is TypeLibVarFlags.FHidden. secOption_ROAdmin_StatusWizards_VAED (77) is hidden in
    /// the exported type library but remains an ordinary member to .NET code, Enum.GetValues and
    /// Enum.Parse.
    /// </summary>
    [TypeLibVar((short)64)]
    secOption_ROAdmin_StatusWizards_VAED = 77,
    secOption_ROAdmin_FAWebPost = 78,
    secOption_ROAdmin_SetUpSystem = 79,
    secOption_RODeleteUserTables = 80,
    /// <summary>
    /// Administration jumps from 80 to 90 here, so 81 to 89 have no names.
    /// </summary>
    secOption_ROAdmin_GenerateUIDandPINs = 90,
    secOption_ROAdmin_MergeRecords = 91,
    secOption_ROAdmin_CheckForDupes = 92,
    secOption_ROAdmin_GlobalAddHolds = 93,
    /// <summary>
    /// The dashboard options take 94 to 97, directly after the last administration value at 93.
    /// </summary>
    secOption_RODashboard_ROQuery = 94,
    secOption_RODashboard_ROTestAnalysis = 95,
    secOption_RODashboard_RODemographics = 96,
    secOption_RODashboard_RORecentInfractions = 97,
    secOption_RORoomRecords = 100,
    secOption_RORooms = 101,
    secOption_RORooms_Attributes = 102,
    secOption_RORooms_Schedules = 103,
    secOption_RORooms_Restrictions = 104,
    secOption_RORooms_Courses = 105,
    secOption_ROStudentRecords = 110,
    secOption_ROStudent = 111,
    secOption_ROStudent_Attributes = 112,
    secOption_ROStudent_Notes = 113,
    secOption_ROStudent_Enrollments = 114,
    secOption_ROStudent_AddSals = 115,
    secOption_ROStudent_Address = 116,
    secOption_ROStudent_Conduct = 117,
    secOption_ROStudent_Media = 118,
    secOption_ROStudent_Medical = 119,
    secOption_ROStudent_Education = 120,
    secOption_ROStudent_Relationships = 121,
    secOption_ROStudent_Actions = 122,
    secOption_ROStudent_Activities = 123,
    secOption_ROStudent_FinancialAid = 124,
    secOption_ROStudent_Tests = 125,
    secOption_ROStudent_OnlinePassword = 126,
    secOption_ROStudent_StatusLogEntries = 127,
    secOption_ROStudent_Schedule = 128,
    secOption_ROStudent_Grades = 129,
    secOption_ROCourseRecords = 130,
    secOption_ROCourse = 131,
    secOption_ROCourse_Attributes = 132,
    secOption_ROCourse_Filters = 133,
    secOption_ROCourse_Billing = 134,
    /// <summary>
    /// The course block has no member at 135, so Restrictions2 sits at 136 right after Billing at
    /// 134.
    /// </summary>
    secOption_ROCourse_Restrictions2 = 136,
    secOption_ROCourse_Resources = 137,
    secOption_ROCourse_Requests = 138,
    secOption_ROCourse_Grading = 139,
    secOption_ROCourse_Rules = 140,
    secOption_ROCourse_Students = 141,
    secOption_ROCourse_Classes = 142,
    secOption_ROFacultyRecords = 150,
    secOption_ROFaculty = 151,
    secOption_ROFaculty_Address = 152,
    secOption_ROFaculty_AddSals = 153,
    secOption_ROFaculty_Attributes = 154,
    secOption_ROFaculty_Notes = 155,
    secOption_ROFaculty_Media = 156,
    secOption_ROFaculty_Restrictions1 = 157,
    secOption_ROFaculty_Restrictions2 = 158,
    /// <summary>
    /// 158 is followed by 160; 159 has no member in the faculty block.
    /// </summary>
    secOption_ROFaculty_Conduct = 160,
    secOption_ROFaculty_Actions = 161,
    secOption_ROFaculty_Relationships = 162,
    secOption_ROFaculty_Courses = 163,
    secOption_ROFaculty_OnlinePassword = 164,
    secOption_ROFaculty_Schedule = 165,
    secOption_ROFaculty_History = 166,
    secOption_ROFaculty_Biographical = 167,
    secOption_ROScheduling = 180,
    secOption_ROScheduling_CreateClasses = 181,
    secOption_ROScheduling_CoreCurricula = 182,
    secOption_ROScheduling_CoreCurricula_VAED = 183,
    secOption_ROScheduling_AddCourseRules = 184,
    secOption_ROScheduling_CourseRequests = 185,
    secOption_ROScheduling_CourseRequests_VAED = 186,
    secOption_ROScheduling_SchedulingScenarios = 187,
    secOption_ROScheduling_SchedulingScenarios_VAED = 188,
    secOption_ROScheduling_EnrollStudents = 189,
    secOption_ROScheduling_EnrollStudents_VAED = 190,
    secOption_ROScheduling_GenerateMaster = 191,
    secOption_ROScheduling_GenerateStudent = 192,
    secOption_ROScheduling_ClearStudent = 193,
    secOption_ROScheduling_ClassWaitlists = 194,
    secOption_ROScheduling_ClassWaitlists_VAED = 195,
    secOption_ROIndividualRecords = 210,
    secOption_ROIndividual = 211,
    secOption_ROIndividual_Address = 212,
    secOption_ROIndividual_AddSals = 213,
    secOption_ROIndividual_Relationships = 214,
    secOption_ROIndividual_Attributes = 215,
    secOption_ROIndividual_Notes = 216,
    secOption_ROIndividual_Actions = 217,
    secOption_ROIndividual_OnlinePassword = 218,
    secOption_ROIndividual_Media = 219,
    secOption_ROIndividual_ConvertToFaculty = 220,
    secOption_ROIndividual_ConvertToStudent = 221,
    secOption_ROIndividual_History = 222,
    secOption_ROIndividual_Biographical = 223,
    secOption_ROAttendance = 230,
    secOption_ROAttendance_Entry = 231,
    secOption_ROAttendance_Entry_VAED = 232,
    secOption_ROAttendance_Search = 233,
    secOption_ROAttendance_Admin = 234,
    secOption_ROAttendance_Admin_VAED = 235,
    secOption_ROAttendance_GlobalAddAttendance = 236,
    secOption_ROAttendance_GlobalDeleteAttendance = 237,
    secOption_ROGrades = 250,
    /// <summary>
    /// secOption_ROGrades_Entry is declared before 251 to 253 but has the value 254. Enum.GetValues
    /// and Enum.GetNames return members sorted by value, so they list it after
    /// secOption_ROGrades_EnterGradesByStudent rather than in declaration order.
    /// </summary>
    secOption_ROGrades_Entry = 254,
    secOption_ROGrades_EnterGradesByTeacher = 251,
    secOption_ROGrades_EnterGradesByCourse = 252,
    secOption_ROGrades_EnterGradesByStudent = 253,
    secOption_ROGrades_RunCalculations = 255,
    /// <summary>
    /// This member is also hidden through FHidden in the type library;
    /// secOption_ROGrades_RunCalculations_VAED keeps value 256 for .NET callers.
    /// </summary>
    [TypeLibVar((short)64)]
    secOption_ROGrades_RunCalculations_VAED = 256,
    secOption_ROGrades_ViewProgressForStudents = 257,
    secOption_ROGrades_ViewProgressForHomeroomStudents = 258,
    secOption_ROClass = 280,
    secOption_ROClass_VAED = 281,
    secOption_ROClass_Meetings = 282,
    secOption_ROClass_Attributes = 283,
    secOption_ROClass_Notes = 284,
    secOption_ROConfig_RegistrarSetup = 300,
    secOption_ROConfig_RegistrarSetup_VAED = 301,
    secOption_ROConfig_Skills_VAED = 302,
    secOption_ROConfig_DefaultComments_VAED = 303,
    secOption_ROConfig_PerformanceCategories_VAED = 304,
    secOption_ROConfig_RankIntervals_VAED = 305,
    secOption_ROConfig_CourseAverageCalculations_VAED = 306,
    secOption_ROConfig_GPACalculations_VAED = 307,
    /// <summary>
    /// 309 follows 307 because 308 has no member.
    /// </summary>
    secOption_ROConfig_RankCalculations_VAED = 309,
    secOption_ROConfig_AttendanceCodes = 310,
    /// <summary>
    /// Enum.Parse matches this name only as spelled, with Attendance_Codes.
    /// secOption_ROConfig_AttendanceCodes (310) is a different member.
    /// </summary>
    secOption_ROConfig_Attendance_Codes_VAED = 311,
    secOption_ROConfig_PromotionSchedules = 312,
    secOption_ROConfig_PromotionSchedules_VAED = 313,
    secOption_ROConfig_NetClassroom = 314,
    secOption_ROConfig_DegreeAudits = 315,
    secOption_ROConfig_DegreeAudits_VAED = 316,
    secOption_ROConfig_Classifications = 317,
    secOption_ROConfig_Classifications_VAED = 318,
    secOption_ROConfig_YearCalculations = 319,
    secOption_ROConfig_YearCalculations_VAED = 320,
    secOption_ROConfig_MajorMinor_VAED = 321,
    secOption_ROConfig_TestTypeDefinitions = 322,
    secOption_ROConfig_TestTypeDefinitions_VAED = 323,
    secOption_ROConfig_TestEquivalents = 324,
    secOption_ROConfig_TestEquivalents_VAED = 325,
    /// <summary>
    /// Student options resume at 350, apart from the main student block at 110 to 129. A range test
    /// over 110 to 129 alone misses these five.
    /// </summary>
    secOption_ROStudent_Attendance = 350,
    secOption_ROStudent_History = 351,
    secOption_ROStudent_Biographical = 352,
    secOption_ROStudent_Degrees = 353,
    secOption_ROStudent_HoldCodes = 354,
    secOption_ROIntegration = 360,
    secOption_ROResidenceLife_ResidenceHalls = 361,
    secOption_ROResidenceLife_ResidenceHalls_VAED = 362,
    secOption_ROResidenceLife_Residences = 363,
    secOption_ROResidenceLife_Residences_VAED = 364,
    secOption_ROResidenceLife_Enter = 365,
    secOption_ROResidenceLife_Copy = 366,
    /// <summary>
    /// The largest value, 400, stands alone after 366, so an array indexed by value needs 401
    /// slots.
    /// </summary>
    secOption_ROAdmin_UpdateFAWebStatus = 400
}
