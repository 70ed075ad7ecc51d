#pragma warning disable 1591

namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// EPYEMPI9INFO Enumeration
    /// </summary>
    [Guid("D4527E74-6A24-4B73-986E-DD9CD67EAE58")]
    public enum EPYEMPI9INFOFields
    {
        
        /// <summary>
        /// Numbering starts at 1, so default(EPYEMPI9INFOFields), which is 0, names no member, and
        /// an unset variable of this type shows 0 rather than a field name. The record's own
        /// identifier is 1 and PY7EMPLOYEESID is 2. The attendance, attendance plan, comp type,
        /// local tax and EFT bank field enums below use the same layout for their first two values.
        /// </summary>
        PYEMPI9INFO_fld_PY7EMPI9INFOID = 1,
        
        PYEMPI9INFO_fld_PY7EMPLOYEESID = 2,
        
        PYEMPI9INFO_fld_CITIZENSHIPSTATUS = 3,
        
        PYEMPI9INFO_fld_ALIENNUMBER = 4,
        
        /// <summary>
        /// EXPIRATIONDATE is 5, EXPIRATIONDATE1 is 15, and EXPIRATIONDATE2, EXPIRATIONDATEBOTH1 and
        /// EXPIRATIONDATEBOTH2 are 21 to 23. Because these related members are not one contiguous
        /// run, code that handles all of them has to name each one rather than test a numeric
        /// range.
        /// </summary>
        PYEMPI9INFO_fld_EXPIRATIONDATE = 5,
        
        PYEMPI9INFO_fld_LISTOPTION = 6,
        
        PYEMPI9INFO_fld_LISTADOCUMENTATION = 7,
        
        PYEMPI9INFO_fld_LISTBDOCUMENTATION = 8,
        
        PYEMPI9INFO_fld_LISTCDOCUMENTATION = 9,
        
        PYEMPI9INFO_fld_ISSUINGAUTHORITYA = 10,
        
        PYEMPI9INFO_fld_ISSUINGAUTHORITYB = 11,
        
        PYEMPI9INFO_fld_ISSUINGAUTHORITYC = 12,
        
        PYEMPI9INFO_fld_DOCUMENTNUMBER1 = 13,
        
        PYEMPI9INFO_fld_DOCUMENTNUMBER2 = 14,
        
        PYEMPI9INFO_fld_EXPIRATIONDATE1 = 15,
        
        PYEMPI9INFO_fld_ADDEDBYID = 16,
        
        PYEMPI9INFO_fld_LASTCHANGEDBYID = 17,
        
        PYEMPI9INFO_fld_DATECHANGED = 18,
        
        PYEMPI9INFO_fld_DATEADDED = 19,
        
        PYEMPI9INFO_fld_IMPORTID = 20,
        
        PYEMPI9INFO_fld_EXPIRATIONDATE2 = 21,
        
        PYEMPI9INFO_fld_EXPIRATIONDATEBOTH1 = 22,
        
        PYEMPI9INFO_fld_EXPIRATIONDATEBOTH2 = 23,
        
        PYEMPI9INFO_fld_DOCUMENTNUMBERBOTH1 = 24,
        
        /// <summary>
        /// The highest value is 25. Casting any other int, such as 26, to this type compiles and
        /// runs without error; only Enum.IsDefined reports that no member has that number.
        /// </summary>
        PYEMPI9INFO_fld_DOCUMENTNUMBERBOTH2 = 25,
    }
    
    /// <summary>
    /// EPYEMPLOYEEATTENDANCE Enumeration
    /// </summary>
    [Guid("F9CA40F0-ED71-4BCD-80DF-712F03138A27")]
    public enum EPYEMPLOYEEATTENDANCEChildren
    {
        
        /// <summary>
        /// A Children enum numbers a record's nested collections separately from its fields. Value
        /// 1 here (Details) and value 1 in EPYEMPLOYEEATTENDANCEFields (the record identifier) name
        /// different things, so the enum type, not the number, tells which list a value belongs to.
        /// </summary>
        PYEMPLOYEEATTENDANCE_child_Details = 1,
        
        PYEMPLOYEEATTENDANCE_child_Attributes = 2,
    }
    
    /// <summary>
    /// EPYEMPLOYEEATTENDANCEDETAILS Enumeration
    /// </summary>
    [Guid("2A89E89D-E26F-4153-B5D9-DA5CFF3EDC82")]
    public enum EPYEMPLOYEEATTENDANCEDETAILSFields
    {
        
        /// <summary>
        /// The details field list puts its own identifier at 1 and the parent attendance record's
        /// identifier at 2. That parent identifier has the same name as value 1 of
        /// EPYEMPLOYEEATTENDANCEFields.
        /// </summary>
        PYEMPLOYEEATTENDANCEDETAILS_fld_PY7EMPLOYEEATTENDANCEDETAILSID = 1,
        
        PYEMPLOYEEATTENDANCEDETAILS_fld_PY7EMPLOYEEATTENDANCEID = 2,
        
        PYEMPLOYEEATTENDANCEDETAILS_fld_ATTENDANCEDATE = 3,
        
        PYEMPLOYEEATTENDANCEDETAILS_fld_HOURSWORKED = 4,
    }
    
    /// <summary>
    /// EPYEMPLOYEEATTENDANCE Enumeration
    /// </summary>
    [Guid("8E07134D-5C60-4A19-A260-C461AD915ABE")]
    public enum EPYEMPLOYEEATTENDANCEFields
    {
        
        /// <summary>
        /// Every value is written out explicitly, so adding a member does not shift the others. A
        /// new member needs an unused number, here 15. Reusing a number gives two names for one
        /// value, and ToString may then return either name.
        /// </summary>
        PYEMPLOYEEATTENDANCE_fld_PY7EMPLOYEEATTENDANCEID = 1,
        
        PYEMPLOYEEATTENDANCE_fld_PY7EMPLOYEESID = 2,
        
        PYEMPLOYEEATTENDANCE_fld_PY7ATTENDANCECODESID = 3,
        
        PYEMPLOYEEATTENDANCE_fld_STARTDATE = 4,
        
        PYEMPLOYEEATTENDANCE_fld_ENDDATE = 5,
        
        PYEMPLOYEEATTENDANCE_fld_STATUS = 6,
        
        PYEMPLOYEEATTENDANCE_fld_NUMUNITS = 7,
        
        PYEMPLOYEEATTENDANCE_fld_COMMENTS = 8,

        /// <summary>
        /// NOTES (9) and COMMENTS (8) are separate values. A comparison against one never matches
        /// the other.
        /// </summary>
        PYEMPLOYEEATTENDANCE_fld_NOTES = 9,

        PYEMPLOYEEATTENDANCE_fld_SUMMARIZED = 10,
        
        PYEMPLOYEEATTENDANCE_fld_ATTENDANCECODEDESC = 11,
        
        PYEMPLOYEEATTENDANCE_fld_PY7CALCULATIONSID = 12,
        
        PYEMPLOYEEATTENDANCE_fld_IMPORTID = 13,
        
        PYEMPLOYEEATTENDANCE_fld_PY7TIMEBATCHENTRYID = 14,
    }
    
    /// <summary>
    /// EPYEMPLOYEEATTENDANCEPLAN Enumeration
    /// </summary>
    [Guid("B1F59505-BD7C-4F9A-A91F-BD18802A9D5F")]
    public enum EPYEMPLOYEEATTENDANCEPLANChildren
    {
        
        /// <summary>
        /// This enum has one member, so 1 is its only named value and every other number, including
        /// the default 0, is unnamed.
        /// </summary>
        PYEMPLOYEEATTENDANCEPLAN_child_Details = 1,
    }
    
    /// <summary>
    /// EPYEMPLOYEEATTENDANCEPLANDETAILS Enumeration
    /// </summary>
    [Guid("FBFC6136-DE7F-40F8-B1A8-0564E6E75C4A")]
    public enum EPYEMPLOYEEATTENDANCEPLANDETAILSFields
    {
        
        /// <summary>
        /// As in the attendance details enum, the row's own identifier is 1 and the parent plan's
        /// identifier is 2, which matches value 1 of EPYEMPLOYEEATTENDANCEPLANFields.
        /// </summary>
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_PY7EMPLOYEEATTENDANCEPLANDETAILSID = 1,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_PY7EMPLOYEEATTENDANCEPLANID = 2,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_ATTENDANCETYPEID = 3,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_INITIALCARRYOVER = 4,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_CARRYOVERPERCYCLE = 5,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_TOTALCARRYOVER = 6,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_ACCRUEDPERCYCLE = 7,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_ACCRUEDHOURS = 8,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_BEGINBALANCE = 9,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_MAXAVAILABLE = 10,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_ACCRUALCYCLE = 11,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_MONTHS = 12,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_ATTENDANCEEARNED = 13,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_CYCLEHOURS = 14,
        
        /// <summary>
        /// ACCRUALSTARTDATE and ACCRUALENDDATE take the last two numbers, 15 and 16, so 17 is the
        /// next free value.
        /// </summary>
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_ACCRUALSTARTDATE = 15,
        
        PYEMPLOYEEATTENDANCEPLANDETAILS_fld_ACCRUALENDDATE = 16,
    }
    
    /// <summary>
    /// EPYEMPLOYEEATTENDANCEPLAN Enumeration
    /// </summary>
    [Guid("8A743BB7-5DF6-43EA-BBBD-8FD370AB6D2F")]
    public enum EPYEMPLOYEEATTENDANCEPLANFields
    {
        
        /// <summary>
        /// EMPLOYEEID, EMPLOYEENAME and EMPLOYEESSN are 8, 9 and 10 here, but 5, 6 and 7 in
        /// EPYEMPLOYEECOMPTYPESFields. A name shared across enums does not carry the same number.
        /// </summary>
        PYEMPLOYEEATTENDANCEPLAN_fld_PY7EMPLOYEEATTENDANCEPLANID = 1,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_PY7EMPLOYEESID = 2,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_PLANID = 3,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_PLANDESCRIPTION = 4,
 
        PYEMPLOYEEATTENDANCEPLAN_fld_PLANYEARTYPE = 5,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_STARTDATE = 6,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_EFFECTIVEDATE = 7,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_EMPLOYEEID = 8,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_EMPLOYEENAME = 9,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_EMPLOYEESSN = 10,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_NOTES = 11,
        
        PYEMPLOYEEATTENDANCEPLAN_fld_IMPORTID = 12,
    }
    
    /// <summary>
    /// EPYEMPLOYEECOMPTYPE Enumeration
    /// </summary>
    [Guid("95C7E099-2B23-4328-AD8A-B99F7763AD84")]
    public enum EPYEMPLOYEECOMPTYPEChildren
    {
        
        /// <summary>
        /// The member prefix PYEMPLOYEECOMPTYPES_ matches the fields enum, but the type name has no
        /// final S. A qualified name such as PYEMPLOYEECOMPTYPES_child_FSP is therefore found under
        /// EPYEMPLOYEECOMPTYPEChildren. This FSP child (3) is also distinct from the FSP field
        /// (33).
        /// </summary>
        PYEMPLOYEECOMPTYPES_child_SCHEDULEDETAILS = 1,
        
        PYEMPLOYEECOMPTYPES_child_FILTERS = 2,
        
        PYEMPLOYEECOMPTYPES_child_FSP = 3,
        
        PYEMPLOYEECOMPTYPES_child_ATTRIBUTES = 4,
    }
    
    /// <summary>
    /// EPYEMPLOYEECOMPTYPES Enumeration
    /// </summary>
    [Guid("4E6618C1-B475-466D-A4FF-05BA926916DB")]
    public enum EPYEMPLOYEECOMPTYPESFields
    {
        
        PYEMPLOYEECOMPTYPES_fld_PY7EMPLOYEECOMPTYPESID = 1,
        
        PYEMPLOYEECOMPTYPES_fld_PY7EMPLOYEESID = 2,
        
        PYEMPLOYEECOMPTYPES_fld_RECORDTYPE = 3,
        
        PYEMPLOYEECOMPTYPES_fld_PY7COMPTYPESID = 4,
        
        PYEMPLOYEECOMPTYPES_fld_EMPLOYEEID = 5,
        
        PYEMPLOYEECOMPTYPES_fld_EMPLOYEENAME = 6,
        
        PYEMPLOYEECOMPTYPES_fld_EMPLOYEESSN = 7,
        
        PYEMPLOYEECOMPTYPES_fld_PAYCATEGORY = 8,
        
        PYEMPLOYEECOMPTYPES_fld_USERDEFINED_FORDISPLAY = 9,
        
        PYEMPLOYEECOMPTYPES_fld_COMPTYPESID = 10,
        
        PYEMPLOYEECOMPTYPES_fld_VALIDITYOPTIONS = 11,
        
        PYEMPLOYEECOMPTYPES_fld_VALIDITYSTARTDATE = 12,
        
        PYEMPLOYEECOMPTYPES_fld_VALIDTHROUGH = 13,
        
        PYEMPLOYEECOMPTYPES_fld_RATETYPE = 14,
        
        PYEMPLOYEECOMPTYPES_fld_UNIT = 15,
        
        PYEMPLOYEECOMPTYPES_fld_AMOUNTTYPE = 16,
        
        /// <summary>
        /// AMOUNTTYPE is 16 and the five AMOUNTTYPE_ members are 17 to 21, each a value of its own.
        /// A test for AMOUNTTYPE does not match AMOUNTTYPE_HOURLY (19) or any other suffixed
        /// member.
        /// </summary>
        PYEMPLOYEECOMPTYPES_fld_AMOUNTTYPE_SALARY = 17,
        
        PYEMPLOYEECOMPTYPES_fld_AMOUNTTYPE_FIXEDAMOUNT = 18,
        
        PYEMPLOYEECOMPTYPES_fld_AMOUNTTYPE_HOURLY = 19,
        
        PYEMPLOYEECOMPTYPES_fld_AMOUNTTYPE_PIECERATE = 20,
        
        PYEMPLOYEECOMPTYPES_fld_AMOUNTTYPE_PERCENTOFGROSS = 21,
        
        /// <summary>
        /// AMOUNT, PERCENT and PERCENTAGE are 22, 23 and 24. PERCENT and PERCENTAGE are distinct
        /// values, not aliases for one field.
        /// </summary>
        PYEMPLOYEECOMPTYPES_fld_AMOUNT = 22,
        
        PYEMPLOYEECOMPTYPES_fld_PERCENT = 23,
        
        PYEMPLOYEECOMPTYPES_fld_PERCENTAGE = 24,
        
        PYEMPLOYEECOMPTYPES_fld_BENEFITGROUPTERMLIFE = 25,
        
        PYEMPLOYEECOMPTYPES_fld_PY7ATTENDANCECODESID = 26,
        
        PYEMPLOYEECOMPTYPES_fld_DEFAULTUNITS = 27,
        
        PYEMPLOYEECOMPTYPES_fld_OVERTIMEPAY = 28,
        
        PYEMPLOYEECOMPTYPES_fld_SCHEDULEOPTIONS = 29,
        
        PYEMPLOYEECOMPTYPES_fld_LIMITSSCHEDULEOPTIONS = 30,
        
        PYEMPLOYEECOMPTYPES_fld_LIMITSTARTDATE = 31,
        
        PYEMPLOYEECOMPTYPES_fld_LIMITENDDATE = 32,
        
        /// <summary>
        /// FSP through FSPELIGIBILITYDATE form a run of five consecutive values, 33 to 37.
        /// </summary>
        PYEMPLOYEECOMPTYPES_fld_FSP = 33,
        
        PYEMPLOYEECOMPTYPES_fld_FSPSTARTDATE = 34,
        
        PYEMPLOYEECOMPTYPES_fld_FSPENDDATE = 35,
        
        PYEMPLOYEECOMPTYPES_fld_FSPCUTOFFDATE = 36,
        
        PYEMPLOYEECOMPTYPES_fld_FSPELIGIBILITYDATE = 37,
        
        /// <summary>
        /// The begin group (38 to 40) and the stop group (41 to 43) have the same three-member
        /// shape: the base field, its OPTIONS member, then its VALUE member.
        /// </summary>
        PYEMPLOYEECOMPTYPES_fld_COMPTYPEBEGIN = 38,
        
        PYEMPLOYEECOMPTYPES_fld_COMPTYPEBEGINOPTIONS = 39,
        
        PYEMPLOYEECOMPTYPES_fld_COMPTYPEBEGINVALUE = 40,
        
        PYEMPLOYEECOMPTYPES_fld_COMPTYPESTOP = 41,
        
        PYEMPLOYEECOMPTYPES_fld_COMPTYPESTOPOPTIONS = 42,
        
        PYEMPLOYEECOMPTYPES_fld_COMPTYPESTOPVALUE = 43,

        PYEMPLOYEECOMPTYPES_fld_NOTES = 44,

        PYEMPLOYEECOMPTYPES_fld_SCHEDULEVIEWTYPE = 45,

        PYEMPLOYEECOMPTYPES_fld_DESCRIPTION = 46,

        PYEMPLOYEECOMPTYPES_fld_CREDITATTENDANCEHOURS = 47,

        PYEMPLOYEECOMPTYPES_fld_AP7VENDORSID = 48,

        PYEMPLOYEECOMPTYPES_fld_AP7INVOICESID = 49,

        PYEMPLOYEECOMPTYPES_fld_PAYSTUBID = 50,

        PYEMPLOYEECOMPTYPES_fld_ORGINALCOMPTYPEID = 51,

        PYEMPLOYEECOMPTYPES_fld_PAIDTODATE = 52,
        
        /// <summary>
        /// The change-tracking members here run ADDEDBYID, DATEADDED, LASTCHANGEDBYID, DATECHANGED
        /// as 53 to 56. Other enums in this file order the same four names differently.
        /// </summary>
        PYEMPLOYEECOMPTYPES_fld_ADDEDBYID = 53,
        
        PYEMPLOYEECOMPTYPES_fld_DATEADDED = 54,
        
        PYEMPLOYEECOMPTYPES_fld_LASTCHANGEDBYID = 55,
        
        PYEMPLOYEECOMPTYPES_fld_DATECHANGED = 56,
        
        PYEMPLOYEECOMPTYPES_fld_IMPORTID = 57,
        
        PYEMPLOYEECOMPTYPES_fld_PY7GENERALINFOID = 58,

        PYEMPLOYEECOMPTYPES_fld_BELONGSTOCHECK = 59,

        PYEMPLOYEECOMPTYPES_fld_W2BOXNUMBER = 60,

        PYEMPLOYEECOMPTYPES_fld_BOXCODE = 61,

        PYEMPLOYEECOMPTYPES_fld_CHECKCOMPTYPESCHEDULE = 62,

        PYEMPLOYEECOMPTYPES_fld_CALCULATEDSCHEDULECOUNT = 63,

        PYEMPLOYEECOMPTYPES_fld_INCLUDENONCASHBENEFITS = 64,

        /// <summary>
        /// NUMDECIMALS is 65, the highest value, so this enum has exactly 65 members, numbered 1 to
        /// 65.
        /// </summary>
        PYEMPLOYEECOMPTYPES_fld_NUMDECIMALS = 65,
    }
    
    /// <summary>
    /// EPYEMPLOYEECOMPTYPESFilter Enumeration
    /// </summary>
    [Guid("7C8E1069-32C5-4120-AAA8-41630F5F4963")]
    public enum EPYEMPLOYEECOMPTYPESFilterFields
    {
        
        /// <summary>
        /// The filter's only field is 1. The filter properties below are numbered in a separate
        /// enum, so filter field 1 and filter property 1 are unrelated.
        /// </summary>
        PYEMPLOYEECOMPTYPES_FilterFld_One = 1,
    }
    
    /// <summary>
    /// EPYEMPLOYEECOMPTYPESFilter Enumeration
    /// </summary>
    [Guid("BA254FEA-7F79-4E7F-9219-33A39BC6E192")]
    public enum EPYEMPLOYEECOMPTYPESFilterProperties
    {
        
        /// <summary>
        /// These properties are numbered 1 to 13. EmployeeID here is 1, while the comp type field
        /// named EMPLOYEEID is 5, so the two lists cannot be used in place of each other.
        /// </summary>
        PYEMPLOYEECOMPTYPES_FilterProp_EmployeeID = 1,
        
        PYEMPLOYEECOMPTYPES_FilterProp_CompTypeCategory = 2,
        
        PYEMPLOYEECOMPTYPES_FilterProp_EffectiveUntil = 3,
        
        PYEMPLOYEECOMPTYPES_FilterProp_CompTypeID = 4,
        
        PYEMPLOYEECOMPTYPES_FilterProp_RecordType = 5,
        
        PYEMPLOYEECOMPTYPES_FilterProp_ScheduleOptions = 6,
        
        PYEMPLOYEECOMPTYPES_FilterProp_ExcludeCompType = 7,
        
        /// <summary>
        /// Each exclude member sits two below its include-only counterpart. ExcPofGrossRateType is
        /// 8 and IncOnlyPofGrossRateType is 10; ExcPofHourlyAmtType is 9 and
        /// IncOnlyPofHourlyAmtType is 11.
        /// </summary>
        PYEMPLOYEECOMPTYPES_FilterProp_ExcPofGrossRateType = 8,
        
        PYEMPLOYEECOMPTYPES_FilterProp_ExcPofHourlyAmtType = 9,
        
        PYEMPLOYEECOMPTYPES_FilterProp_IncOnlyPofGrossRateType = 10,
        
        PYEMPLOYEECOMPTYPES_FilterProp_IncOnlyPofHourlyAmtType = 11,

        /// <summary>
        /// The two AccrueAttend members take the last values, 12 and 13, after the exclude and
        /// include-only pairs.
        /// </summary>
        PYEMPLOYEECOMPTYPES_FilterProp_IncPayTypesForAccrueAttend = 12,

        PYEMPLOYEECOMPTYPES_FilterProp_IncPayCategoriesForAccrueAttend = 13,
    }
    
    /// <summary>
    /// EPYEMPLOYEECONTACTS Enumeration
    /// </summary>
    [Guid("F4172AD9-4D95-4222-A854-2F1A46C28A35")]
    public enum EPYEMPLOYEECONTACTSChildren
    {
        
        /// <summary>
        /// There are four child collections, 1 to 4. Address (2) and AddressHeaders (4) are
        /// separate values.
        /// </summary>
        PYEMPLOYEECONTACTS_child_Name = 1,
        
        PYEMPLOYEECONTACTS_child_Address = 2,
        
        PYEMPLOYEECONTACTS_child_Phones = 3,
        
        PYEMPLOYEECONTACTS_child_AddressHeaders = 4,
    }
    
    /// <summary>
    /// EPYEMPLOYEECONTACTS Enumeration
    /// </summary>
    [Guid("987C1471-3EFA-4695-9D0A-945BE71B6426")]
    public enum EPYEMPLOYEECONTACTSFields
    {
        
        /// <summary>
        /// Unlike the other field enums here, this list starts with ADDRESSID at 1 and has no
        /// employee identifier member. It runs to 18 values.
        /// </summary>
        PYEMPLOYEECONTACTS_fld_ADDRESSID = 1,
        
        PYEMPLOYEECONTACTS_fld_ADDRESSBLOCK = 2,
        
        PYEMPLOYEECONTACTS_fld_CITY = 3,
        
        PYEMPLOYEECONTACTS_fld_STATE = 4,
        
        PYEMPLOYEECONTACTS_fld_POSTCODE = 5,
        
        PYEMPLOYEECONTACTS_fld_COUNTRY = 6,
        
        PYEMPLOYEECONTACTS_fld_COUNTY = 7,
        
        PYEMPLOYEECONTACTS_fld_REGION = 8,
        
        PYEMPLOYEECONTACTS_fld_CART = 9,
        
        PYEMPLOYEECONTACTS_fld_NZCITY = 10,
        
        PYEMPLOYEECONTACTS_fld_FULLADDRESS = 11,
        
        PYEMPLOYEECONTACTS_fld_SYNCHFULLADDRESS = 12,
        
        PYEMPLOYEECONTACTS_fld_SUBURB = 13,
        
        PYEMPLOYEECONTACTS_fld_ACADEMYFLAG = 14,
        
        PYEMPLOYEECONTACTS_fld_CONSTIT = 15,
        
        PYEMPLOYEECONTACTS_fld_ACADEMY_ID = 16,
        
        PYEMPLOYEECONTACTS_fld_ACADEMY_DATE_LAST_CHANGED = 17,
        
        PYEMPLOYEECONTACTS_fld_ACADEMY_LAST_CHANGED_BY = 18,
    }
    
    /// <summary>
    /// EPY7EMPLOYEEDEDUCTION Enumeration
    /// </summary>
    [Guid("FCE1969D-FF38-44E7-BFEB-F6DCE3C7B33B")]
    public enum EPYEMPLOYEEDEDUCTIONDeletionRules
    {
        
        /// <summary>
        /// The members here use the prefix PY7EMPLOYEEDEDUCTION_, while the two rule enums below
        /// use PYEMPLOYEEDEDUCTION_, though all three type names start with EPYEMPLOYEEDEDUCTION.
        /// </summary>
        PY7EMPLOYEEDEDUCTION_deleterul_Validity = 1,
        
        PY7EMPLOYEEDEDUCTION_deleterul_IsDeductionUsed = 2,
        
        PY7EMPLOYEEDEDUCTION_deleterul_IsDeductionLinkedToBenefit = 3,
    }
    
    /// <summary>
    /// EPY7EMPLOYEEDEDUCTION Enumeration
    /// </summary>
    [Guid("DCF0CC1A-AFBB-4EAA-A979-B57B879A9830")]
    public enum EPYEMPLOYEEDEDUCTIONSPECIFICRULES
    {
        
        /// <summary>
        /// Specific rules (1 to 22) and warning rules (1 to 5) are numbered independently. Value 5
        /// here is FSPEligiblityDate but in the warning enum it is ValidAccount, and ValidAccount
        /// here is 18.
        /// </summary>
        PYEMPLOYEEDEDUCTION_rul_DEFAULTSCHEDULEEXISTS = 1,
        
        PYEMPLOYEEDEDUCTION_rul_EffectiveDate = 2,
        
        PYEMPLOYEEDEDUCTION_rul_EffectiveDateUnderCalculatedDate = 3,
        
        PYEMPLOYEEDEDUCTION_rul_IsFSP = 4,
        
        PYEMPLOYEEDEDUCTION_rul_FSPEligiblityDate = 5,
        
        PYEMPLOYEEDEDUCTION_rul_FSPCutoffDate = 6,
        
        /// <summary>
        /// The TypeLibVar flag 0x0040 is TypeLibVarFlags.FHidden, so this member is marked hidden
        /// in an exported type library. C# code still sees it as value 7, and it is the only member
        /// in the file with this attribute.
        /// </summary>
        [TypeLibVar(((short)(0x0040)))]
        PYEMPLOYEEDEDUCTION_rul_CheckSchedulesAmount = 7,
        
        PYEMPLOYEEDEDUCTION_rul_CheckDeductioninFilters = 8,
        
        PYEMPLOYEEDEDUCTION_rul_CompTypeBeginvalue = 9,
        
        PYEMPLOYEEDEDUCTION_rul_CompTypeStopvalue = 10,
        
        PYEMPLOYEEDEDUCTION_rul_RestrictEmployee = 11,
        
        PYEMPLOYEEDEDUCTION_rul_RestrictEmployeeAttributes = 12,
        
        PYEMPLOYEEDEDUCTION_rul_RestrictDepartment = 13,
        
        PYEMPLOYEEDEDUCTION_rul_RestrictPosition = 14,
        
        PYEMPLOYEEDEDUCTION_rul_RestrictEvents = 15,
        
        PYEMPLOYEEDEDUCTION_rul_ValidScheduleOptions = 16,
        
        PYEMPLOYEEDEDUCTION_rul_LimitEndDateAfterLimitStartDate = 17,
        
        PYEMPLOYEEDEDUCTION_rul_ValidAccount = 18,
        
        PYEMPLOYEEDEDUCTION_rul_CheckEffectiveCalculatedDates = 19,
        
        PYEMPLOYEEDEDUCTION_rul_CurrentSchedule = 20,
        
        PYEMPLOYEEDEDUCTION_rul_CheckAmountIsDistributed = 21,
        
        PYEMPLOYEEDEDUCTION_rul_CheckDuplicateLinkedDeduction = 22,
    }
    
    /// <summary>
    /// EPY7EMPLOYEEDEDUCTION Enumeration
    /// </summary>
    [Guid("7354F184-9418-4528-B481-103881E83B84")]
    public enum EPYEMPLOYEEDEDUCTIONWARNINGRULES
    {
        
        /// <summary>
        /// There are five warning rules, 1 to 5, which are separate values from the same-named
        /// deletion and specific rules above.
        /// </summary>
        PYEMPLOYEEDEDUCTION_Warning_EffectiveDateOverlapSchedule = 1,

        PYEMPLOYEEDEDUCTION_Warning_FspStartEndOverlapSchedule = 2,

        PYEMPLOYEEDEDUCTION_Warning_CheckDeductionAssigned = 3,

        PYEMPLOYEEDEDUCTION_Warning_EffectiveDateOverlapFSPStartEnd = 4,

        PYEMPLOYEEDEDUCTION_Warning_ValidAccount = 5,
    }
    
    /// <summary>
    /// EPYEMPLOYEELOCALTAX Enumeration
    /// </summary>
    [Guid("64DE4958-6FB2-4BE5-B107-856D3BD1034D")]
    public enum EPYEMPLOYEELOCALTAXFields
    {
        
        /// <summary>
        /// The record's identifier is 1 and the employee identifier is 2. PY7LOCALTAXID comes last
        /// at 12, after the short and long descriptions at 10 and 11.
        /// </summary>
        PYEMPLOYEELOCALTAX_fld_PY7EMPLOYEELOCALTAXID = 1,
        
        PYEMPLOYEELOCALTAX_fld_PY7EMPLOYEESID = 2,
        
        PYEMPLOYEELOCALTAX_fld_LOCALTAXSTATUS = 3,
        
        PYEMPLOYEELOCALTAX_fld_PYWHSTATUSID = 4,
        
        PYEMPLOYEELOCALTAX_fld_NUMBEROFDEPENDANTS = 5,
        
        PYEMPLOYEELOCALTAX_fld_NUMBEROFEXEMPTIONS = 6,
        
        PYEMPLOYEELOCALTAX_fld_RESIDENT = 7,
        
        PYEMPLOYEELOCALTAX_fld_STATE = 8,
        
        PYEMPLOYEELOCALTAX_fld_WITHHOLDINGADJUSTMENT = 9,
        
        PYEMPLOYEELOCALTAX_fld_PY7LOCALTAXShortDesc = 10,
        
        PYEMPLOYEELOCALTAX_fld_PY7LOCALTAXLongDesc = 11,
        
        PYEMPLOYEELOCALTAX_fld_PY7LOCALTAXID = 12,
    }
    
    /// <summary>
    /// EPY7EMPLOYEELOCALTAX Enumeration
    /// </summary>
    [Guid("3AD5E5E2-2934-4129-BCCC-F4794981DB9C")]
    public enum EPYEMPLOYEELOCALTAXRules
    {
        
        /// <summary>
        /// There is a single rule at 1; every other number is unnamed for this type.
        /// </summary>
        PY7EMPLOYEELOCALTAX_rul_MaxStateCount = 1,
    }
    
    /// <summary>
    /// EPYEMPLOYEESEFTBANKS Enumeration
    /// </summary>
    [Guid("00F786C0-2B1F-4A15-A4EE-3B295904C5D5")]
    public enum EPYEMPLOYEESEFTBANKSFields
    {
        
        /// <summary>
        /// There are 21 fields. The record's identifier is at 1 and the employee identifier at 2,
        /// as in the other field enums that list both.
        /// </summary>
        PYEMPLOYEESEFTBANKS_fld_PY7EMPLOYEESEFTBANKSID = 1,
        
        PYEMPLOYEESEFTBANKS_fld_PY7EMPLOYEESID = 2,
        
        PYEMPLOYEESEFTBANKS_fld_BANKNAME = 3,
        
        PYEMPLOYEESEFTBANKS_fld_EFTSTATUS = 4,
        
        PYEMPLOYEESEFTBANKS_fld_ACCOUNTTYPE = 5,
        
        PYEMPLOYEESEFTBANKS_fld_ACCOUNTNUMBER = 6,
        
        PYEMPLOYEESEFTBANKS_fld_ROUTINGNUMBER = 7,
        
        PYEMPLOYEESEFTBANKS_fld_DISCRETIONARYCODE = 8,
        
        PYEMPLOYEESEFTBANKS_fld_AMOUNTTYPE = 9,
        
        PYEMPLOYEESEFTBANKS_fld_EFTCYCLE = 10,
        
        PYEMPLOYEESEFTBANKS_fld_EFTCYCLEVALUE = 11,
        
        PYEMPLOYEESEFTBANKS_fld_AMOUNT = 12,
        
        PYEMPLOYEESEFTBANKS_fld_ORDEROFDEPOSIT = 13,
        
        PYEMPLOYEESEFTBANKS_fld_NOTES = 14,
        
        PYEMPLOYEESEFTBANKS_fld_NAMEID = 15,
        
        PYEMPLOYEESEFTBANKS_fld_ADDRESSID = 16,
        
        PYEMPLOYEESEFTBANKS_fld_IMPORTID = 17,
        
        /// <summary>
        /// ROUTINGTYPE, ISINTERNATIONAL, GOROUTING and ISOCOUNTRYCODE take the last four values, 18
        /// to 21.
        /// </summary>
        PYEMPLOYEESEFTBANKS_fld_ROUTINGTYPE = 18,
        
        PYEMPLOYEESEFTBANKS_fld_ISINTERNATIONAL = 19,
        
        PYEMPLOYEESEFTBANKS_fld_GOROUTING = 20,
        
        PYEMPLOYEESEFTBANKS_fld_ISOCOUNTRYCODE = 21,
    }
    
    /// <summary>
    /// EPYEMPLOYEESEFTBANKS Enumeration
    /// </summary>
    [Guid("039A05F9-691D-41FE-828F-D4EC36CF4A33")]
    public enum EPYEMPLOYEESEFTBANKSRules
    {
        
        /// <summary>
        /// The two GoRoute rules repeat rules 1 and 2 five places later.
        /// RouteNumMustBe9ForEFTPreNoteAndPrintCheck is 1 and its GoRoute form is 6;
        /// ValidateRouteNum9thDigit is 2 and ValidateGoRouteNum9thDigit is 7.
        /// </summary>
        PYEMPLOYEESEFTBANKS_rul_RouteNumMustBe9ForEFTPreNoteAndPrintCheck = 1,
        
        PYEMPLOYEESEFTBANKS_rul_ValidateRouteNum9thDigit = 2,
        
        PYEMPLOYEESEFTBANKS_rul_OneReminderAccount = 3,
        
        PYEMPLOYEESEFTBANKS_rul_ValidateOrderOfDeposit = 4,
        
        /// <summary>
        /// CheckZeroForOrderOfDeposit (5) is a separate value from ValidateOrderOfDeposit (4).
        /// </summary>
        PYEMPLOYEESEFTBANKS_rul_CheckZeroForOrderOfDeposit = 5,

        PYEMPLOYEESEFTBANKS_rul_GoRouteNumMustBe9ForEFTPreNoteAndPrintCheck = 6,
        
        PYEMPLOYEESEFTBANKS_rul_ValidateGoRouteNum9thDigit = 7,
    }
    
    /// <summary>
    /// EPYEMPLOYEES Enumeration
    /// </summary>
    [Guid("198A7625-EA20-41E8-879C-9166DD76D3F1")]
    public enum EPYEMPLOYEESFields
    {
        
        /// <summary>
        /// Here the employee's own identifier is 1, while the other field enums that refer to an
        /// employee put PY7EMPLOYEESID at 2. The same name therefore has a different number
        /// depending on the enum.
        /// </summary>
        PYEMPLOYEES_fld_PY7EMPLOYEESID = 1,
        
        PYEMPLOYEES_fld_USERDEFINEDID = 2,
        
        PYEMPLOYEES_fld_EMPLOYEESNAME = 3,
        
        PYEMPLOYEES_fld_EMPLOYEESNAMEID = 4,
        
        PYEMPLOYEES_fld_EMPLOYEESNAME_FORDISPLAY = 5,
        
        PYEMPLOYEES_fld_SALUTATIONS1ID = 6,
        
        PYEMPLOYEES_fld_SALUTATIONS1 = 7,
        
        PYEMPLOYEES_fld_SALUTATIONS2ID = 8,
        
        PYEMPLOYEES_fld_SEARCHKEY = 9,
        
        PYEMPLOYEES_fld_SALUTATIONS2 = 10,
        
        PYEMPLOYEES_fld_INFORMALSALID = 11,
        
        PYEMPLOYEES_fld_INFORMALSAL = 12,
        
        PYEMPLOYEES_fld_FORMALSALID = 13,
        
        PYEMPLOYEES_fld_FORMALSAL = 14,
        
        PYEMPLOYEES_fld_STATUS = 15,
        
        PYEMPLOYEES_fld_ANNOTATIONTEXT = 16,
        
        PYEMPLOYEES_fld_ANNOTATIONAUTODISPLAY = 17,
        
        PYEMPLOYEES_fld_ANNOTATIONAUTODISPLAYONTRANSACTIONS = 18,
        
        PYEMPLOYEES_fld_CITIZENSHIP = 19,
        
        PYEMPLOYEES_fld_FEDERALTAX = 20,
        
        PYEMPLOYEES_fld_FEDSTATUS = 21,
        
        PYEMPLOYEES_fld_NUMFEDERALEXEMPTIONS = 22,
        
        PYEMPLOYEES_fld_FEDWHADJUSTMENT = 23,
        
        PYEMPLOYEES_fld_SOCSECTAX = 24,
        
        PYEMPLOYEES_fld_MEDICARE = 25,
        
        PYEMPLOYEES_fld_FUTA = 26,
        
        PYEMPLOYEES_fld_ADVANCEEIC = 27,
        
        PYEMPLOYEES_fld_BOTHFILLINGEIC = 28,
        
        PYEMPLOYEES_fld_LABORSTATE = 29,
        
        PYEMPLOYEES_fld_SUTA = 30,
        
        PYEMPLOYEES_fld_SDI = 31,
        
        PYEMPLOYEES_fld_MDRESISDENT = 32,
        
        PYEMPLOYEES_fld_MDEXEMPTIONS = 33,
        
        PYEMPLOYEES_fld_INSURE = 34,
        
        PYEMPLOYEES_fld_INSURANCETAX = 35,
        
        PYEMPLOYEES_fld_PYINSURANCECODESID = 36,
        
        PYEMPLOYEES_fld_MSCINSURANCETAX = 37,
        
        PYEMPLOYEES_fld_W2STATUTORY = 38,
        
        PYEMPLOYEES_fld_W2RETIREMENTPLAN = 39,
        
        PYEMPLOYEES_fld_W2THRIDPARTYSICKPAY = 40,
        
        /// <summary>
        /// The three box 14 description members are consecutive, so DESCn equals 40 plus n; DESC2,
        /// for example, is 42.
        /// </summary>
        PYEMPLOYEES_fld_W2BOX14DESC1 = 41,
        
        PYEMPLOYEES_fld_W2BOX14DESC2 = 42,
        
        PYEMPLOYEES_fld_W2BOX14DESC3 = 43,
        
        PYEMPLOYEES_fld_TOTALFTE = 44,
        
        PYEMPLOYEES_fld_LASTPAYDATE = 45,
        
        PYEMPLOYEES_fld_SCHEDULEDANNUALTOTALGROSS = 46,
        
        PYEMPLOYEES_fld_AVERAGEHOURLYGROSS = 47,
        
        PYEMPLOYEES_fld_AVERAGEHOURSPERPERIOD = 48,
        
        PYEMPLOYEES_fld_AVERAGEGROSSPERPERIOD = 49,
        
        PYEMPLOYEES_fld_PAYTHISEMPLOYEEBY = 50,
        
        PYEMPLOYEES_fld_BANKACCOUNT = 51,
        
        /// <summary>
        /// The four change-tracking members run DATEADDED, DATECHANGED, ADDEDBYID, LASTCHANGEDBYID
        /// as 52 to 55. The comp type enum orders the same names as ADDEDBYID, DATEADDED,
        /// LASTCHANGEDBYID, DATECHANGED (53 to 56), and the first enum as ADDEDBYID,
        /// LASTCHANGEDBYID, DATECHANGED, DATEADDED (16 to 19), so no fixed offset maps one set onto
        /// another.
        /// </summary>
        PYEMPLOYEES_fld_DATEADDED = 52,
        
        PYEMPLOYEES_fld_DATECHANGED = 53,
        
        PYEMPLOYEES_fld_ADDEDBYID = 54,
        
        PYEMPLOYEES_fld_LASTCHANGEDBYID = 55,
        
        PYEMPLOYEES_fld_IMPORTID = 56,
        
        PYEMPLOYEES_fld_PAYSTUBCOMMENT = 57,
        
        PYEMPLOYEES_fld_PY7SCHEDULEHEADERSID = 58,
        
        PYEMPLOYEES_fld_INTERFUNDSETS7ID = 59,
        
        /// <summary>
        /// EMPLOYEESSN is 60 here, 7 in the comp type fields and 10 in the attendance plan fields.
        /// Each enum has to be looked up on its own.
        /// </summary>
        PYEMPLOYEES_fld_EMPLOYEESSN = 60,

        PYEMPLOYEES_fld_PY7GENERALINFOID = 61,

        PYEMPLOYEES_fld_DEPARTMENT = 62,
        
        PYEMPLOYEES_fld_OCCUPATIONALCODE = 63,
        
        /// <summary>
        /// GEOGRAPHICCODE is 64, the highest value, so this enum has 64 members, numbered 1 to 64.
        /// </summary>
        PYEMPLOYEES_fld_GEOGRAPHICCODE = 64,
    }
}
#pragma warning restore 1591
