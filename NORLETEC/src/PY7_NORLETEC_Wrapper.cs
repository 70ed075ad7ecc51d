/*
 * Declares only enumerations, with no methods, fields or shared state. Each enum has a fixed
 * System.Runtime.InteropServices.Guid and gives every member an explicit int value. The groups
 * name field numbers, validation and deletion rule numbers, warning numbers, filter types, child
 * collections, legend items and display settings, so callers can pass and compare plain integers
 * by name. Because every value is written out, lines can be reordered without shifting any number,
 * but changing a number or a GUID changes what existing callers receive. No enum is marked Flags,
 * so ToString and Enum.Parse treat each value as one member rather than as a combination of bits.
 */
using System;

namespace NORLETEC
{
    /// <summary>
    /// The Guid attribute fixes this type's identity when it is exposed to COM, and Type.GUID
    /// returns the same value. A newly generated GUID would make the enum a different type to any
    /// COM client built against this one, and the same holds for every Guid line below.
    /// </summary>
    [System.Runtime.InteropServices.Guid("951ED985-DB32-4C2B-AC40-3C51773EDF9C")]
    public enum EPY7COMPTYPESATTRIBUTES
    {
        /// <summary>
        /// Field numbers run from 1 to 13 with no gaps. The value 0 has no name, and an unassigned
        /// field or default(EPY7COMPTYPESATTRIBUTES) holds 0, so a stored 0 never matches any field
        /// here.
        /// </summary>
        PY7COMPTYPESATTRIBUTES_fld_ATTRIBUTESID = 1,
        PY7COMPTYPESATTRIBUTES_fld_ATTRIBUTETYPESID = 2,
        PY7COMPTYPESATTRIBUTES_fld_TEXT = 3,
        PY7COMPTYPESATTRIBUTES_fld_NUM = 4,
        PY7COMPTYPESATTRIBUTES_fld_DATETIME = 5,
        PY7COMPTYPESATTRIBUTES_fld_CURRENCY = 6,
        PY7COMPTYPESATTRIBUTES_fld_BOOLEAN = 7,
        PY7COMPTYPESATTRIBUTES_fld_COMMENTS = 8,
        PY7COMPTYPESATTRIBUTES_fld_SEQUENCE = 9,
        PY7COMPTYPESATTRIBUTES_fld_TABLEENTRIESID = 10,
        PY7COMPTYPESATTRIBUTES_fld_ATTRIBUTEDATE = 11,
        PY7COMPTYPESATTRIBUTES_fld_PARENTID = 12,
        PY7COMPTYPESATTRIBUTES_fld_IMPORTID = 13,
    }

    /// <summary>
    /// Single-member deletion-rule enums like this one hold only the value 1. The type's default is
    /// 0, which names no rule, so comparing with 0 separates an unset value from the one rule.
    /// </summary>
    [System.Runtime.InteropServices.Guid("0AD8D720-7DEE-4705-93E5-9AABC5820E3B")]
    public enum EPY7ChecklistActionDeletionRules
    {
        PY7ChecklistAction_deleterul_HasChecklist = 1,
    }

    [System.Runtime.InteropServices.Guid("0F051C83-1DE6-491C-B714-FF5D2618C5B0")]
    public enum EPY7DEPARTMENTSDeletionRules
    {
        /// <summary>
        /// This member is 1. PY7Positions_deleterul_HasEmployee and PY7Track_deleterul_HasEmployee
        /// are also 1 in their own enums, so only the enum type tells these three rules apart.
        /// </summary>
        PY7DEPARTMENTS_deleterul_HasEmployee = 1,
    }

    [System.Runtime.InteropServices.Guid("FAA823F8-4417-4DBE-AE5E-A8EDEA37F5E8")]
    public enum EPY7DEPARTMENTSRules
    {
        /// <summary>
        /// With explicit numbers, UniqueDepartmentID stays 1 and SupervisorStatusValid stays 2 even
        /// if these lines are swapped.
        /// </summary>
        PY7DEPARTMENTS_rul_UniqueDepartmentID = 1,
        PY7DEPARTMENTS_rul_SupervisorStatusValid = 2,
    }

    [System.Runtime.InteropServices.Guid("D229EEE3-0DA2-47AD-9F29-06293FB5D4CE")]
    public enum EPY7EMPLOYEELOCALTAXDELRules
    {
        PY7EMPLOYEELOCALTAX_deleterul_HasPerofAnotherLocalTax = 1,
    }

    [System.Runtime.InteropServices.Guid("818EA91F-328B-4B11-B1A9-21BFE00E120B")]
    public enum EPY7EMPLOYEEPHOTOSFields
    {
        /// <summary>
        /// PYEMPLOYEESID (2) and PY7EMPLOYEESID (3) are separate members with separate numbers.
        /// Enum.GetName returns a different name for each, and neither is an alias of the other.
        /// </summary>
        PY7EMPLOYEEPHOTOS_fld_PY7EMPLOYEEPHOTOSID = 1,
        PY7EMPLOYEEPHOTOS_fld_PYEMPLOYEESID = 2,
        PY7EMPLOYEEPHOTOS_fld_PY7EMPLOYEESID = 3,
        PY7EMPLOYEEPHOTOS_fld_PHOTO = 4,
    }

    [System.Runtime.InteropServices.Guid("81AA8257-97DF-47FD-8138-59286164F202")]
    public enum EPY7EMPLOYEESTATEINCOMETAXDELRules
    {
        PY7EMPLOYEESTATEINCOMETAX_deleterul_HasLocalTax = 1,
    }

    [System.Runtime.InteropServices.Guid("EE95309E-DAFB-48FB-A6BA-8FB8FC458FB4")]
    public enum EPY7EmpActionAddedFrom
    {
        /// <summary>
        /// Only 1 to 3 are named. Casting another int, such as 4, still compiles and runs without
        /// error, but Enum.IsDefined reports false for it and ToString returns "4".
        /// </summary>
        PY7EmpActionAddedFrom_Employee = 1,
        PY7EmpActionAddedFrom_Tracks = 2,
        PY7EmpActionAddedFrom_ManualChecklist = 3,
    }

    [System.Runtime.InteropServices.Guid("D01538A5-E96B-49AE-8436-1A08F1154778")]
    public enum EPY7EmpActivityFilterType
    {
        /// <summary>
        /// Filter-type enums like this one declare one member valued 1. Different enum types cannot
        /// be compared with == without an explicit cast, so this value cannot be mixed up with
        /// EventFilterType_HRInfo by accident.
        /// </summary>
        EmpActivityFilterType_EmpAtvInfo = 1,
    }

    [System.Runtime.InteropServices.Guid("F56AD5D0-46B3-4DBD-8766-4A2FBE04E970")]
    public enum EPY7EmpAttendanceFilterType
    {
        EmpAttendanceFilterType_EmpAttInfo = 1,
    }

    [System.Runtime.InteropServices.Guid("9B5C7A42-1D3B-452D-BC90-55BAC11414D5")]
    public enum EPY7EmpHRInfoRules
    {
        PY7EmpHRInfo_rul_IsPrimary = 1,
    }

    [System.Runtime.InteropServices.Guid("4579F705-4FA8-4AAB-8DE8-CE8896F2AB07")]
    public enum EPY7EmpSalutations_Options
    {
        /// <summary>
        /// Every member is negative, from -1 down to -5, so none of them equals 0 or any positive
        /// int. The type's default is 0, which names no member here.
        /// </summary>
        PY7EmpSalutations_EmployeeName = -1,
        PY7EmpSalutations_Salutation1 = -2,
        PY7EmpSalutations_Salutation2 = -3,
        PY7EmpSalutations_InformalSalutation = -4,
        /// <summary>
        /// FormalSalutation is -5, the lowest value. Relational comparisons on this enum follow the
        /// integers, so FormalSalutation &lt; EmployeeName is true because -5 &lt; -1.
        /// </summary>
        PY7EmpSalutations_FormalSalutation = -5,
    }

    [System.Runtime.InteropServices.Guid("40C4E20B-2785-4A81-88AD-53C3A616EA2F")]
    public enum EPY7EmployeeEventRules
    {
        PY7EmployeeEvent_rul_AtLeastOneHireConts = 1,
    }

    [System.Runtime.InteropServices.Guid("C7B8CADE-4C94-434D-AFEF-58F6913D0EE6")]
    public enum EPY7EmployeesRules
    {
        /// <summary>
        /// Nine rule numbers, 1 through 9, are declared. A new member given an existing value would
        /// compile, but two names would then share one number and ToString would return only one of
        /// them.
        /// </summary>
        PY7Employees_rul_UniqueEmployeeID = 1,
        PY7Employees_rul_Distribution = 2,
        PY7Employees_rul_OneReminderAccountWithEFTSplitCheck = 3,
        PY7Employees_rul_DuplicateEmployees = 4,
        PY7Employees_rul_InactiveCompTypeCheck = 5,
        PY7Employees_rul_ValidAccount = 6,
        PY7Employees_rul_ValidDistributionAmount = 7,
        PY7Employees_rul_ValidateSSN = 8,
        PY7Employees_rul_ValidScheduleForCurrentYear = 9,
    }

    [System.Runtime.InteropServices.Guid("A17B8299-13A6-41B3-9BD6-FE6A4F8C2C38")]
    public enum EPY7EmployeesWarningRules
    {
        /// <summary>
        /// Unlike most enums here, numbering starts at 0. As a result,
        /// default(EPY7EmployeesWarningRules) equals PY7EMPLOYEETAX_warning_FedReportEarnings, and
        /// an unassigned value looks the same as that warning. The sixteen members run from 0 to 15
        /// without gaps.
        /// </summary>
        PY7EMPLOYEETAX_warning_FedReportEarnings = 0,
        PY7EMPLOYEETAX_warning_FedDonotWithhold = 1,
        PY7EMPLOYEETAX_warning_SocSecReportEarnings = 2,
        PY7EMPLOYEETAX_warning_SocSecDonotWithhold = 3,
        PY7EMPLOYEETAX_warning_MediCareReportEarnings = 4,
        PY7EMPLOYEETAX_warning_MediCareDonotWithhold = 5,
        PY7EMPLOYEE_warning_TotalFTE = 6,
        PY7EMPLOYEELOCALTAX_warning_StateDonotWithhold = 7,
        PY7EMPLOYEELOCALTAX_warning_LocalDonotWithhold = 8,
        PY7EMPLOYEE_warning_CalculatedScheduleChanged = 9,
        PY7EMPLOYEE_warning_HasDupes = 10,
        PY7EMPLOYEE_warning_Calculations = 11,
        /// <summary>
        /// Enum.Parse without ignoreCase must match this exact spelling, with its capital W, as it
        /// must for PY7EMPLOYEE_Warning_ValidAccount at 15.
        /// </summary>
        PY7EMPLOYEE_Warning_FedWHStatus = 12,
        PY7EMPLOYEE_warning_Distribution = 13,
        PY7EMPLOYEE_warning_Bank = 14,
        PY7EMPLOYEE_Warning_ValidAccount = 15,
    }

    [System.Runtime.InteropServices.Guid("F625183E-C56C-471F-B3ED-97E65F6C18C2")]
    public enum EPY7EventFilterType
    {
        EventFilterType_HRInfo = 1,
    }

    [System.Runtime.InteropServices.Guid("8B483A97-24EB-4879-A011-1648EE97F1E5")]
    public enum EPY7FEDTAXDeletionRules
    {
        PY7FEDTAX_deleterul_InUse = 1,
    }

    [System.Runtime.InteropServices.Guid("8BC1AB89-C986-4770-B0BC-F3D3712DBD96")]
    public enum EPY7FlexDisbSaveRules
    {
        /// <summary>
        /// The two save rules are numbered 1 and 2. A cast from 3 yields an unnamed value rather
        /// than an error.
        /// </summary>
        PY7FlexDisb_rul_CheckFlexDate = 1,
        PY7FlexDisb_rul_ValidAmount = 2,
    }

    [System.Runtime.InteropServices.Guid("B4E2F14A-EE20-48B1-8098-17EADAE5D03D")]
    public enum EPY7FlexFilterType
    {
        FlexFilterType_EmpFlex = 1,
    }

    [System.Runtime.InteropServices.Guid("7CF20CF5-8019-4D4D-AB83-4C7EE582FD54")]
    public enum EPY7I9ActionDeletionRules
    {
        /// <summary>
        /// This value is 1, the same as PY7ChecklistAction_deleterul_HasChecklist, which sits in a
        /// separate enum type with its own GUID.
        /// </summary>
        PY7I9Action_deleterul_HasChecklist = 1,
    }

    [System.Runtime.InteropServices.Guid("485A00E4-665A-4360-B572-1CD2774D039D")]
    public enum EPY7POSITIONSDELRules
    {
        PY7Positions_deleterul_HasEmployee = 1,
    }

    [System.Runtime.InteropServices.Guid("131967F0-0205-4013-95DD-8E35C67EBE69")]
    public enum EPY7SCHEDULESDeletionRules
    {
        PY7SCHEDULES_deleterul_IsUsed = 1,
    }

    [System.Runtime.InteropServices.Guid("E888D246-07B9-4A0B-814F-3165139CB1BB")]
    public enum EPY7SchedulesRules
    {
        /// <summary>
        /// The six schedule rules run from 1 to 6. IsUsed here is 4, while
        /// PY7SCHEDULES_deleterul_IsUsed is 1 in its own enum, so the two cannot be exchanged by
        /// value.
        /// </summary>
        PY7Schedules_rul_DateNotInYearSelected = 1,
        PY7Schedules_rul_ScheduleIDExists = 2,
        PY7Schedules_rul_ScheduleExists = 3,
        PY7Schedules_rul_IsUsed = 4,
        PY7Schedules_rul_ValidWeeklyDay = 5,
        PY7Schedules_rul_ScheduleDetailInCalendarYear = 6,
    }

    [System.Runtime.InteropServices.Guid("CFDA461D-3978-40C2-9B22-C8D6E07011EA")]
    public enum EPY7TIMEBATCHDeletionRules
    {
        PYTimebatch_deleterul_DeleteOnlyApprovedBatch = 1,
    }

    [System.Runtime.InteropServices.Guid("7FFCBD55-0F22-46FE-A069-920C3AC22BA8")]
    public enum EPY7TIMEBATCHENTRYDeletionRules
    {
        /// <summary>
        /// This type holds one member valued 1, and it has a GUID separate from
        /// EPY7TIMEBATCHDeletionRules even though both hold one member valued 1.
        /// </summary>
        PYTimebatchentry_deleterul_HasAttendanceRecords = 1,
    }

    [System.Runtime.InteropServices.Guid("0AA445F6-3480-455A-A6CD-20291D5E749A")]
    public enum EPY7TIMEBATCHENTRYRules
    {
        /// <summary>
        /// The eight entry rules run from 1 to 8. A caller holding the int 8 gets
        /// PY7TIMEBATCHENTRY_rul_AttdBalCheck by casting it to EPY7TIMEBATCHENTRYRules.
        /// </summary>
        PY7TIMEBATCHENTRY_rul_PaytypePieceRate = 1,
        PY7TIMEBATCHENTRY_rul_ValidPayTypeOrAttCode = 2,
        PY7TIMEBATCHENTRY_rul_ValidDates = 3,
        PY7TIMEBATCHENTRY_rul_AttPlanExists = 4,
        PY7TIMEBATCHENTRY_rul_ValidNumUnits = 5,
        PY7TIMEBATCHENTRY_rul_IsAttendDateinPlan = 6,
        PY7TIMEBATCHENTRY_rul_FullyDistributed = 7,
        PY7TIMEBATCHENTRY_rul_AttdBalCheck = 8,
    }

    [System.Runtime.InteropServices.Guid("79EE8D07-5C24-429D-BC35-B4AD1C4C9A1F")]
    public enum EPY7TIMEBATCHRules
    {
        /// <summary>
        /// ValidDates is 1 here but 3 in EPY7TIMEBATCHENTRYRules, so a raw int only identifies the
        /// rule once the enum type is known.
        /// </summary>
        PY7TIMEBATCH_rul_ValidDates = 1,
        PY7TIMEBATCH_rul_CheckManualStatusChange = 2,
    }

    [System.Runtime.InteropServices.Guid("FA14E510-A086-4192-8F3A-1BAE69AE8075")]
    public enum EPY7TIMEBATCHSFilterProperties
    {
        /// <summary>
        /// The three filter properties are numbered 1 to 3. Declaration order matches numeric
        /// order, so Enum.GetValues returns them in the order written.
        /// </summary>
        PY7TIMEBATCH_FilterProp_BatchStatusNotCalculated = 1,
        PY7TIMEBATCH_FilterProp_InCalculationBatch = 2,
        PY7TIMEBATCH_FilterProp_InSelectedList = 3,
    }

    [System.Runtime.InteropServices.Guid("BB70EF1D-684B-4F37-95C5-0B191F2EE77A")]
    public enum EPY7TimebatchFilterType
    {
        PYTIMEBATCHFilterType_Timebatch = 1,
    }

    [System.Runtime.InteropServices.Guid("35701B56-79A6-4C98-99FB-D1381ED8F87A")]
    public enum EPY7TrackChecklistDeletionRules
    {
        PY7TrackChecklist_deleterul_HasAction = 1,
    }

    [System.Runtime.InteropServices.Guid("6A0F1DAD-F1B8-4197-B685-2403FC6B7936")]
    public enum EPY7TrackDeletionRules
    {
        /// <summary>
        /// The two track deletion rules are 1 and 2. HasEmployee shares the value 1 with
        /// PY7DEPARTMENTS_deleterul_HasEmployee, but as a different type it needs a cast to
        /// compare.
        /// </summary>
        PY7Track_deleterul_HasEmployee = 1,
        PY7Track_deleterul_HasTrack = 2,
    }

    [System.Runtime.InteropServices.Guid("9A4D965B-0244-4EE2-BEFF-5BFE52BDB819")]
    public enum EPY7TracksRules
    {
        PY7Tracks_rul_UniqueTrackID = 1,
    }

    [System.Runtime.InteropServices.Guid("B6FA191F-F15E-4938-B94B-41B0E6F66A68")]
    public enum EPY7TracksdetailRules
    {
        /// <summary>
        /// The four detail rules run from 1 to 4 without gaps, and 0 names none of them.
        /// </summary>
        PY7Tracksdetail_rul_ValidRequestUnitRange = 1,
        PY7Tracksdetail_rul_FirstItemDateNotBasedOnPreviousItem = 2,
        PY7Tracksdetail_rul_DateReqtdNotBsdOnCompIfAddedWhenPrevItem = 3,
        PY7Tracksdetail_rul_ChecklistItemIsUnique = 4,
    }

    [System.Runtime.InteropServices.Guid("17D2AF32-65ED-4A99-A3E5-48B01A45C0EA")]
    public enum EPYACCRUEATTENDANCE
    {
        /// <summary>
        /// Field numbers run from 1 to 29 with no gaps. DEBITACCOUNTDESCRIPTION, the last, is 29,
        /// so Enum.GetValues returns 29 entries in ascending order.
        /// </summary>
        PYACCRUEATTENDANCE_fld_BALANCEASOF = 1,
        PYACCRUEATTENDANCE_fld_BALANCEDATE = 2,
        PYACCRUEATTENDANCE_fld_POST = 3,
        PYACCRUEATTENDANCE_fld_POSTDATE = 4,
        PYACCRUEATTENDANCE_fld_REVERSE = 5,
        PYACCRUEATTENDANCE_fld_REVERSEDATE = 6,
        PYACCRUEATTENDANCE_fld_INCLUDENEGATIVE = 7,
        PYACCRUEATTENDANCE_fld_CREATEQUERY = 8,
        PYACCRUEATTENDANCE_fld_USETRANSACTIONDISTRIBUTION_DEBIT = 9,
        PYACCRUEATTENDANCE_fld_USETRANSACTIONDISTRIBUTION_CREDIT = 10,
        PYACCRUEATTENDANCE_fld_INTERFUNDSETSID = 11,
        PYACCRUEATTENDANCE_fld_JOURNAL = 12,
        PYACCRUEATTENDANCE_fld_SHOWSUMMARY = 13,
        PYACCRUEATTENDANCE_fld_SHOWCOMBINEDTOTALS = 14,
        PYACCRUEATTENDANCE_fld_SHOWTRANDISTDETAILS = 15,
        PYACCRUEATTENDANCE_fld_PRINTREPORT = 16,
        PYACCRUEATTENDANCE_fld_INCLUDEEMPLOYEES = 17,
        PYACCRUEATTENDANCE_fld_INCLUDEEMPLOYEESCURRENTSTATUS = 18,
        PYACCRUEATTENDANCE_fld_INCLUDEPAYTYPES = 19,
        PYACCRUEATTENDANCE_fld_INCLUDEPAYCATEGORIES = 20,
        PYACCRUEATTENDANCE_fld_INCLUDEDEPARTMENTS = 21,
        PYACCRUEATTENDANCE_fld_INCLUDESUPERVISORS = 22,
        PYACCRUEATTENDANCE_fld_INCLUDEATTENDANCEPLANS = 23,
        PYACCRUEATTENDANCE_fld_INCLUDEATTENDANCETYPES = 24,
        PYACCRUEATTENDANCE_fld_INCLUDEEMPLOYEEATTRIBUTES = 25,
        PYACCRUEATTENDANCE_fld_CREDITACCOUNTNUMBER = 26,
        PYACCRUEATTENDANCE_fld_CREDITACCOUNTDESCRIPTION = 27,
        PYACCRUEATTENDANCE_fld_DEBITACCOUNTNUMBER = 28,
        PYACCRUEATTENDANCE_fld_DEBITACCOUNTDESCRIPTION = 29,
    }

    [System.Runtime.InteropServices.Guid("78D14FFF-800C-49FC-960C-BA5A780FA8D4")]
    public enum EPYACTIVITYFields
    {
        /// <summary>
        /// The twelve fields run from 1 to 12. Any added field would need 13 or more to keep each
        /// number tied to a single name.
        /// </summary>
        PYACTIVITY_fld_PY7CALCULATIONSID = 1,
        PYACTIVITY_fld_PY7EMPLOYEESID = 2,
        PYACTIVITY_fld_CHECKS7ID = 3,
        PYACTIVITY_fld_PERIODENDDATE = 4,
        PYACTIVITY_fld_PAYDATE = 5,
        PYACTIVITY_fld_STATUS = 6,
        PYACTIVITY_fld_GROSSPAY = 7,
        PYACTIVITY_fld_TAXES = 8,
        PYACTIVITY_fld_DEDUCTIONS = 9,
        PYACTIVITY_fld_NETPAY = 10,
        PYACTIVITY_fld_EMPLOYERBENEFITS = 11,
        PYACTIVITY_fld_CHECKNUMBER = 12,
    }

    [System.Runtime.InteropServices.Guid("9CA4E201-DF08-4929-A22A-F297A169D22C")]
    public enum EPYALLOCATIONSFields
    {
        /// <summary>
        /// Allocation field numbers run from 1 through 33. The last three are PY7FEDTAXID (31),
        /// AP7INVOICESID (32) and AP7CREDTIMEMOSID (33), so any new member would need 34 or higher
        /// to avoid sharing a value.
        /// </summary>
        PYALLOCATIONS_fld_PY7ALLOCATIONSID = 1,
        PYALLOCATIONS_fld_PY7CALCULATIONSID = 2,
        PYALLOCATIONS_fld_COMPTYPE = 3,
        PYALLOCATIONS_fld_PY7EMPLOYEECOMPTYPESID = 4,
        PYALLOCATIONS_fld_EMPLOYERALLOCATION = 5,
        PYALLOCATIONS_fld_DEDUCTIONTYPE = 6,
        PYALLOCATIONS_fld_AMOUNT = 7,
        PYALLOCATIONS_fld_HOURS = 8,
        PYALLOCATIONS_fld_FEDERALTAX = 9,
        PYALLOCATIONS_fld_SOCSECTAX = 10,
        PYALLOCATIONS_fld_MEDICARE = 11,
        PYALLOCATIONS_fld_FUTA = 12,
        PYALLOCATIONS_fld_STATETAX = 13,
        PYALLOCATIONS_fld_SUTA = 14,
        PYALLOCATIONS_fld_SDI = 15,
        PYALLOCATIONS_fld_LOCALTAX = 16,
        PYALLOCATIONS_fld_INCLUDEON941 = 17,
        PYALLOCATIONS_fld_W2BOXNUMBER = 18,
        PYALLOCATIONS_fld_BOXCODE = 19,
        PYALLOCATIONS_fld_RATE = 20,
        PYALLOCATIONS_fld_PY7STATETAXID = 21,
        PYALLOCATIONS_fld_PY7LOCALTAXID = 22,
        PYALLOCATIONS_fld_ADJGROSS = 23,
        PYALLOCATIONS_fld_ADJSUPGROSS = 24,
        PYALLOCATIONS_fld_COMPTYPEID = 25,
        PYALLOCATIONS_fld_PY7TIMESHEETDETAILSID = 26,
        PYALLOCATIONS_fld_EMPLOYEEWH = 27,
        PYALLOCATIONS_fld_EMPLOYEEREXPENSEAMOUNT = 28,
        PYALLOCATIONS_fld_BENEFITCATEGORY = 29,
        PYALLOCATIONS_fld_DEDUCTIONCATEGORY = 30,
        PYALLOCATIONS_fld_PY7FEDTAXID = 31,
        PYALLOCATIONS_fld_AP7INVOICESID = 32,
        PYALLOCATIONS_fld_AP7CREDTIMEMOSID = 33,
    }

    [System.Runtime.InteropServices.Guid("105BF5F6-D35E-4604-8141-C9C74AD88A31")]
    public enum EPYAPINVOICESFields
    {
        /// <summary>
        /// The 25 invoice fields run from 1 to 25. PERIODENDDATE1 and PERIODENDDATE2 are separate
        /// members, numbered 2 and 3.
        /// </summary>
        PYAPINVOICES_fld_PY7APINVOICESID = 1,
        PYAPINVOICES_fld_PERIODENDDATE1 = 2,
        PYAPINVOICES_fld_PERIODENDDATE2 = 3,
        PYAPINVOICES_fld_TRANSACTIONDATE = 4,
        PYAPINVOICES_fld_DUEDATE = 5,
        PYAPINVOICES_fld_POSTSTATUS = 6,
        PYAPINVOICES_fld_POSTDATE = 7,
        PYAPINVOICES_fld_QUERYCALC = 8,
        PYAPINVOICES_fld_QUERYINV = 9,
        PYAPINVOICES_fld_QUERYCTRL = 10,
        PYAPINVOICES_fld_DATEADDED = 11,
        PYAPINVOICES_fld_ADDEDBYID = 12,
        PYAPINVOICES_fld_REPORTPARAMETERNAMES7ID = 13,
        PYAPINVOICES_fld_NAME = 14,
        PYAPINVOICES_fld_DESCRIPTION = 15,
        PYAPINVOICES_fld_PERIODENDVALUE = 16,
        PYAPINVOICES_fld_TRANSACTIONVALUE = 17,
        PYAPINVOICES_fld_DUEDATEITEM = 18,
        PYAPINVOICES_fld_POSTSTATUSITEM = 19,
        PYAPINVOICES_fld_POSTDATEITEM = 20,
        PYAPINVOICES_fld_INVOICENUMBER = 21,
        PYAPINVOICES_fld_IMPORTID = 22,
        PYAPINVOICES_fld_PY7GENERALINFOID = 23,
        PYAPINVOICES_fld_DATECHANGED = 24,
        PYAPINVOICES_fld_LASTCHANGEDBYID = 25,
    }

    [System.Runtime.InteropServices.Guid("50A43D5D-6AA4-47F5-9083-D9B8A9A0BECE")]
    public enum EPYATTENDANCECODESFields
    {
        /// <summary>
        /// The eight attendance code fields run from 1 to 8, and SEQUENCE is the highest.
        /// </summary>
        PYATTENDANCECODES_fld_PY7ATTENDANCECODESID = 1,
        PYATTENDANCECODES_fld_ATTENDANCETYPE = 2,
        PYATTENDANCECODES_fld_CODEID = 3,
        PYATTENDANCECODES_fld_DESCRIPTION = 4,
        PYATTENDANCECODES_fld_ACTIVE = 5,
        PYATTENDANCECODES_fld_PAYTYPE = 6,
        PYATTENDANCECODES_fld_PAYTYPEOPTION = 7,
        PYATTENDANCECODES_fld_SEQUENCE = 8,
    }

    [System.Runtime.InteropServices.Guid("AB1C6B1D-BD73-4A2A-BA0B-6BFAD46C133B")]
    public enum EPYATTENDANCECODESFilterProperties
    {
        /// <summary>
        /// FilterProp_1 is the only member and has the value 1. EPYATTENDANCEPLANSFilterProperties
        /// declares a member of the same pattern and value, but as different enum types they need
        /// an explicit cast before they can be compared.
        /// </summary>
        PYATTENDANCECODES_FilterProp_1 = 1,
    }

    [System.Runtime.InteropServices.Guid("5583CC29-93B1-4973-8870-F51F7E4BBD7E")]
    public enum EPYATTENDANCEPLANDETAILSFields
    {
        /// <summary>
        /// The fourteen plan detail fields run from 1 to 14. Because of the explicit values,
        /// ACCRUALSTARTDATE stays 11 and ACCRUALENDDATE stays 12 wherever they are placed.
        /// </summary>
        PYATTENDANCEPLANDETAILS_fld_PY7ATTENDANCEPLANDETAILSID = 1,
        PYATTENDANCEPLANDETAILS_fld_PY7ATTENDANCEPLANSID = 2,
        PYATTENDANCEPLANDETAILS_fld_ATTENDANCETYPE = 3,
        PYATTENDANCEPLANDETAILS_fld_CARRYOVERPERCYCLE = 4,
        PYATTENDANCEPLANDETAILS_fld_TOTALCARRYOVER = 5,
        PYATTENDANCEPLANDETAILS_fld_ACCRUEPERCYCLE = 6,
        PYATTENDANCEPLANDETAILS_fld_BEGBALANCE = 7,
        PYATTENDANCEPLANDETAILS_fld_MAXAVAILABLE = 8,
        PYATTENDANCEPLANDETAILS_fld_ACCRUALCYCLE = 9,
        PYATTENDANCEPLANDETAILS_fld_MONTHS = 10,
        PYATTENDANCEPLANDETAILS_fld_ACCRUALSTARTDATE = 11,
        PYATTENDANCEPLANDETAILS_fld_ACCRUALENDDATE = 12,
        PYATTENDANCEPLANDETAILS_fld_ATTENDANCEEARNEDTYPE = 13,
        PYATTENDANCEPLANDETAILS_fld_CYCLEHOURS = 14,
    }

    [System.Runtime.InteropServices.Guid("7255FF3E-8EE6-4855-97C3-D0BBBE725C0B")]
    public enum EPYATTENDANCEPLANSFields
    {
        /// <summary>
        /// The twelve plan fields run from 1 to 12 with no gaps.
        /// </summary>
        PYATTENDANCEPLANS_fld_PY7ATTENDANCEPLANSID = 1,
        PYATTENDANCEPLANS_fld_PLANID = 2,
        PYATTENDANCEPLANS_fld_PLANDESCRIPTION = 3,
        PYATTENDANCEPLANS_fld_STATUS = 4,
        PYATTENDANCEPLANS_fld_PLANYEARTYPE = 5,
        PYATTENDANCEPLANS_fld_STARTDATE = 6,
        PYATTENDANCEPLANS_fld_ADDEDBYID = 7,
        PYATTENDANCEPLANS_fld_DATEADDED = 8,
        PYATTENDANCEPLANS_fld_LASTCHANGEDBYID = 9,
        PYATTENDANCEPLANS_fld_DATECHANGED = 10,
        PYATTENDANCEPLANS_fld_PY7GENERALINFOID = 11,
        PYATTENDANCEPLANS_fld_IMPORTID = 12,
    }

    [System.Runtime.InteropServices.Guid("98B3A229-3F57-47DC-A01D-7B19CC6A0E24")]
    public enum EPYATTENDANCEPLANSFilterProperties
    {
        PYATTENDANCEPLANS_FilterProp_1 = 1,
    }

    [System.Runtime.InteropServices.Guid("983CA4D9-5B07-4175-BA4A-07A7B676ABAE")]
    public enum EPYAccountCharactersticStatic
    {
        /// <summary>
        /// Values start at 1001 and 1002 rather than 1. Neither equals any value declared by
        /// another enum in this file, whose highest value is 33.
        /// </summary>
        localstaticnum_Project = 1001,
        localstaticnum_Class = 1002,
    }

    [System.Runtime.InteropServices.Guid("CDC6586F-A607-4401-A165-B3FBB80CF608")]
    public enum EPYAccrueAttendanceChildren
    {
        /// <summary>
        /// The two child members, DISTRIBUTION and FILTER, are 1 and 2. The default of 0 names
        /// neither of them.
        /// </summary>
        ACCRUEATTENDANCE_child_DISTRIBUTION = 1,
        ACCRUEATTENDANCE_child_FILTER = 2,
    }

    [System.Runtime.InteropServices.Guid("7690C8C1-03DF-490A-A10C-D3B512319376")]
    public enum EPYAccrueAttendanceRule
    {
        /// <summary>
        /// The four accrue rules run from 1 to 4. Their numbers are independent of the 1 to 29
        /// field numbers in EPYACCRUEATTENDANCE.
        /// </summary>
        PYACCRUEATTENDANCE_rul_DISTRIBUTION_REQUIRED = 1,
        PYACCRUEATTENDANCE_rul_VALIDREVERSEDATE = 2,
        PYACCRUEATTENDANCE_rul_OPENFYPOSTDATE = 3,
        PYACCRUEATTENDANCE_rul_OPENFYREVERSEDATE = 4,
    }

    [System.Runtime.InteropServices.Guid("F873F3BE-F3CC-4EB6-99D6-B639989C4D8E")]
    public enum EPYActionsDeletionRules
    {
        PYActions_deleterul_LinkedToTrackChecklist = 1,
    }

    [System.Runtime.InteropServices.Guid("A6D6C996-28F8-49E5-8962-6A1871B7FCD9")]
    public enum EPYActivityNodes
    {
        /// <summary>
        /// The four nodes are numbered 1 to 4. The fourth name has no underscore after
        /// PYActivityNodes, and Enum.Parse must match it exactly as written.
        /// </summary>
        PYActivityNodes_GROSS = 1,
        PYActivityNodes_TAX = 2,
        PYActivityNodes_DEDUCTION = 3,
        PYActivityNodesEMPLOYEREXPENSE = 4,
    }

    [System.Runtime.InteropServices.Guid("F9C03450-871A-4F4D-9822-BA1C12474DDA")]
    public enum EPYAdvancedSecurity
    {
        /// <summary>
        /// The values skip 1, 6, 7 and 10 and stop at 11. A cast from 1 therefore gives an unnamed
        /// value whose ToString is "1". 0 is Access_All, which is also what an unassigned field of
        /// this type holds.
        /// </summary>
        AdvancedSecurity_Access_All = 0,
        AdvancedSecurity_Access_Selected = 2,
        AdvancedSecurity_Deny_Selected = 3,
        AdvancedSecurity_Access_Query = 4,
        AdvancedSecurity_Deny_Query = 5,
        AdvancedSecurity_Access_Range = 8,
        AdvancedSecurity_Deny_Range = 9,
        /// <summary>
        /// Deny_All is 11, the highest value. A range check such as value &lt;= 11 admits every
        /// named member, but it also admits the unnamed 1, 6, 7 and 10.
        /// </summary>
        AdvancedSecurity_Deny_All = 11,
    }

    [System.Runtime.InteropServices.Guid("58FDB30B-75AD-4B99-A71C-E68B3F439CB1")]
    public enum EPYAllocationChildren
    {
        PYAllocation_child_Distribution = 1,
    }

    [System.Runtime.InteropServices.Guid("CEEBE7FF-668A-44F7-ACC5-AF7979032B5C")]
    public enum EPYAllocationRules
    {
        /// <summary>
        /// The nine allocation rules run from 1 to 9 with no gaps.
        /// </summary>
        PYAllocation_rul_ValidAllocationFlag = 1,
        PYAllocation_rul_OtherPayAllocationDist = 2,
        PYAllocation_rul_PayTypeHours = 3,
        PYAllocation_rul_RegularPayAllocationDist = 4,
        PYAllocation_rul_SpecialPayAllocationDist = 5,
        PYAllocation_rul_OvertimeAllocationDist = 6,
        PYAllocation_rul_RegularPayAllocationTotalDist = 7,
        PYAllocation_rul_SpecialPayAllocationTotalDist = 8,
        PYAllocation_rul_OvertimeAllocationTotalDist = 9,
    }

    [System.Runtime.InteropServices.Guid("E60A83C2-ACF5-48F9-9C06-3BE6DAA28F36")]
    public enum EPYAllocationSpecificRules
    {
        /// <summary>
        /// This enum starts its own numbering at 1, so ValidAmount shares the value 1 with
        /// PYAllocation_rul_ValidAllocationFlag above. Only the enum type, not the number alone,
        /// tells them apart.
        /// </summary>
        PYAllocation_rul_ValidAmount = 1,
    }

    [System.Runtime.InteropServices.Guid("683A2A1B-117F-43F3-B1E3-4CBD7DF73329")]
    public enum EPYAttEntryLegendItems
    {
        PYAttEntryLegendItemsGeneral = 1,
    }

    [System.Runtime.InteropServices.Guid("A7DA12D4-D6C9-4270-A1E0-A11604D1AD7D")]
    public enum EPYAttEntrySettingsGeneral
    {
        /// <summary>
        /// Each legend-item and general-settings enum from here on starts at 1. Their default of 0
        /// names no member, so an unset value cannot be mistaken for a real item.
        /// </summary>
        EPYAttEntryGeneral_Alt_Row_Bg_Color = 1,
    }

    [System.Runtime.InteropServices.Guid("2D04C80F-2FB1-4E1F-8EB4-A33608E5821D")]
    public enum EPYAttSumLegendItems
    {
        PYAttSumLegendItemsGeneral = 1,
    }

    [System.Runtime.InteropServices.Guid("54A94253-D684-46A1-B904-5B77141FCBFE")]
    public enum EPYAttSumSettingsGeneral
    {
        /// <summary>
        /// The two row-colour settings are 1 and 2. Because the values are explicit, swapping these
        /// lines does not change either number.
        /// </summary>
        EPYAttSumGeneral_Att_Type_Row_Color = 1,
        EPYAttSumGeneral_Att_Code_Row_Color = 2,
    }

    [System.Runtime.InteropServices.Guid("D02D4FD8-475C-4316-85ED-0C77718B7C95")]
    public enum EPYAttendancePlanChildren
    {
        PYAttendancePlan_child_PlanDetails = 1,
    }

    [System.Runtime.InteropServices.Guid("138ED1E9-F66C-444D-932A-CBB24908FEEF")]
    public enum EPYAttendancePlanDetailSpecificRule
    {
        PYAttendancePlanDetail_Rul_MaxCarryoverpercycle = 1,
        PYAttendancePlanDetail_Rul_CycleHours = 2,
        PYAttendancePlanDetail_rul_EndDate_After_StartDate = 3,
        PYAttendancePlanDetail_rul_SpecificDate = 4,
        PYAttendancePlanDetail_Rul_Months = 5,
    }

    [System.Runtime.InteropServices.Guid("7B9C0312-C3F2-4A51-BDDB-00FD6020757C")]
    public enum EPYAttendancePlanSpecificRule
    {
        PYAttendancePlan_UniquePlanID = 1,
    }

    [System.Runtime.InteropServices.Guid("21B66C16-A2A8-4093-A739-4ADBCFD8FC72")]
    public enum EPYBankLegendItems
    {
        /// <summary>
        /// The two bank legend items are 1 and 2. EPYBankRegisterLegendItems below reuses 1 and 2
        /// for different names in its own type.
        /// </summary>
        PYBankLegendItemsType = 1,
        PYBankLegendItemsEFTStatus = 2,
    }

    [System.Runtime.InteropServices.Guid("839E0470-BE88-4D3B-9C6C-2919CB0848B6")]
    public enum EPYBankRegisterLegendItems
    {
        /// <summary>
        /// The four register legend items run from 1 to 4. PostStatus is 4, the highest value.
        /// </summary>
        PYBankRegisterLegendItemsGeneral = 1,
        PYBankRegisterLegendItemsType = 2,
        PYBankRegisterLegendItemsStatus = 3,
        PYBankRegisterLegendItemsPostStatus = 4,
    }

    [System.Runtime.InteropServices.Guid("6507448F-B82C-43D5-9E34-07CA5A29FA91")]
    public enum EPYBankRegisterSettingsGeneral
    {
        /// <summary>
        /// The three general settings run from 1 to 3, and like the other settings enums here, 0
        /// has no name.
        /// </summary>
        EPYBankRegisterGeneral_Alt_Row_Color = 1,
        EPYBankRegisterGeneral_Neg_Bal_Color = 2,
        EPYBankRegisterGeneral_Bal_Col_Bg_Color = 3,
    }
}
