/*
 * Numbers the PY security options for COM in numeric blocks: employee options from 1, attendance
 * and flex plan up to 33, mail, notes, query and reports from 50, configuration and administration
 * from 70 to 104, and further options from 201 to 259. The numbering has gaps: 34 to 49, 105 to
 * 200, and single values such as 72, 74, 79, 80 and 83. Casting an arbitrary int can therefore
 * give a value that Enum.IsDefined rejects and that ToString prints as a bare number.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("82E8957B-6AB9-486A-ACA8-AA0BF14A272C")]
public enum ESecurityPYOptions
{
    /// <summary>
    /// Zero is the default value for this type, so an uninitialised option field reads as
    /// secOption_PYAll.
    /// </summary>
    secOption_PYAll = 0,
    secOption_PYEmployeeRecords = 1,
    secOption_PYEmployee = 2,
    secOption_PYEmployee_HRInfo = 3,
    secOption_PYEmployee_Distribution = 4,
    secOption_PYEmployee_CompSettings = 5,
    secOption_PYEmployee_Address = 6,
    secOption_PYEmployee_Activity = 7,
    secOption_PYEmployee_Attendance = 8,
    secOption_PYEmployee_TimeSheets = 9,
    secOption_PYEmployee_Actions = 10,
    secOption_PYEmployee_Attributes = 11,
    secOption_PYEmployee_Notes = 12,
    secOption_PYEmployee_Media = 13,
    secOption_PYEmployee_History = 14,
    secOption_PYEmployee_Events = 15,
    secOption_PYEmployee_TaxSettings = 16,
    secOption_PYEmployee_AttendancePlan = 17,
    secOption_PYEmployee_AttendanceRecord = 18,
    secOption_PYEmployee_BankInfo = 19,
    secOption_PYEmployee_FlexPlan = 20,
    secOption_PYEmployee_Checklist = 21,
    secOption_PYEmployee_AssignDepPos = 22,
    secOption_PYEmployee_ViewPhoto = 23,
    secOption_PYEmployee_I9Info = 24,
    secOption_PYEmployee_HistoricEntry = 25,
    secOption_PYEmployee_AdjustTaxLiability = 26,
    /// <summary>
    /// Attendance records begin at 27, right after the last employee sub-option at 26, so the
    /// employee block is 1 to 26 with no gap.
    /// </summary>
    secOption_PYAttendanceRecords = 27,
    secOption_PYAttendance = 28,
    secOption_PYAttendance_AttributeNotes = 29,
    secOption_PYFlexPlanRecords = 30,
    secOption_PYFlexPlan = 31,
    secOption_PYFlexPlan_AttributesNotes = 32,
    secOption_PYFlexPlan_Invoice = 33,
    /// <summary>
    /// Mail options jump to 50. For example, (ESecurityPYOptions)40 is not a named member, and
    /// Enum.IsDefined returns false for it.
    /// </summary>
    secOption_PYMailTypes = 50,
    secOption_PYMailNames = 51,
    secOption_PYNotes = 55,
    secOption_PYNotePadType = 56,
    secOption_PYQuery = 60,
    secOption_PYDeleteUserTables = 61,
    secOption_PYReportTypes = 65,
    secOption_PYReportNames = 66,
    secOption_PYConfig = 70,
    secOption_PYConfig_General = 71,
    /// <summary>
    /// 73 follows 71 directly because 72 has no member. The configuration block skips 74, 79, 80
    /// and 83 in the same way.
    /// </summary>
    secOption_PYConfig_Attributes = 73,
    secOption_PYConfig_BusRules = 75,
    secOption_PYConfig_Tables = 76,
    secOption_PYConfig_Fields = 77,
    secOption_PYConfig_Distribution = 78,
    secOption_PYConfig_PostingInfo = 81,
    secOption_PYConfig_DefaultAccounts = 82,
    secOption_PYConfig_Salutations = 84,
    secOption_PYConfig_Positions = 85,
    secOption_PYConfig_AttendanceCode = 86,
    secOption_PYConfig_AttendanceType = 87,
    secOption_PYConfig_AttendancePlan = 88,
    secOption_PYConfig_Tracks = 89,
    secOption_PYConfig_Benefits = 90,
    secOption_PYConfig_Deductions = 91,
    secOption_PYConfig_PayTypes = 92,
    secOption_PYConfig_CheckLists = 93,
    secOption_PYAdmin_SystemStats = 94,
    secOption_PYAdmin_Import = 95,
    secOption_PYAdmin_GlobalAdd = 96,
    secOption_PYAdmin_GlobalChange = 97,
    secOption_PYAdmin_GlobalDelete = 98,
    secOption_PYAdmin_Post = 99,
    secOption_PYAdmin_CheckForDupes = 100,
    secOption_PYAdmin_MergeDupeEmployees = 101,
    secOption_PYConfig_Schedules = 102,
    secOption_PYConfig_Departments = 103,
    secOption_PYConfig_Taxes = 104,
    /// <summary>
    /// The block from 201 begins here, with 105 to 200 unused. A lookup table indexed by value
    /// needs 260 slots to reach secOption_PYAdmin_CreateAPInvoicesForPYLiabilities at 259.
    /// </summary>
    secOption_PYDashboard_Query = 201,
    secOption_PYAddresses = 202,
    secOption_PYConfig_PositionsAttributes = 203,
    secOption_PYConfig_PositionsNotes = 204,
    secOption_PYConfig_PositionsHistoryOfChanges = 205,
    secOption_PYConfig_PositionsMedia = 206,
    /// <summary>
    /// Each _VAED member has its own number. secOption_PYConfig_Schedules is 102 while
    /// secOption_PYConfig_Schedules_VAED is 207, so a test on one never matches the other.
    /// </summary>
    secOption_PYConfig_Schedules_VAED = 207,
    secOption_PYConfig_Departments_VAED = 208,
    secOption_PYConfig_PayTypesRestrictions = 209,
    secOption_PYConfig_PayTypesSchedule = 210,
    secOption_PYConfig_PayTypesGLDistribution = 211,
    secOption_PYConfig_PayTypesAttributesNotes = 212,
    secOption_PYConfig_DeductionsRestrictions = 213,
    secOption_PYConfig_DeductionsSchedule = 214,
    secOption_PYConfig_DeductionsGLDistributions = 215,
    secOption_PYConfig_DeductionsAttributesNotes = 216,
    secOption_PYConfig_DeductionsCreateEmpContBenefit = 217,
    secOption_PYConfig_BenefitsRestrictions = 218,
    secOption_PYConfig_BenefitsSchedule = 219,
    secOption_PYConfig_BenefitsGLDistributions = 220,
    secOption_PYConfig_BenefitsAttributesNotes = 221,
    secOption_PYConfig_Taxes_VAED = 222,
    secOption_PYConfig_AttendanceType_VAED = 223,
    secOption_PYConfig_AttendancePlan_VAED = 224,
    secOption_PYProcess_GrpAssignment = 225,
    secOption_PYProcess_TimeEntry = 226,
    secOption_PYProcess_Calculations = 227,
    secOption_PYProcess_TimeEntry_VAED = 228,
    secOption_PYProcess_TimeEntry_ApprTimeEntryBatch = 229,
    secOption_PYProcess_Calculations_VAED = 230,
    secOption_PYProcess_Calculations_AdjustCalculations = 231,
    secOption_PYDashboard_EmployeeTurnover = 232,
    secOption_PYDashboard_BenefitUsageandCostAnalysis = 233,
    secOption_PYDashboard_EmployeeCensusEEOCTracking = 234,
    secOption_PYDashboard_CompensationandEmpExp = 235,
    secOption_PYDashboard_TimeEntryAnalysis = 236,
    secOption_PYConfig_Positions_VAED = 237,
    secOption_PYEmpPayTypeRecords = 238,
    secOption_PYEmpPayType = 239,
    secOption_PYEmpPayType_Schedule = 240,
    secOption_PYEmpPayType_AttributesNotes = 241,
    secOption_PYEmpDeductionRecords = 242,
    secOption_PYEmpDeduction = 243,
    secOption_PYEmpDeduction_Schedule = 244,
    secOption_PYEmpDeduction_AttributesNotes = 245,
    secOption_PYEmpBenefitRecords = 246,
    secOption_PYEmpBenefit = 247,
    secOption_PYEmpBenefit_Schedule = 248,
    secOption_PYEmpBenefit_AttributesNotes = 249,
    secOption_PYConfig_AttendanceCode_VAED = 250,
    secOption_PYConfig_Tracks_VAED = 251,
    secOption_PYConfig_Benefits_VAED = 252,
    secOption_PYConfig_Deductions_VAED = 253,
    secOption_PYConfig_PayTypes_VAED = 254,
    secOption_PYConfig_CheckLists_VAED = 255,
    /// <summary>
    /// From here the values pass 255 and no longer fit in a byte. An unchecked cast to byte wraps
    /// 256 to 0, which is secOption_PYAll.
    /// </summary>
    secOption_PYStateTax = 256,
    secOption_PYAdmin_AccrueAttendance = 257,
    secOption_PYProcess_TimeEntry_ViewPayRateInfo = 258,
    secOption_PYAdmin_CreateAPInvoicesForPYLiabilities = 259
}
