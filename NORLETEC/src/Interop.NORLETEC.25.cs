/*
 * Declares integer enumerations for payroll records: field codes, child collection codes, filter
 * properties, preference keys, legend items, status values, and validation and warning rule codes.
 * Each enum carries a fixed COM GUID. The types hold no state and make no calls; they only map
 * names to integers, so those integers are what other code and COM clients see. Every enum starts
 * at 1 and none defines a 0 member, so a default or uninitialized value of any of these types
 * matches no named member.
 */
namespace NORLETEC {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// GuidAttribute fixes this enum's identity in the exported type library. A new GUID would make
    /// it a different type to COM clients even if every member stayed the same.
    /// </summary>
    [GuidAttribute("70E82AAF-C616-408C-9302-028327018400")]
    public enum EPYEMPLOYEESFilterProperties {
        
        /// <summary>
        /// Values 1 to 3 are contiguous. A switch that handles all three still needs a default
        /// branch, because C# lets 0 or any other integer be cast to this type without error.
        /// </summary>
        PYEMPLOYEES_FilterProp_1 = 1,
        
        PYEMPLOYEES_FilterProp_Department = 2,
        
        PYEMPLOYEES_FilterProp_Status = 3,
    }
    
    /// <summary>
    /// Only values 1 and 2 are named here. A rule code outside that range can still be cast in, and
    /// Enum.IsDefined is the check that rejects it.
    /// </summary>
    [GuidAttribute("64F5F9CA-7EDF-4692-85E9-1F1F6502DDD8")]
    public enum EPYEMPLOYEESTATEINCOMETAXRules {
        
        PY7EMPLOYEESTATEINCOMETAX_rul_ShouldBeUnique = 1,
        
        PY7EMPLOYEESTATEINCOMETAX_rul_MaxStateCount = 2,
    }
    
    /// <summary>
    /// Members run from 1 through 14 without gaps, so the highest value equals the member count.
    /// Because every value is explicit, inserting a member mid-list does not renumber the others.
    /// Reusing a number, though, makes two names equal, and a switch cannot list both as case
    /// labels.
    /// </summary>
    [GuidAttribute("EA546823-628F-4D62-ABFD-0B6A20998999")]
    public enum EPYEMPLOYEESTATETAXFields {
        
        PYEMPLOYEESTATETAX_fld_PY7EMPLOYEESTATETAXID = 1,
        
        PYEMPLOYEESTATETAX_fld_PY7EMPLOYEESID = 2,
        
        PYEMPLOYEESTATETAX_fld_TAXSTATE = 3,
        
        PYEMPLOYEESTATETAX_fld_STATETAXSTATUS = 4,
        
        PYEMPLOYEESTATETAX_fld_PYWHSTATUSID = 5,
        
        PYEMPLOYEESTATETAX_fld_FAMILYWHSTATUS = 6,
        
        PYEMPLOYEESTATETAX_fld_NUMBEROFEXEMPTIONS = 7,
        
        PYEMPLOYEESTATETAX_fld_BLINDEXEMPTIONS = 8,
        
        PYEMPLOYEESTATETAX_fld_NUMBEROFDEPENDENTS = 9,
        
        PYEMPLOYEESTATETAX_fld_STANDARDALLOWANCE = 10,
        
        PYEMPLOYEESTATETAX_fld_ADDITIONALALLOWANCE = 11,
        
        PYEMPLOYEESTATETAX_fld_WITHHOLDINGADJUSTMENT = 12,
        
        /// <summary>
        /// This description member sits at 13, between count-style members. Its value, not its
        /// position, defines it, so new members can go at 15 and later without disturbing 13 or 14.
        /// </summary>
        PYEMPLOYEESTATETAX_fld_PY7WHSTATUSDesc = 13,
        
        PYEMPLOYEESTATETAX_fld_NUMBERBLINDAGEEXEMPTIONS = 14,
    }
    
    [GuidAttribute("ABCDFD5C-D80C-4592-8E92-477F3C664B6D")]
    public enum EPYEMPLOYEETAXStateWarningRules {
        
        PY7EMPLOYEETAX_warning_StateReportEarnings = 1,
        
        PY7EMPLOYEETAX_warning_StateDonotWithhold = 2,
    }
    
    /// <summary>
    /// Rule codes run from 1 through 16 with no gaps. Code 10 keeps the spelling of its name
    /// exactly as declared, and references must match it character for character.
    /// </summary>
    [GuidAttribute("024204AF-6F00-4FDC-A696-7D7254401D95")]
    public enum EPYEMPPAYTYPESPECIFICRULE {
        
        EMPPAYTYPE_RUL_DEFAULTSCHEDULEEXISTS = 1,
        
        EMPPAYTYPE_RUL_ENDDATE_AFTER_STARTDATE = 2,
        
        EMPPAYTYPE_RUL_EFFECTIVEDATES = 3,
        
        EMPPAYTYPE_RUL_CALCULATEDDATES = 4,
        
        /// <summary>
        /// TypeLibVar(64) sets TypeLibVarFlags.FHidden on this one member in the exported type
        /// library, so type-library browsers do not list it. The member still exists with value 5
        /// and is usable from C# and from COM. Value 16, EMPPAYTYPE_RUL_CHECKAMOUNTISDISTRIBUTED,
        /// has no such flag and stays visible.
        /// </summary>
        [TypeLibVar(64)]
        EMPPAYTYPE_RUL_AMOUNTISDISTRIBUTED = 5,
        
        EMPPAYTYPE_RUL_RESTRICTEMPLOYEE = 6,
        
        EMPPAYTYPE_RUL_RESTRICTEMPLOYEEATTRIBUTES = 7,
        
        EMPPAYTYPE_RUL_RESTRICTPOSITIONS = 8,
        
        EMPPAYTYPE_RUL_RESTRICTEVENTS = 9,
        
        EMPPAYTYPE_RUL_LIMITENDDDATE_AFTER_LIMITSTARTDATE = 10,
        
        EMPPAYTYPE_RUL_VALIDAMOUNTPERPERIOD = 11,
        
        EMPPAYTYPE_RUL_VALIDSCHEDULEOPTIONS = 12,
        
        EMPPAYTYPE_RUL_VALIDACCOUNT = 13,
        
        EMPPAYTYPE_RUL_COMPTYPEEXISTSFORUSERDEFINEDID = 14,
        
        EMPPAYTYPE_RUL_CURRENTSCHEDULE = 15,
        
        EMPPAYTYPE_RUL_CHECKAMOUNTISDISTRIBUTED = 16,
    }
    
    /// <summary>
    /// Field codes 1 through 10 are contiguous. The employee link sits at 2, right after the
    /// record's own id at 1.
    /// </summary>
    [GuidAttribute("3C312F61-35B2-42F8-8116-F2D553C9B175")]
    public enum EPYEVENTSFields {
        
        PYEVENTS_fld_PY7EVENTSID = 1,
        
        PYEVENTS_fld_PY7EMPLOYEESID = 2,
        
        PYEVENTS_fld_EVENTID = 3,
        
        PYEVENTS_fld_SCHEDULEDDATE = 4,
        
        PYEVENTS_fld_ACTUALDATE = 5,
        
        PYEVENTS_fld_APPROVEDBY = 6,
        
        PYEVENTS_fld_APPROVEDBYID = 7,
        
        PYEVENTS_fld_COMMENTS = 8,
        
        PYEVENTS_fld_NOTES = 9,
        
        PYEVENTS_fld_IMPORTID = 10,
    }
    
    /// <summary>
    /// Twenty-five field codes run from 1 to 25 without gaps. The state tax link at 2 and the
    /// withholding status link at 3 come before all the amount and rate members.
    /// </summary>
    [GuidAttribute("2BD5E402-49DA-423E-AA8F-E4CEE5F8DB31")]
    public enum EPYEXEMPTIONSFields {
        
        PYEXEMPTIONS_fld_PY7EXEMPTIONSID = 1,
        
        PYEXEMPTIONS_fld_PY7STATETAXID = 2,
        
        PYEXEMPTIONS_fld_PY7WHSTATUSID = 3,
        
        PYEXEMPTIONS_fld_ALLOWANCEPEREXEMPTION = 4,
        
        PYEXEMPTIONS_fld_STANDARDDEDUCTION = 5,
        
        PYEXEMPTIONS_fld_ALLOWANCEPERDEPENDENT = 6,
        
        PYEXEMPTIONS_fld_DEDUCTIONPERADDITIONAL = 7,
        
        PYEXEMPTIONS_fld_DEDUCTIONRATE = 8,
        
        PYEXEMPTIONS_fld_DEDUCTIONMAX = 9,
        
        PYEXEMPTIONS_fld_DEDUCTIONMIN = 10,
        
        PYEXEMPTIONS_fld_LOWINCOMEEXEMPTION = 11,
        
        PYEXEMPTIONS_fld_SALARYUPTO = 12,
        
        PYEXEMPTIONS_fld_DECREASEBY = 13,
        
        PYEXEMPTIONS_fld_FORINCREASEOF = 14,
        
        PYEXEMPTIONS_fld_TAXCREDIT = 15,
        
        PYEXEMPTIONS_fld_TAXCREDITPERADDITIONAL = 16,
        
        PYEXEMPTIONS_fld_ALLOWANCEPERBLINDAGE = 17,
        
        PYEXEMPTIONS_fld_FIRSTEXEMPTION = 18,
        
        PYEXEMPTIONS_fld_SECONDEXEMPTION = 19,
        
        PYEXEMPTIONS_fld_PERSONALEXEMPTION = 20,
        
        PYEXEMPTIONS_fld_ADDITIONALEXEMPTION = 21,
        
        PYEXEMPTIONS_fld_ADDITIONALWHABOVE = 22,
        
        PYEXEMPTIONS_fld_ADDITIONALWHRATE = 23,
        
        PYEXEMPTIONS_fld_DEMULTIPLIER = 24,
        
        PYEXEMPTIONS_fld_NOWITHHOLDINGBELOW = 25,
    }
    
    /// <summary>
    /// This enum has one member, so the only named value is 1.
    /// </summary>
    [GuidAttribute("39BA90D1-58C5-446F-94A9-0708AA5E3679")]
    public enum EPYEmpActLegendItems {
        
        PYEmpActLegendItemsStatus = 1,
    }
    
    /// <summary>
    /// Preference keys 1 through 5 are separate codes. ShowCalc at 1 and EmpActShowCalc at 5 are
    /// distinct values even though their names overlap.
    /// </summary>
    [GuidAttribute("B3F86810-F241-4DA7-9DAD-7CEC552871B3")]
    public enum EPYEmpActPrefs {
        
        PYEmpAct_ShowCalc = 1,
        
        PYEmpAct_PerEndDates = 2,
        
        PYEmpAct_DefPayDates = 3,
        
        PYEmpAct_Sort = 4,
        
        PYEmpAct_EmpActShowCalc = 5,
    }
    
    /// <summary>
    /// These statuses are distinct codes, not bit flags, and the enum has no Flags attribute.
    /// Paid_And_Posted is 3, which equals Paid | Unpaid (1 | 2). Combining members with bitwise OR
    /// therefore yields a different named status, not a set of statuses.
    /// </summary>
    [GuidAttribute("47B95134-C9D9-4C6F-86C3-B4325CFC64FC")]
    public enum EPYEmpActSettingsStatus {
        
        EPYEmpActStatus_Paid = 1,
        
        EPYEmpActStatus_Unpaid = 2,
        
        EPYEmpActStatus_Paid_And_Posted = 3,
        
        EPYEmpActStatus_Tax_Adjustment = 4,
    }
    
    [GuidAttribute("EB2AD542-1D0D-4DE6-A538-85FB006136FB")]
    public enum EPYEmpCompDedLegendItems {
        
        PYEmpCompDedLegendItemsType = 1,
    }
    
    /// <summary>
    /// The same caution applies here: Pay_Type | Benefit (1 | 2) gives 3, which is Deduction. Treat
    /// each value as exactly one type.
    /// </summary>
    [GuidAttribute("4562E6FB-9E11-4C62-9024-9EF8D4D51A52")]
    public enum EPYEmpCompDedSettingsType {
        
        EPYEmpCompDedType_Pay_Type = 1,
        
        EPYEmpCompDedType_Benefit = 2,
        
        EPYEmpCompDedType_Deduction = 3,
    }
    
    /// <summary>
    /// Preference keys 1 through 4. The ShowCalc name at 1 is a separate key from EmpSumShowCalc at
    /// 2.
    /// </summary>
    [GuidAttribute("D9B32E9E-5C02-484B-AFB3-4304CB430F0E")]
    public enum EPYEmpSumPrefs {
        
        PYEmpSum_ShowCalc = 1,
        
        PYEmpSum_EmpSumShowCalc = 2,
        
        PYEmpSum_EmpSumExpense = 3,
        
        PYEmpSum_EmpSumHideZero = 4,
    }
    
    /// <summary>
    /// A single rule code, value 1.
    /// </summary>
    [GuidAttribute("E4FDA7F5-2BB5-43D7-8B8C-BA303C00D545")]
    public enum EPYEmpchecklistitemRules {
        
        PYEmpchecklistitem_rul_NoDuplicateEmpTrack = 1,
    }
    
    /// <summary>
    /// Detail rule ValidNumUnits is 1 here, but the rule with the same stem in
    /// EPYEmployeeAttendanceSpecificRule is 3. Casting a value from one of these enums to the other
    /// therefore picks an unrelated rule.
    /// </summary>
    [GuidAttribute("609FB878-CCAD-4014-8AF5-1949FFB0EA07")]
    public enum EPYEmployeeAttendanceDetailSpecificRule {
        
        EmployeeAttendanceDetail_rul_ValidNumUnits = 1,
    }
    
    /// <summary>
    /// The one deletion rule code is 1. It is a separate type from the specific-rule enums around
    /// it, even where numbers coincide.
    /// </summary>
    [GuidAttribute("A9F28008-B604-4E66-8C1C-2561B815967B")]
    public enum EPYEmployeeAttendancePlanDeletionRule {
        
        EmpAttendancePlan_deleterul_HasAttendanceRecords = 1,
    }
    
    /// <summary>
    /// Two detail rule codes, 1 and 2.
    /// </summary>
    [GuidAttribute("8A79B95D-54CC-42D1-827C-BFC478A64A92")]
    public enum EPYEmployeeAttendancePlanDetailsSpecificRule {
        
        EmpAttendance_rul_MaxCarryoverpercycle = 1,
        
        EmpAttendance_rul_CycleHours = 2,
    }
    
    /// <summary>
    /// Six plan rule codes run from 1 through 6. The two accrual-date bounds are 3 and 4, and the
    /// ordering rule between them is 2.
    /// </summary>
    [GuidAttribute("02134BDE-AEEF-4844-85F4-5D53FA3C93B1")]
    public enum EPYEmployeeAttendancePlanSpecificRule {
        
        EmpAttendancePlan_rul_UniqueEffectiveDate = 1,
        
        EmpAttendancePlan_rul_AccrEndDate_After_AccrStartDate = 2,
        
        EmpAttendancePlan_rul_AccrStartDate = 3,
        
        EmpAttendancePlan_rul_AccrEndDate = 4,
        
        EmpAttendancePlan_rul_AttendanceStartDate = 5,
        
        EmpAttendancePlan_rul_EffectiveDate = 6,
    }
    
    /// <summary>
    /// Warning codes form their own numbering, starting again at 1.
    /// </summary>
    [GuidAttribute("71F44BAE-AC37-4A6A-B984-7B82E5693443")]
    public enum EPYEmployeeAttendancePlanWarningRules {
        
        PYEmployeeAttendancePlan_Warning_EFFECTIVEDATE = 1,
    }
    
    /// <summary>
    /// Specific rule codes 1 through 5. AttdBalCheck is 5 here, while the warning enum below gives
    /// a name with the same stem the value 1. The two cannot be compared as plain integers.
    /// </summary>
    [GuidAttribute("3DC06E0C-F449-4CAF-83AD-FC06905DD7E0")]
    public enum EPYEmployeeAttendanceSpecificRule {
        
        EmployeeAttendance_rul_EndDate_After_StartDate = 1,
        
        EmployeeAttendance_rul_IsAttendDateinPlan = 2,
        
        EmployeeAttendance_rul_ValidNumUnits = 3,
        
        EmployeeAttendance_rul_FullyDistributed = 4,
        
        EmployeeAttendance_rul_AttdBalCheck = 5,
    }
    
    /// <summary>
    /// A single warning code, value 1, numbered independently of the rule enum above.
    /// </summary>
    [GuidAttribute("71288ECA-540A-4B23-8574-4FFFEC0948A8")]
    public enum EPYEmployeeAttendanceWarningRules {
        
        PYEmployeeAttendance_Warning_AttdBalCheck = 1,
    }
    
    /// <summary>
    /// Child collection codes cover 1 through 20 with no gaps, but declaration order differs from
    /// numeric order: CONTACTS (8) is declared before ADDRESSHEADERS (7). Only the explicit values
    /// count. Enum.GetValues returns members sorted by value, so 7 comes before 8 there, unlike in
    /// the source listing.
    /// </summary>
    [GuidAttribute("32753AAF-D085-4F9F-9778-F7F6E47FEA77")]
    public enum EPYEmployeeChildren {
        
        PYEMPLOYEES_child_NOTEPADS = 1,
        
        PYEMPLOYEES_child_ATTRIBUTES = 2,
        
        PYEMPLOYEES_child_MEDIA = 3,
        
        PYEMPLOYEES_child_HISTORY = 4,
        
        PYEMPLOYEES_child_ACTIONS = 5,
        
        PYEMPLOYEES_child_NAME = 6,
        
        /// <summary>
        /// Value 8 is declared ahead of 7. Code that iterates in declaration order and code that
        /// iterates in value order see these two swapped.
        /// </summary>
        PYEMPLOYEES_child_CONTACTS = 8,
        
        PYEMPLOYEES_child_ADDRESSHEADERS = 7,
        
        PYEMPLOYEES_child_PHOTOOBJECT = 9,
        
        PYEMPLOYEES_child_STATES = 10,
        
        PYEMPLOYEES_child_I9INFO = 11,
        
        PYEMPLOYEES_child_EFTBANKINFO = 12,
        
        PYEMPLOYEES_child_DISTRIBUTION = 13,
        
        PYEMPLOYEES_child_EMPDEPPOSITIONS = 14,
        
        PYEMPLOYEES_child_EVENTS = 15,
        
        PYEMPLOYEES_child_ATTRECORDS = 16,
        
        PYEMPLOYEES_child_ATTPLANS = 17,
        
        PYEMPLOYEES_child_TIMEENTRY = 18,
        
        PYEMPLOYEES_child_LOCALTAX = 19,
        
        PYEMPLOYEES_child_CHECKLIST = 20,
    }
    
    /// <summary>
    /// Warning codes 1 through 4. The salary variant at 2 is a separate code from the general
    /// assignment check at 1.
    /// </summary>
    [GuidAttribute("28BD6A8E-E10B-46B1-A2D1-8A5CE981D430")]
    public enum EPYEmployeePayTypeWarningRules {
        
        PY7EmpPayType_Warning_CheckPayTypeAssigned = 1,
        
        PY7EmpPayType_Warning_CheckPayTypeAssignedSalary = 2,
        
        PY7EmpPayType_Warning_EffectiveDatesOverlap = 3,
        
        PY7EmpPayType_Warning_ValidAccount = 4,
    }
    
    /// <summary>
    /// Eight field codes, 1 through 8. The start and end employee links are 4 and 5, and the
    /// matching mask fields are 6 and 7.
    /// </summary>
    [GuidAttribute("B4272ED4-FDD9-4698-8C52-6C7359AA6062")]
    public enum EPYEmployeeSecurityFields {
        
        PYEMPLOYEESECURITY_fld_PY7EMPLOYEESECURITYID = 1,
        
        PYEMPLOYEESECURITY_fld_PY7GENERALINFOID = 2,
        
        PYEMPLOYEESECURITY_fld_USERSID = 3,
        
        PYEMPLOYEESECURITY_fld_PY7STARTEMPLOYEESID = 4,
        
        PYEMPLOYEESECURITY_fld_PY7ENDEMPLOYEESID = 5,
        
        PYEMPLOYEESECURITY_fld_STARTEMPLOYEEMASK = 6,
        
        PYEMPLOYEESECURITY_fld_ENDEMPLOYEEMASK = 7,
        
        PYEMPLOYEESECURITY_fld_QUERIES7ID = 8,
    }
    
    /// <summary>
    /// Nine rule codes, 1 through 9. Start and end checks alternate in pairs: 1/2, 3/4 and 5/6,
    /// with the ordering rule at 7.
    /// </summary>
    [GuidAttribute("C272745C-0C16-42C6-8E21-B180D8D5DC91")]
    public enum EPYEmployeeSecurityRules {
        
        PYEmployeeSecurity_rul_StartEmpMaskOK = 1,
        
        PYEmployeeSecurity_rul_EndEmpMaskOK = 2,
        
        PYEmployeeSecurity_rul_ValidStartEmp = 3,
        
        PYEmployeeSecurity_rul_ValidEndEmp = 4,
        
        PYEmployeeSecurity_rul_ValidStartEmpMasking = 5,
        
        PYEmployeeSecurity_rul_ValidEndEmpMasking = 6,
        
        PYEmployeeSecurity_rul_ValidEmpOrder = 7,
        
        PYEmployeeSecurity_rul_UserMayExecuteQuery = 8,
        
        PYEmployeeSecurity_rul_ValidQuery = 9,
    }
    
    /// <summary>
    /// These children use the same numbers as the first three employee children (NOTEPADS 1,
    /// ATTRIBUTES 2, MEDIA 3). They are still separate types, and C# needs an explicit cast to move
    /// a value between them.
    /// </summary>
    [GuidAttribute("418A7CF3-0C66-4F62-A4EB-71BDBEF56EDB")]
    public enum EPYEventChildren {
        
        PYEVENTS_child_NOTEPADS = 1,
        
        PYEVENTS_child_ATTRIBUTES = 2,
        
        PYEVENTS_child_MEDIA = 3,
    }
    
    /// <summary>
    /// Warning codes 1 and 2, numbered independently of the employee warning enums.
    /// </summary>
    [GuidAttribute("98965210-54A2-4197-89E4-E5A0ED5DBD4E")]
    public enum EPYEventWarningRules {
        
        PYEvent_Warning_ScheduleDatePastDue = 1,
        
        PYEvent_Warning_EmployeeStatusChange = 2,
    }
    
    /// <summary>
    /// Six field codes, 1 through 6. The parent federal tax link is 2 and the sequence field is 6.
    /// </summary>
    [GuidAttribute("50F819CE-4E4A-4152-8A18-E052E1EEBEDE")]
    public enum EPYFEDTAXDETAILSFields {
        
        PYFEDTAXDETAILS_fld_PY7FEDTAXDETAILSID = 1,
        
        PYFEDTAXDETAILS_fld_PY7FEDTAXID = 2,
        
        PYFEDTAXDETAILS_fld_WAGEOVER = 3,
        
        PYFEDTAXDETAILS_fld_RATE = 4,
        
        PYFEDTAXDETAILS_fld_FEDWHSTATUS = 5,
        
        PYFEDTAXDETAILS_fld_SEQUENCE = 6,
    }
    
    /// <summary>
    /// The 63 field codes run from 1 through 63 without gaps. The EIC members form three parallel
    /// groups of seven in the same order: SINGLE 20–26, MARRIED 27–33 and BOTH 34–40. Matching
    /// members are therefore exactly 7 apart, for example EICSINGLEWAGE1RATE 22,
    /// EICMARRIEDWAGE1RATE 29 and EICBOTHWAGE1RATE 36.
    /// </summary>
    [GuidAttribute("6379A63D-F6BA-49EE-BAC1-6EDB7815DEBE")]
    public enum EPYFEDTAXFields {
        
        PYFEDTAX_fld_PY7FEDTAXID = 1,
        
        PYFEDTAX_fld_EFFECTIVEDATE = 2,
        
        PYFEDTAX_fld_DESCRIPTION = 3,
        
        PYFEDTAX_fld_AP7VENDORSID = 4,
        
        PYFEDTAX_fld_AP7VENDORSNAME = 5,
        
        PYFEDTAX_fld_VENDORID = 6,
        
        PYFEDTAX_fld_FEDPAYSTUBID = 7,
        
        PYFEDTAX_fld_SUPPRATE = 8,
        
        PYFEDTAX_fld_DAILYANNUALIZATIONFACTOR = 9,
        
        PYFEDTAX_fld_DEDUCTIONPEREXEMPTION = 10,
        
        PYFEDTAX_fld_SOCSECPAYSTUBID = 11,
        
        PYFEDTAX_fld_SOCSECRATE = 12,
        
        PYFEDTAX_fld_SOCSECLIMIT = 13,
        
        PYFEDTAX_fld_MEDICAREPAYSTUBID = 14,
        
        PYFEDTAX_fld_MEDICARERATE = 15,
        
        PYFEDTAX_fld_FUTAPAYSTUBID = 16,
        
        PYFEDTAX_fld_FUTARATE = 17,
        
        PYFEDTAX_fld_FUTALIMIT = 18,
        
        PYFEDTAX_fld_ADVANCEEICPAYSTUBID = 19,
        
        PYFEDTAX_fld_EICSINGLEWAGE0 = 20,
        
        PYFEDTAX_fld_EICSINGLEWAGE1 = 21,
        
        PYFEDTAX_fld_EICSINGLEWAGE1RATE = 22,
        
        PYFEDTAX_fld_EICSINGLEWAGE2 = 23,
        
        PYFEDTAX_fld_EICSINGLEWAGE2AMOUNT = 24,
        
        PYFEDTAX_fld_EICSINGLEWAGE3AMOUNT = 25,
        
        PYFEDTAX_fld_EICSINGLESUBTRACTRATE = 26,
        
        PYFEDTAX_fld_EICMARRIEDWAGE0 = 27,
        
        PYFEDTAX_fld_EICMARRIEDWAGE1 = 28,
        
        PYFEDTAX_fld_EICMARRIEDWAGE1RATE = 29,
        
        PYFEDTAX_fld_EICMARRIEDWAGE2 = 30,
        
        PYFEDTAX_fld_EICMARRIEDWAGE2AMOUNT = 31,
        
        PYFEDTAX_fld_EICMARRIEDWAGE3AMOUNT = 32,
        
        PYFEDTAX_fld_EICMARRIEDSUBTRACTRATE = 33,
        
        PYFEDTAX_fld_EICBOTHWAGE0 = 34,
        
        PYFEDTAX_fld_EICBOTHWAGE1 = 35,
        
        PYFEDTAX_fld_EICBOTHWAGE1RATE = 36,
        
        PYFEDTAX_fld_EICBOTHWAGE2 = 37,
        
        PYFEDTAX_fld_EICBOTHWAGE2AMOUNT = 38,
        
        PYFEDTAX_fld_EICBOTHWAGE3AMOUNT = 39,
        
        PYFEDTAX_fld_EICBOTHSUBTRACTRATE = 40,
        
        PYFEDTAX_fld_ADDEDBYID = 41,
        
        PYFEDTAX_fld_DATEADDED = 42,
        
        PYFEDTAX_fld_LASTCHANGEDBYID = 43,
        
        PYFEDTAX_fld_DATECHANGED = 44,
        
        PYFEDTAX_fld_IMPORTID = 45,
        
        PYFEDTAX_fld_PY7GENERALINFOID = 46,
        
        /// <summary>
        /// The interfund set members occupy 47 through 53, one per tax kind, in the same kind order
        /// as the distribution children enum further down.
        /// </summary>
        PYFEDTAX_fld_FEDTAXWH_INTERFUNDSETS7ID = 47,
        
        PYFEDTAX_fld_SOCSECTAXWH_INTERFUNDSETS7ID = 48,
        
        PYFEDTAX_fld_SOCSECTAXET_INTERFUNDSETS7ID = 49,
        
        PYFEDTAX_fld_MEDTAXWH_INTERFUNDSETS7ID = 50,
        
        PYFEDTAX_fld_MEDTAXET_INTERFUNDSETS7ID = 51,
        
        PYFEDTAX_fld_FUTATAX_INTERFUNDSETS7ID = 52,
        
        PYFEDTAX_fld_ADVEIC_INTERFUNDSETS7ID = 53,
        
        /// <summary>
        /// The credit and debit members fill 54 through 63. Tax kinds with both sides, such as
        /// MEDTAXET at 56 and 57, list credit before debit.
        /// </summary>
        PYFEDTAX_fld_FEDTAXWH_USETRANSACTIONDISTRIBUTION_CREDIT = 54,
        
        PYFEDTAX_fld_MEDTAXWH_USETRANSACTIONDISTRIBUTION_CREDIT = 55,
        
        PYFEDTAX_fld_MEDTAXET_USETRANSACTIONDISTRIBUTION_CREDIT = 56,
        
        PYFEDTAX_fld_MEDTAXET_USETRANSACTIONDISTRIBUTION_DEBIT = 57,
        
        PYFEDTAX_fld_SOCSECTAXWH_USETRANSACTIONDISTRIBUTION_CREDIT = 58,
        
        PYFEDTAX_fld_SOCSECTAXET_USETRANSACTIONDISTRIBUTION_CREDIT = 59,
        
        PYFEDTAX_fld_SOCSECTAXET_USETRANSACTIONDISTRIBUTION_DEBIT = 60,
        
        PYFEDTAX_fld_FUTATAX_USETRANSACTIONDISTRIBUTION_CREDIT = 61,
        
        PYFEDTAX_fld_FUTATAX_USETRANSACTIONDISTRIBUTION_DEBIT = 62,
        
        PYFEDTAX_fld_ADVEIC_USETRANSACTIONDISTRIBUTION_DEBIT = 63,
    }
    
    /// <summary>
    /// A single filter property, value 1.
    /// </summary>
    [GuidAttribute("7D2C4838-624C-4877-A980-12CC43449052")]
    public enum EPYFEDTAXFilterProperties {
        
        PYFEDTAX_FilterProp_EffectiveDate = 1,
    }
    
    /// <summary>
    /// Thirty field codes, 1 through 30. The record's own id, the comp type link and the employee
    /// link take 1, 2 and 3.
    /// </summary>
    [GuidAttribute("C97AA3D9-CA4A-43B1-B1C3-66AD4A9AED58")]
    public enum EPYFLEXDISBSFields {
        
        PYFLEXDISBS_fld_PY7FLEXDISBSID = 1,
        
        PYFLEXDISBS_fld_PY7EMPLOYEECOMPTYPESID = 2,
        
        PYFLEXDISBS_fld_PY7EMPLOYEESID = 3,
        
        PYFLEXDISBS_fld_PAYDATE = 4,
        
        PYFLEXDISBS_fld_AMOUNT = 5,
        
        PYFLEXDISBS_fld_COMMENT = 6,
        
        PYFLEXDISBS_fld_NOTES = 7,
        
        PYFLEXDISBS_fld_AP7INVOICESID = 8,
        
        PYFLEXDISBS_fld_IMPORTID = 9,
        
        PYFLEXDISBS_fld_DATEADDED = 10,
        
        PYFLEXDISBS_fld_ADDEDBYID = 11,
        
        PYFLEXDISBS_fld_EMPLOYEESID = 12,
        
        PYFLEXDISBS_fld_EMPLOYEESNAME = 13,
        
        PYFLEXDISBS_fld_EMPLOYEESSN = 14,
        
        PYFLEXDISBS_fld_FLEXPLANID = 15,
        
        PYFLEXDISBS_fld_FLEXDESCRIPTION = 16,
        
        PYFLEXDISBS_fld_LASTCHANGEDBYID = 17,
        
        PYFLEXDISBS_fld_DATECHANGED = 18,
        
        PYFLEXDISBS_fld_EMPLOYEEBALANCE = 19,
        
        PYFLEXDISBS_fld_AVAILBAL = 20,
        
        PYFLEXDISBS_fld_PAIDTODATE = 21,
        
        PYFLEXDISBS_fld_STARTDATE = 22,
        
        PYFLEXDISBS_fld_ENDDATE = 23,
        
        PYFLEXDISBS_fld_CUTOFDATE = 24,
        
        PYFLEXDISBS_fld_TOTALPERIODS = 25,
        
        PYFLEXDISBS_fld_PERIODSUSED = 26,
        
        PYFLEXDISBS_fld_TOTALWITHHELD = 27,
        
        PYFLEXDISBS_fld_PY7GENERALINFOID = 28,
        
        PYFLEXDISBS_fld_EMPCOMPTYPESIMPORTID = 29,
        
        PYFLEXDISBS_fld_MAXAVAILAMOUNT = 30,
    }
    
    /// <summary>
    /// Filter codes 1 and 2. Their order is not the same as the field enum's: here the employee
    /// link comes first at 1.
    /// </summary>
    [GuidAttribute("31B8314F-F9E0-4FBF-8208-5B1C4554EA21")]
    public enum EPYFLEXDISBSFilterProperties {
        
        PYFLEXDISBS_FilterProp_PY7EMPLOYEESID = 1,
        
        PYFLEXDISBS_FilterProp_PY7EMPLOYEECOMPTYPESID = 2,
    }
    
    /// <summary>
    /// Twelve field codes, 1 through 12.
    /// </summary>
    [GuidAttribute("64B1FD62-C228-4AFA-8E87-117127F0BEF2")]
    public enum EPYFLIFields {
        
        PYFLI_fld_PY7FLIID = 1,
        
        PYFLI_fld_PY7STATETAXID = 2,
        
        PYFLI_fld_FLIPAYSTUBID = 3,
        
        PYFLI_fld_FLIRATE = 4,
        
        PYFLI_fld_WAGELIMIT = 5,
        
        PYFLI_fld_IDNUMBER = 6,
        
        PYFLI_fld_INCLUDEINBOX14 = 7,
        
        /// <summary>
        /// C# identifiers are case-sensitive, so references to value 8 must use this member's
        /// lowercase spelling exactly.
        /// </summary>
        pyFLI_fld_employeerate = 8,
        
        PYFLI_fld_AP7VENDORSID = 9,
        
        PYFLI_fld_AP7VENDORSNAME = 10,
        
        PYFLI_fld_VENDORID = 11,
        
        PYFLI_fld_EMPLOYEELIMIT = 12,
    }
    
    /// <summary>
    /// Four field codes, 1 through 4.
    /// </summary>
    [GuidAttribute("CE5DB607-AEB5-446B-A1F0-0B6F7B302335")]
    public enum EPYFSPCHANGESFields {
        
        PYFSPCHANGES_fld_PY7FSPCHANGESID = 1,
        
        PYFSPCHANGES_fld_PY7EMPLOYEECOMPTYPESID = 2,
        
        PYFSPCHANGES_fld_CHANGEDATE = 3,
        
        PYFSPCHANGES_fld_REASON = 4,
    }
    
    /// <summary>
    /// Child codes 1 through 8. Codes 2 through 8 follow the same tax-kind order as the interfund
    /// set fields 47 through 53 in EPYFEDTAXFields.
    /// </summary>
    [GuidAttribute("11A9BA39-9842-481D-98B5-11D704B0BDB2")]
    public enum EPYFederalTaxChildren {
        
        PYFEDTAX_child_FedtaxDetails = 1,
        
        PYFEDTAX_child_FEDTAXWH_DIST = 2,
        
        PYFEDTAX_child_SOCSECTAXWH_DIST = 3,
        
        PYFEDTAX_child_SOCSECTAXET_DIST = 4,
        
        PYFEDTAX_child_MEDTAXWH_DIST = 5,
        
        PYFEDTAX_child_MEDTAXET_DIST = 6,
        
        PYFEDTAX_child_FUTATAX = 7,
        
        PYFEDTAX_child_ADVEIC = 8,
    }
    
    /// <summary>
    /// A single deletion rule code, value 1.
    /// </summary>
    [GuidAttribute("D9C865AB-F4DA-44C8-9C7C-31396A8D9C8A")]
    public enum EPYFlexPlanDeletionRule {
        
        EPYFlexPlan_deleterul_HasInvoiceRecords = 1,
    }
    
    /// <summary>
    /// A single child code, value 1. EPYEventChildren uses 1 for a different child, so the two must
    /// not be mixed.
    /// </summary>
    [GuidAttribute("1F7311B2-B0F0-4FB4-A72E-A37FAE7C1649")]
    public enum EPYFlexdisbChildren {
        
        PYFLEXDISBS_child_ATTRIBUTES = 1,
    }
    
    /// <summary>
    /// Twenty-nine field codes, 1 through 29, with no gaps.
    /// </summary>
    [GuidAttribute("C70B5522-F706-4AF6-BD46-27C30E84BD57")]
    public enum EPYGeneralInfoFields {
        
        PYGENERALINFO_fld_PY7GENERALINFOID = 1,
        
        PYGENERALINFO_fld_SERIALNUMBER = 2,
        
        PYGENERALINFO_fld_PYINSTALLEDPRODUCTS = 3,
        
        PYGENERALINFO_fld_COMPANYID = 4,
        
        PYGENERALINFO_fld_DEFAULTINTERFUNDSETID = 5,
        
        PYGENERALINFO_fld_ADJUSTREF = 6,
        
        PYGENERALINFO_fld_ADJREFTEXT = 7,
        
        PYGENERALINFO_fld_REVERSEREF = 8,
        
        PYGENERALINFO_fld_REVREFTEXT = 9,
        
        PYGENERALINFO_fld_PYJOURNALVALUE = 10,
        
        PYGENERALINFO_fld_COUNTRYCODESID = 11,
        
        PYGENERALINFO_fld_ADDRESSBLOCK = 12,
        
        PYGENERALINFO_fld_CITY = 13,
        
        PYGENERALINFO_fld_COUNTY = 14,
        
        PYGENERALINFO_fld_NZCITY = 15,
        
        PYGENERALINFO_fld_PHONE = 16,
        
        PYGENERALINFO_fld_POSTCODE = 17,
        
        PYGENERALINFO_fld_STATE = 18,
        
        PYGENERALINFO_fld_SUBURB = 19,
        
        PYGENERALINFO_fld_REGION = 20,
        
        PYGENERALINFO_fld_FEDERALTAXID = 21,
        
        PYGENERALINFO_fld_ABN = 22,
        
        PYGENERALINFO_fld_PYPostLastRunBy = 23,
        
        PYGENERALINFO_fld_PYPostLastRunOn = 24,
        
        PYGENERALINFO_fld_EEOCCAT = 25,
        
        PYGENERALINFO_fld_NUMSYSTEMS = 26,
        
        PYGENERALINFO_fld_SYSTEMNAME = 27,
        
        PYGENERALINFO_fld_LASTVALIDATEDBON = 28,
        
        PYGENERALINFO_fld_PYCONVERTED = 29,
    }
    
    /// <summary>
    /// Preference keys 1 through 4. The first three are name, ID and SSN, in that order.
    /// </summary>
    [GuidAttribute("9D4E7190-FBD4-461D-8065-40385EBCA3A7")]
    public enum EPYGeneralPrefs {
        
        PYGeneralEmpName = 1,
        
        PYGeneralEmpID = 2,
        
        PYGeneralEmpSSN = 3,
        
        PYGeneral_TimeAttBatchWiz = 4,
    }
    
    /// <summary>
    /// Thirteen field codes, 1 through 13. The parent I-9 info link is 2.
    /// </summary>
    [GuidAttribute("4F300020-7F37-44C2-84F2-1CD6F8DFC35F")]
    public enum EPYI9INFOACTIONSFields {
        
        PYI9ACTIONS_fld_PY7I9ACTIONSID = 1,
        
        PYI9ACTIONS_fld_PY7EMPI9INFOID = 2,
        
        PYI9ACTIONS_fld_DESCRIPTION = 3,
        
        PYI9ACTIONS_fld_ACTIONTYPE = 4,
        
        PYI9ACTIONS_fld_ACTIONDATEMODE = 5,
        
        PYI9ACTIONS_fld_ACTIONDATE = 6,
        
        PYI9ACTIONS_fld_ACTIONSTATUS = 7,
        
        PYI9ACTIONS_fld_ACTIONPRIORITY = 8,
        
        PYI9ACTIONS_fld_ASSIGNEDTOID = 9,
        
        PYI9ACTIONS_fld_AUTOREMIND = 10,
        
        PYI9ACTIONS_fld_REMINDUSERID = 11,
        
        PYI9ACTIONS_fld_REMINDNUMUNITS = 12,
        
        PYI9ACTIONS_fld_REMINDUNITTYPE = 13,
    }
    
    /// <summary>
    /// A single child code, value 1.
    /// </summary>
    [GuidAttribute("846B98CA-E628-4073-87BA-1D6C12BD2D05")]
    public enum EPYI9actionChildren {
        
        PYI9ACTIONS_child_ATTRIBUTES = 1,
    }
}
