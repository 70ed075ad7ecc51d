/*
 * Declares COM-visible enumerations, each tagged with a fixed GUID. Every member is given an
 * explicit integer value. Every enum except the module-preference list starts at 1, and the field
 * lists number their entries with no gaps. There are no methods, shared state or call order here.
 * Any code that stores these values as integers, or casts integers back to them, depends on the
 * numbers staying as written.
 */
namespace NORLETEC {
    /// <summary>
    /// The GuidAttribute fixes this type's COM identity, so changing the GUID makes it a different
    /// type to COM clients. Because every member has an explicit value, reordering the lines leaves
    /// the numbers unchanged. A default-initialized variable of this type holds 0, which has no
    /// name here.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("140C2437-FE66-4B75-990F-8A60C3171B98")]
    public enum ELISettingsType {
        LISettingType_Regular = 1,
        LISettingType_Miscellanous = 2,
        LISettingType_Comment = 3,
        /// <summary>
        /// Max shares the value 3 with Comment. A range check such as value &lt;= LISettingType_Max
        /// therefore accepts exactly 1 through 3. A switch cannot list both names as separate
        /// cases, since that would be a duplicate case label. Enum.GetName for 3 can return either
        /// name.
        /// </summary>
        LISettingType_Max = 3,
    }

    /// <summary>
    /// Values run 1 to 4 in sequence, not as powers of two, so they cannot be combined bitwise. For
    /// example, attribColor | attribBold gives 3, which reads back as attribItalic rather than as
    /// both attributes.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FFCF363E-CF87-11D3-90B4-00C04F37AA48")]
    public enum ELegendAttributes {
        attribColor = 1,
        attribBold = 2,
        attribItalic = 3,
        attribSuffix = 4,
    }

    /// <summary>
    /// The 13 fields are numbered 1 through 13 without gaps. The last member's value is therefore
    /// also the field count, and an integer n maps to a named field exactly when 1 &lt;= n &lt;=
    /// 13.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4FD18537-AAD7-4BFD-A6DB-FC20315D7C05")]
    public enum ELettersFields {
        LETTERS_fld_LETTERSID = 1,
        LETTERS_fld_TYPE = 2,
        LETTERS_fld_LETTERDESCRIPTION = 3,
        LETTERS_fld_EXPORTID = 4,
        LETTERS_fld_INACTIVE = 5,
        LETTERS_fld_ADDEDBYID = 6,
        LETTERS_fld_DATEADDED = 7,
        LETTERS_fld_LASTCHANGEDBYID = 8,
        LETTERS_fld_DATECHANGED = 9,
        LETTERS_fld_EXPORTNAME = 10,
        LETTERS_fld_SEQUENCE = 11,
        LETTERS_fld_ADDEDBYTEXT = 12,
        LETTERS_fld_EXPORTRECORDTYPE = 13,
    }

    /// <summary>
    /// Holds a single rule with value 1. Casting any other integer to this type yields an unnamed
    /// value, which Enum.IsDefined reports as false.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("BFA08310-C0A0-42A8-BD62-BE1F33B63D2B")]
    public enum ELettersRules {
        LETTERS_rul_DUPLICATE = 1,
    }

    /// <summary>
    /// TypeLibTypeAttribute with 16 sets the TypeLibTypeFlags.FHidden bit, which marks the type as
    /// hidden in the exported type library. The ten actions take the values 1 through 10
    /// consecutively, and 0 has no name.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("C7E54DA1-D5BF-11D3-90BA-00C04F37AA48")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum ELinkActions {
        la_Search = 1,
        la_New = 2,
        la_Open = 3,
        la_Link = 4,
        la_VBA = 5,
        la_Macro = 6,
        la_Print = 7,
        la_Preview = 8,
        la_Export = 9,
        la_SendMail = 10,
    }

    /// <summary>
    /// The 11 media fields run 1 through 11 without gaps. ParentID at 7 and ParentRecordType at 11
    /// are separate fields. Code addressing a parent needs both numbers, not one.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E5A4B185-D001-11D3-90B5-00C04F37AA48")]
    public enum EMediaFields {
        MEDIA_fld_MediaID = 1,
        MEDIA_fld_Description = 2,
        MEDIA_fld_MediaType = 3,
        MEDIA_fld_MediaDate = 4,
        MEDIA_fld_Title = 5,
        MEDIA_fld_Author = 6,
        MEDIA_fld_ParentID = 7,
        MEDIA_fld_ImportID = 8,
        MEDIA_fld_Object = 9,
        MEDIA_fld_Sequence = 10,
        MEDIA_fld_ParentRecordType = 11,
    }

    /// <summary>
    /// The 22 preferences take values 1 through 22 in sequence. An integer outside that range cast
    /// to EMiscPrefs is not a named preference, and a default-initialized variable holds the
    /// unnamed value 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("55F32603-7B64-4130-8DBA-D756C74D0854")]
    public enum EMiscPrefs {
        mpSpreadLockBackColor = 1,
        mpGLAccountMask = 2,
        mpRequiredFieldColor = 3,
        mpFlyOverColor = 4,
        mpShowSaveMessage = 5,
        mpUseAutoComplete = 6,
        mpShowTooltips = 7,
        mpShellShowIcons = 8,
        mpShellShowBGImages = 9,
        mpShellStartApp = 10,
        mpShellStartPage = 11,
        mpShellShowFavorites = 12,
        mpShellShowActionReminders = 13,
        mpShellShowTipOfDay = 14,
        mpWordProcDataPath = 15,
        mpExportDataPath = 16,
        mpSpreadDataPath = 17,
        mpFirstTranField = 18,
        mpShowGradientBackground = 19,
        mpPrePaymentReportPath = 20,
        mpTitleBarAssetID = 21,
        mpTitleBarWizard = 22,
    }

    /// <summary>
    /// This is the only enum here that starts at 0. Its 151 members run 0 through 150 with no gaps,
    /// so an integer i names a member exactly when 0 &lt;= i &lt;= 150. That makes the values
    /// usable directly as zero-based indexes into an array of 151 entries.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A97B9463-D95D-4989-B954-A89D52556DF9")]
    public enum EModulePrefObjects {
        /// <summary>
        /// Because this member is 0, a default-initialized EModulePrefObjects variable or field
        /// already equals mpoMiscPrefs. An unassigned value is therefore indistinguishable from an
        /// explicit choice of this member.
        /// </summary>
        mpoMiscPrefs = 0,
        mpoGLAccountPrefs = 1,
        mpoGLAcctActivityPrefs = 2,
        mpoAdminPrefs = 3,
        mpoGLBudgetMgtPrefs = 4,
        mpoExportPrefs = 5,
        mpoGLJEBatchReportPrefs = 6,
        mpoGLJEPostOptionPrefs = 7,
        mpoGLJEProcessPrefs = 8,
        mpoGLJournalEntryPrefs = 9,
        mpoGLProjectActivityPrefs = 10,
        mpoGLProjectPrefs = 11,
        mpoQueryPrefs = 12,
        mpoReportsPrefs = 13,
        mpoPrintingPrefs = 14,
        mpoGLTransactionPrefs = 15,
        mpoGLVCOPrefs = 16,
        mpoAPVendorPrefs = 17,
        mpoAPVendorActivityPrefs = 18,
        mpoAPVendorSumPrefs = 19,
        mpoAPInvoicePrefs = 20,
        mpoAPInvoiceActivityPrefs = 21,
        mpoAPRecurringInvoicePrefs = 22,
        mpoAPCreditMemoPrefs = 23,
        mpoAPCreditMemoActivityPrefs = 24,
        mpoAPPurchaseOrderPrefs = 25,
        mpoAPPurchaseOrderActivityPrefs = 26,
        mpoAPPaymentPrefs = 27,
        mpoAPPaymentCreatePrefs = 28,
        mpoAPBankPrefs = 29,
        mpoAPReceiptLIPrefs = 30,
        mpoAPLIPrefs = 31,
        mpoAPVendorAddress = 32,
        mpoAPRecInvoiceActivity = 33,
        mpoBankRegisterPrefs = 34,
        mpoAPTransactionPrefs = 35,
        mpoFATransactionActivity = 36,
        mpoFAAssetList = 37,
        mpoFATransactionPrefs = 38,
        mpoFAAssetPrefs = 39,
        mpoFAAssetActivity = 40,
        mpoFAAssetTitleBar = 41,
        mpoQueuePrefs = 42,
        mpoFAProjectedDeprPrefs = 43,
        mpoARBillingItemPrefs = 44,
        mpoARClientPrefs = 45,
        mpoARChargePrefs = 46,
        mpoARCreditPrefs = 47,
        mpoARInvoiceLIPrefs = 48,
        mpoARReturnLIPrefs = 49,
        mpoARRefundPrefs = 50,
        mpoARGeneralPrefs = 51,
        mpoARInvoicePrefs = 52,
        mpoARReturnPrefs = 53,
        mpoARDepositPrefs = 54,
        mpoARPaymentPrefs = 55,
        mpoARRecInvPrefs = 56,
        mpoARRecInvActivityPrefs = 57,
        mpoARClientActPrefs = 58,
        mpoARClientSumPrefs = 59,
        mpoARAddressPrefs = 60,
        mpoARChargeActPrefs = 61,
        mpoARCreditActPrefs = 62,
        mpoARInvoiceActPrefs = 63,
        mpoARReturnActPrefs = 64,
        mpoARRefundActPrefs = 65,
        mpoARPaymentActPrefs = 66,
        mpoARChargeLineItemAppPrefs = 67,
        mpoARPaymentCreditAppPrefs = 68,
        mpoRequisitionPrefs = 69,
        mpoEAEventPrefs = 70,
        mpoEAFacultyStaffPrefs = 71,
        mpoEAAcademicYearsPrefs = 72,
        mpoEAApplicantPrefs = 73,
        mpoEAStudentPrefs = 74,
        mpoEARoomsPrefs = 75,
        mpoEACoursePrefs = 76,
        mpoEACourseLimitPrefs = 77,
        mpoEAOrganizationPrefs = 78,
        mpoEAAttendancePrefs = 79,
        mpoEAIndividualPrefs = 80,
        mpoEACourseRequestPrefs = 81,
        mpoEASchedulingPrefs = 82,
        mpoEAStudentSchedulePrefs = 83,
        mpoEAMasterSchedulePrefs = 84,
        mpoEAGradesPrefs = 85,
        mpoEAAddressPrefs = 86,
        mpoEAActionsPrefs = 87,
        mpoEACourseGradingPrefs = 88,
        mpoPYEmployeePrefs = 89,
        mpoPYEmployeeCompDedPrefs = 90,
        mpoPYEmpActivityPrefs = 91,
        mpoPYAttendSummPrefs = 92,
        mpoPYTimeEntryPrefs = 93,
        mpoPYAttEntryPrefs = 94,
        mpoPYCreatePaymentPrefs = 95,
        mpoPYBankPrefs = 96,
        mpoPYBankRegisterPrefs = 97,
        mpoPYRecManCheckPrefs = 98,
        mpoPYEmployeeSummaryPrefs = 99,
        mpoPYTimeAndAttendancePrefs = 100,
        mpoPYPaymentPrefs = 101,
        mpoPYGeneralPrefs = 102,
        mpoSBBillingItemPrefs = 103,
        mpoSBChargePrefs = 104,
        mpoSBCreditPrefs = 105,
        mpoSBRefundPrefs = 106,
        mpoSBGeneralPrefs = 107,
        mpoSBDepositPrefs = 108,
        mpoSBPaymentPrefs = 109,
        mpoSBActivityPrefs = 110,
        mpoSBActivitySummaryPrefs = 111,
        mpoSBAddressPrefs = 112,
        mpoSBChargeActPrefs = 113,
        mpoSBCreditActPrefs = 114,
        mpoSBRefundActPrefs = 115,
        mpoSBPaymentActPrefs = 116,
        mpoSBAdvanceDepositPrefs = 117,
        mpoSBStudentPrefs = 118,
        mpoSBIndividualPrefs = 119,
        mpoSBOrganizationPrefs = 120,
        mpoSBFinancialAidPrefs = 121,
        mpoSBAutoPaymentsPrefs = 122,
        mpoSBBillingItemsSchedPrefs = 123,
        mpoSBAdvDepositsSchedPrefs = 124,
        mpoSBFinAidSchedPrefs = 125,
        mpoSBChargeAppPrefs = 126,
        mpoSBPaymentCreditAppPrefs = 127,
        mpoGLAllocMgmtPrefs = 128,
        mpoSBBillingSchedulePrefs = 129,
        mpoARAutoPaymentsPrefs = 130,
        mpoCRDepositPrefs = 131,
        mpoCRPaymentPrefs = 132,
        mpoFastPrefs = 133,
        mpoGLGrantActivityPrefs = 134,
        mpoGLGrantPrefs = 135,
        mpoGLProjectBudgetPrefs = 136,
        mpoSBInvoicePrefs = 137,
        mpoSBInvoiceLIPrefs = 138,
        mpoSBReturnPrefs = 139,
        mpoSBReturnLIPrefs = 140,
        mpoSBInvoiceActivityPrefs = 141,
        mpoSBReturnActivityPrefs = 142,
        mpoGLGenARTransaction = 143,
        mpoSBInvoiceLIActPrefs = 144,
        mpoSBReturnLIActPrefs = 145,
        mpoEAStudentReqPrefs = 146,
        mpoEAResidenceLifePrefs = 147,
        mpoEAResidenceHallPrefs = 148,
        mpoGLAccountBudgetPrefs = 149,
        mpoGLGrantBudgetPrefs = 150,
    }

    /// <summary>
    /// The 40 name fields are numbered 1 through 40 consecutively. Inserting a field in the middle
    /// would shift every later number if the list were kept gap-free. Adding at the end, as 41,
    /// leaves the existing values intact.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("C056438F-3A4F-49D1-90A9-FE8D6034CD40")]
    public enum ENAMEFields {
        NAME_fld_NAMEID = 1,
        NAME_fld_KEYNAME = 2,
        NAME_fld_KEYINDICATOR = 3,
        NAME_fld_FIRSTNAME = 4,
        NAME_fld_MIDDLENAME = 5,
        NAME_fld_TITLE1 = 6,
        NAME_fld_TITLE2 = 7,
        NAME_fld_SUFFIX1 = 8,
        NAME_fld_SUFFIX2 = 9,
        NAME_fld_KEYPOSITION = 10,
        NAME_fld_NICKNAME = 11,
        NAME_fld_MAIDENNAME = 12,
        NAME_fld_SSN = 13,
        NAME_fld_GENDER = 14,
        NAME_fld_MARITALSTATUS = 15,
        NAME_fld_BIRTHDATE = 16,
        NAME_fld_BIRTHCITY = 17,
        NAME_fld_BIRTHSTATE = 18,
        NAME_fld_BIRTHCOUNTRY = 19,
        NAME_fld_DECEASED = 20,
        NAME_fld_DECEASEDDATE = 21,
        NAME_fld_ETHNICITY = 22,
        NAME_fld_RELIGION = 23,
        NAME_fld_CHURCHAFFILIATION = 24,
        NAME_fld_GRADELEVEL = 25,
        NAME_fld_CLASSOF = 26,
        NAME_fld_INDUSTRY = 27,
        NAME_fld_SPOUSENAMEID = 28,
        NAME_fld_BUSINESSNAMEID = 29,
        NAME_fld_BUSINESSPROFESSION = 30,
        NAME_fld_BUSINESSPOSITION = 31,
        NAME_fld_BUSINESSPRINTPOSITION = 32,
        NAME_fld_IMPORTID = 33,
        NAME_fld_ADDEDBYID = 34,
        NAME_fld_DATEADDED = 35,
        NAME_fld_LASTCHANGEDBYID = 36,
        NAME_fld_DATECHANGED = 37,
        NAME_fld_SYSTEMSUSINGNAME = 38,
        NAME_fld_FULLNAME = 39,
        NAME_fld_SYNCHFULLNAME = 40,
    }

    /// <summary>
    /// ViewOnlyMarkingColumn has the value 1 here, but the same-named rule in ENotepadSpecificRules
    /// has the value 2. Converting between the two enums by numeric value would therefore pair the
    /// wrong rules.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E9D0F172-7908-41C1-BD81-F9138D20B76B")]
    public enum ENotepadDeletionRules {
        Notepad_deletion_rul_ViewOnlyMarkingColumn = 1,
    }

    /// <summary>
    /// The 19 notepad fields run 1 through 19 without gaps. Notes at 4, ActualNotes at 10 and
    /// NotesWithFormatTags at 19 are three distinct field numbers, so each must be addressed by its
    /// own value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E5A4B184-D001-11D3-90B5-00C04F37AA48")]
    public enum ENotepadFields {
        NOTEPAD_fld_NotesId = 1,
        NOTEPAD_fld_NotepadType = 2,
        NOTEPAD_fld_NotepadDate = 3,
        NOTEPAD_fld_Notes = 4,
        NOTEPAD_fld_Sequence = 5,
        NOTEPAD_fld_ParentID = 6,
        NOTEPAD_fld_Description = 7,
        NOTEPAD_fld_Title = 8,
        NOTEPAD_fld_Author = 9,
        NOTEPAD_fld_ActualNotes = 10,
        NOTEPAD_fld_ImportID = 11,
        NOTEPAD_fld_AddedByID = 12,
        NOTEPAD_fld_DateAdded = 13,
        NOTEPAD_fld_LastChangedByID = 14,
        NOTEPAD_fld_DateChanged = 15,
        NOTEPAD_fld_XtraBoolean1 = 16,
        NOTEPAD_fld_XtraBoolean2 = 17,
        NOTEPAD_fld_ParentRecordType = 18,
        NOTEPAD_fld_NotesWithFormatTags = 19,
    }

    /// <summary>
    /// Two rules with the values 1 and 2. The same-named rule in ENotepadDeletionRules is numbered
    /// 1, so these enums cannot be cast into one another by value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D0145401-578D-4253-903C-3B732E7E59F1")]
    public enum ENotepadSpecificRules {
        Notepad_rul_UniqueMarkingColumn = 1,
        Notepad_rul_ViewOnlyMarkingColumn = 2,
    }

    /// <summary>
    /// Members run 1, 2, 3 and then jump to 24. Values 4 through 23 are unnamed, so a loop from 1
    /// to the highest member would meet 20 values for which Enum.IsDefined is false.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("8577F433-5226-4E31-9911-95859054DDAF")]
    public enum EOLAEMailFlds {
        OLAEMAIL_fld_OLAEMAILID_2 = 1,
        OLAEMAIL_fld_SOURCEID_2 = 2,
        OLAEMAIL_fld_NAME_2 = 3,
        /// <summary>
        /// Set to 24 rather than 4, so the only named values are 1, 2, 3 and 24. Code that treats
        /// the member count, 4, as the highest value would never reach this member.
        /// </summary>
        OLAEMAIL_fld_TEMPLATEOLAEMAILID = 24,
    }

    [System.Runtime.InteropServices.GuidAttribute("01023F96-FFDD-4233-A020-F23574339B71")]
    public enum EOLAEmailDeletionRules {
        OLAEmail_delrul_IsReqBusRule = 1,
    }

    /// <summary>
    /// The first three members are distinct powers of two, so they can be OR-ed together and tested
    /// one by one. For example, evdeNex_OnlineRecs | evdeNex_WebInvoicing is 5, and 5 &amp;
    /// evdeNex_FAWeb is 0. The type has no FlagsAttribute, so ToString on 5 returns "5" rather than
    /// the member names.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("520D8367-9AB9-4187-BF2E-55421A6E6C36")]
    public enum EOnlineProductFlags {
        /// <summary>
        /// Each flag occupies its own bit: bit 0 is 1, bit 1 is 2 and bit 2 is 4. Adding a flag
        /// without clashing requires the next unused power of two, which is 8.
        /// </summary>
        evdeNex_OnlineRecs = 1,
        evdeNex_FAWeb = 2,
        evdeNex_WebInvoicing = 4,
        /// <summary>
        /// 65535 is 0xFFFF, which sets all low 16 bits. It therefore covers the three current flags
        /// and any later flag up to 32768. A test such as (value &amp; flag) != 0 is true for every
        /// such flag when value is evdeNex_All.
        /// </summary>
        evdeNex_All = 65535,
    }

    /// <summary>
    /// Only 1 and 2 are named. A default-initialized EOrientationType is 0 and matches neither
    /// Orient_Portrait nor Orient_Landscape, so a two-way check on this value should consider that
    /// case.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("EB30D8D2-EDED-11D2-BCCE-00E0290E10D2")]
    public enum EOrientationType {
        Orient_Portrait = 1,
        Orient_Landscape = 2,
    }

    /// <summary>
    /// The 16 distribution fields take values 1 through 16 consecutively. AMOUNT at 5, BALANCE at 6
    /// and PERCENT at 7 are separate fields, so a distribution can carry any of these values
    /// independently.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("26DE2FD6-7F3C-4865-8C09-61D4227892B2")]
    public enum EPAYMENTDISTRIBUTIONSFields {
        PAYMENTDISTRIBUTIONS_fld_PAYMENTDISTRIBUTIONSID = 1,
        PAYMENTDISTRIBUTIONS_fld_PAYMENTID = 2,
        PAYMENTDISTRIBUTIONS_fld_OWNERID = 3,
        PAYMENTDISTRIBUTIONS_fld_PAYEEID = 4,
        PAYMENTDISTRIBUTIONS_fld_AMOUNT = 5,
        PAYMENTDISTRIBUTIONS_fld_BALANCE = 6,
        PAYMENTDISTRIBUTIONS_fld_PERCENT = 7,
        PAYMENTDISTRIBUTIONS_fld_PAYEENAME = 8,
        PAYMENTDISTRIBUTIONS_fld_PAYEEUSERDEFINEDID = 9,
        PAYMENTDISTRIBUTIONS_fld_PAYEERELATIONSHIP = 10,
        PAYMENTDISTRIBUTIONS_fld_TRANSACTIONSFORID = 11,
        PAYMENTDISTRIBUTIONS_fld_TRANSACTIONSFORNAME = 12,
        PAYMENTDISTRIBUTIONS_fld_TRANSACTIONSFORBALANCE = 13,
        PAYMENTDISTRIBUTIONS_fld_USERESTRICTIONFROM = 14,
        PAYMENTDISTRIBUTIONS_fld_SB7APPLICATIONRESTRICTIONSID = 15,
        PAYMENTDISTRIBUTIONS_fld_RESTRICTED = 16,
    }

    /// <summary>
    /// A single warning rule with value 1. Any other integer cast to this type is unnamed.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6066D220-C4DF-4DEE-99DA-461FD4567237")]
    public enum EPAYMENTRUNWARNINGRULES {
        PAYMENTRUN_warning_PayBasedOnPaymentMethod = 1,
    }

    /// <summary>
    /// One child type, numbered 1. Enum.GetValues on this type returns a single element.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B6CB68F3-82F5-4B8C-B8F4-D1C7430D7D21")]
    public enum EPHONEHEADERChildren {
        PHONEHEADER_child_PHONE = 1,
    }

    /// <summary>
    /// The eight settings are numbered 1 through 8 in declaration order. Reordering the lines would
    /// not change the numbers because each is assigned explicitly.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0E1ACDFE-E798-4227-89B9-4AE75BF08324")]
    public enum EPOActSettingsGeneral {
        POActSettingGeneral_Cancelled_order = 1,
        POActSettingGeneral_Closed_order = 2,
        POActSettingGeneral_Deleted_order = 3,
        POActSettingGeneral_Open_purchase_order = 4,
        POActSettingGeneral_Reprint_order = 5,
        POActSettingGeneral_Unprinted_cancellation_notice = 6,
        POActSettingGeneral_Unprinted_change_order = 7,
        POActSettingGeneral_Unprinter_purchase_order = 8,
    }

    /// <summary>
    /// Eight fields, 1 through 8 without gaps. The debit and credit reference settings sit in
    /// pairs: type and custom reference at 4 and 5 for debit, and at 6 and 7 for credit.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("59D8C864-656B-4B8D-AC24-E72234C418FD")]
    public enum EPOSTJOURNALTYPESFields {
        POSTJOURNALTYPES_fld_POSTJOURNALTYPES7ID = 1,
        POSTJOURNALTYPES_fld_PARENTID = 2,
        POSTJOURNALTYPES_fld_JOURNALSYSTEM = 3,
        POSTJOURNALTYPES_fld_DEBITREFERENCETYPE = 4,
        POSTJOURNALTYPES_fld_DEBITCUSTOMREFERENCE = 5,
        POSTJOURNALTYPES_fld_CREDITREFERENCETYPE = 6,
        POSTJOURNALTYPES_fld_CREDITCUSTOMREFERENCE = 7,
        POSTJOURNALTYPES_fld_JOURNALTRANTYPE = 8,
    }

    /// <summary>
    /// The 35 posting-parameter fields are numbered 1 through 35 consecutively. The date filters
    /// each use three numbers: a filter type and two values. Post date uses 16 through 18 and
    /// transaction date uses 19 through 21.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E74458CB-5A77-4862-9C4A-05FA8D81387F")]
    public enum EPOSTPARAMETERSFields {
        POSTPARAMETERS_fld_POSTPARAMETERS7ID = 1,
        POSTPARAMETERS_fld_SYSTEM = 2,
        POSTPARAMETERS_fld_PRIMARYTRANSACTION = 3,
        POSTPARAMETERS_fld_PRIMARYJOURNALCODE = 4,
        POSTPARAMETERS_fld_SECONDARYTRANSACTION = 5,
        POSTPARAMETERS_fld_SECONDARYJOURNALCODE = 6,
        POSTPARAMETERS_fld_CREATEEXPORT = 7,
        POSTPARAMETERS_fld_EXPORTFORMAT = 8,
        POSTPARAMETERS_fld_EXPORTFILE = 9,
        POSTPARAMETERS_fld_BATCHREPORTTYPE = 10,
        POSTPARAMETERS_fld_BATCHREPORTID = 11,
        POSTPARAMETERS_fld_BATCHREPORTACTION = 12,
        POSTPARAMETERS_fld_BATCHREPORTPRINTER = 13,
        POSTPARAMETERS_fld_PRINTCONTROLREPORT = 14,
        POSTPARAMETERS_fld_CONTROLREPORTPRINTER = 15,
        POSTPARAMETERS_fld_POSTDATEFILTERTYPE = 16,
        POSTPARAMETERS_fld_POSTDATEVALUE1 = 17,
        POSTPARAMETERS_fld_POSTDATEVALUE2 = 18,
        POSTPARAMETERS_fld_TRANDATEFILTERTYPE = 19,
        POSTPARAMETERS_fld_TRANDATEVALUE1 = 20,
        POSTPARAMETERS_fld_TRANDATEVALUE2 = 21,
        POSTPARAMETERS_fld_COMPANYID = 22,
        POSTPARAMETERS_fld_ADDEDBYID = 23,
        POSTPARAMETERS_fld_DATEADDED = 24,
        POSTPARAMETERS_fld_LASTCHANGEDBYID = 25,
        POSTPARAMETERS_fld_DATECHANGED = 26,
        POSTPARAMETERS_fld_NAME = 27,
        POSTPARAMETERS_fld_DESCRIPTION = 28,
        POSTPARAMETERS_fld_OTHERSCANRUN = 29,
        POSTPARAMETERS_fld_OTHERSCANMODIFY = 30,
        POSTPARAMETERS_fld_LASTPOSTEDBYID = 31,
        POSTPARAMETERS_fld_LASTPOSTEDON = 32,
        POSTPARAMETERS_fld_BATCHREPORTNAME = 33,
        POSTPARAMETERS_fld_LASTPOSTEDBYNAME = 34,
        POSTPARAMETERS_fld_DEPOSITFILTER = 35,
    }

    /// <summary>
    /// Three fields, 1 through 3. PRODUCTS7ID is field 2 here but field 1 in EPRODUCTSFields, so
    /// the same column name has a different number in each enum and cannot be carried across by
    /// value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2042A1E6-B137-4628-91AA-0B80A2AD4B9E")]
    public enum EPRODUCTCATEGORIESFields {
        PRODUCTCATEGORIES_fld_PRODUCTS7CATEGORIESID = 1,
        PRODUCTCATEGORIES_fld_PRODUCTS7ID = 2,
        PRODUCTCATEGORIES_fld_CATEGORIES7ID = 3,
    }

    /// <summary>
    /// Six fields, numbered 1 through 6 without gaps. PARENTID at 2 and PARENTTYPE at 6 are
    /// separate numbers for the parent link.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("7B108C31-1912-4F4E-847F-55FEFDA09C24")]
    public enum EPRODUCTPRICESCHEDULEFields {
        PRODUCTPRICESCHEDULE_fld_PRODUCTPRICESCHEDULE7ID = 1,
        PRODUCTPRICESCHEDULE_fld_PARENTID = 2,
        PRODUCTPRICESCHEDULE_fld_PRICEDESCRIPTION = 3,
        PRODUCTPRICESCHEDULE_fld_PRICING = 4,
        PRODUCTPRICESCHEDULE_fld_EFFECTIVEDATE = 5,
        PRODUCTPRICESCHEDULE_fld_PARENTTYPE = 6,
    }

    /// <summary>
    /// The 34 product fields run 1 through 34 consecutively. Several pairs split one piece of data
    /// into separate numbers, for example APTAXITEMID at 24 and APTAXITEMDESC at 20, or
    /// AP7VENDORSID at 25 and VENDORNAME at 26.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("50F241B5-5172-4FF9-9855-875BFECC9F95")]
    public enum EPRODUCTSFields {
        PRODUCTS_fld_PRODUCTS7ID = 1,
        PRODUCTS_fld_USERDEFINEDID = 2,
        PRODUCTS_fld_DESCRIPTION = 3,
        PRODUCTS_fld_SYSTEM = 4,
        PRODUCTS_fld_DISALLOWNEWLINEITEMS = 5,
        PRODUCTS_fld_UNITOFMEASURE = 6,
        PRODUCTS_fld_STANDARDUNITCOST = 7,
        PRODUCTS_fld_QUANTITYDECIMALS = 8,
        PRODUCTS_fld_RECEIVINGLOCATION = 9,
        PRODUCTS_fld_DATEADDED = 10,
        PRODUCTS_fld_ADDEDBYID = 11,
        PRODUCTS_fld_DATECHANGED = 12,
        PRODUCTS_fld_LASTCHANGEDBYID = 13,
        PRODUCTS_fld_IMPORTID = 14,
        PRODUCTS_fld_COMPANYID = 15,
        PRODUCTS_fld_ANNOTATIONTEXT = 16,
        PRODUCTS_fld_ANNOTATIONAUTODISPLAY = 17,
        PRODUCTS_fld_PSBACTIVITYCODE = 18,
        PRODUCTS_fld_PSBACTIVITYCODEDESC = 19,
        PRODUCTS_fld_APTAXITEMDESC = 20,
        PRODUCTS_fld_PSBACTIVITYCODECOMBO = 21,
        PRODUCTS_fld_APTAXITEMCOMBO = 22,
        PRODUCTS_fld_APTAXABLE = 23,
        PRODUCTS_fld_APTAXITEMID = 24,
        PRODUCTS_fld_AP7VENDORSID = 25,
        PRODUCTS_fld_VENDORNAME = 26,
        PRODUCTS_fld_VENDORID = 27,
        PRODUCTS_fld_INTERFUNDSETS7ID = 28,
        PRODUCTS_fld_VENDORPARTNUMBER = 29,
        PRODUCTS_fld_NOTES = 30,
        PRODUCTS_fld_LISTDETAIL = 31,
        PRODUCTS_fld_DIALOGDETAIL = 32,
        PRODUCTS_fld_IMAGE = 33,
        PRODUCTS_fld_INACTIVE = 34,
    }

    /// <summary>
    /// Nine filter properties, 1 through 9. These numbers form their own sequence and do not match
    /// the EPRODUCTSFields numbers for similar items. For instance, the product description filter
    /// is 7 while the description field is 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4CFFF6CB-6729-48D4-9BD2-00F4489B1206")]
    public enum EPRODUCTSSFilterProperties {
        PRODUCTS_FilterProp_Vendor_Name = 1,
        PRODUCTS_FilterProp_Vendor_UserDefinedID = 2,
        PRODUCTS_FilterProp_Vendor_ID = 3,
        PRODUCTS_FilterProp_AttributeCategory = 4,
        PRODUCTS_FilterProp_AttributeValue = 5,
        PRODUCTS_FilterProp_Product_UserDefinedID = 6,
        PRODUCTS_FilterProp_Product_Desc = 7,
        PRODUCTS_FilterProp_Product_ProductID = 8,
        PRODUCTS_FilterProp_ExcludeProductsNotAllowedOnNew = 9,
    }

    /// <summary>
    /// Five fields, 1 through 5. PRODUCTPRICESCHEDULE7ID is 2 here but 1 in
    /// EPRODUCTPRICESCHEDULEFields, so the link between the two enums must go by name, not by
    /// number.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A9225E26-CB63-4B23-9E38-71B03D7F79A6")]
    public enum EPRODUCTUNITCOSTSFields {
        PRODUCTUNITCOSTS_fld_PRODUCTUNITCOSTS7ID = 1,
        PRODUCTUNITCOSTS_fld_PRODUCTPRICESCHEDULE7ID = 2,
        PRODUCTUNITCOSTS_fld_QUANTITYLIMIT = 3,
        PRODUCTUNITCOSTS_fld_UNITPRICE = 4,
        PRODUCTUNITCOSTS_fld_SEQUENCE = 5,
    }

    /// <summary>
    /// Four allocation rules numbered 1 through 4. Any other integer cast to this type has no name.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6525E5F9-FAF5-4D8E-A473-201FFADC8FA2")]
    public enum EPY7ALLOCATIONSRules {
        PY7ALLOCATIONS_rul_FedTaxIsEmpAlloc = 1,
        PY7ALLOCATIONS_rul_EICIsEmpAlloc = 2,
        PY7ALLOCATIONS_rul_StateIsEmpAlloc = 3,
        PY7ALLOCATIONS_rul_VerifyPayTypeAmt = 4,
    }

    /// <summary>
    /// A single rule with value 1. Enum.GetValues on this type yields one element.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("34671B4B-A156-44D0-85B5-480FBACEC435")]
    public enum EPY7AttendanceCodeRules {
        AttendanceCode_rul_UniqueAttendanceCode = 1,
    }

    /// <summary>
    /// The 14 benefit rules are numbered 1 through 14 consecutively. Four of them, 11 through 14,
    /// concern amount distribution and linked deductions.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2C0F5396-75D1-47D7-9BF8-49D138F54BA9")]
    public enum EPY7BenefitRules {
        Benefit_rul_UniqueBenefitID = 1,
        Benefit_rul_RequireDeductionID = 2,
        Benefit_rul_FromDateRequired = 3,
        Benefit_rul_ToDateRequired = 4,
        Benefit_rul_DateValidation = 5,
        Benefit_rul_InvalidCombination = 6,
        Benefit_rul_DISTRIBUTION_REQUIRED = 7,
        Benefit_rul_CheckRateMatrix = 8,
        Benefit_rul_CheckBenefitinFilters = 9,
        Benefit_rul_NoTotalAmountForLinkedBenefit = 10,
        Benefit_rul_AMOUNTISDISTRIBUTED = 11,
        Benefit_rul_OnlyOneLinkDeduction = 12,
        Benefit_rul_LinkDeductionWasNotDeleted = 13,
        Benefit_rul_LinkDeductionExists = 14,
    }

    /// <summary>
    /// The 20 fields run 1 through 20 without gaps. The filter-ID fields occupy the continuous
    /// block 9 through 19, so a loop over that range visits each of them exactly once.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("1909861A-9C13-44E3-BDC9-00079DAA7311")]
    public enum EPY7CALCDLGFields {
        PYCALCDLG_fld_PY7CALCDLGID = 1,
        PYCALCDLG_fld_BATCHDESC = 2,
        PYCALCDLG_fld_PERIODENDINGFROM = 3,
        PYCALCDLG_fld_PERIODENDINGTO = 4,
        PYCALCDLG_fld_PAYDATE = 5,
        PYCALCDLG_fld_BANK = 6,
        PYCALCDLG_fld_SEPARATEPAYMENT = 7,
        PYCALCDLG_fld_BATCHID = 8,
        PYCALCDLG_fld_EMPLOYEEFILTERIDS = 9,
        PYCALCDLG_fld_STATUSFILTERIDS = 10,
        PYCALCDLG_fld_DEPARTMENTFILTERIDS = 11,
        PYCALCDLG_fld_POSITIONFILTERIDS = 12,
        PYCALCDLG_fld_ATTRIBUTEFILTERIDS = 13,
        PYCALCDLG_fld_DEFAULTSCHEDULEFILTERIDS = 14,
        PYCALCDLG_fld_FREQUENCYFILTERIDS = 15,
        PYCALCDLG_fld_PAYTYPEFILTERIDS = 16,
        PYCALCDLG_fld_DEDUCTIONFILTERIDS = 17,
        PYCALCDLG_fld_BENEFITSFILTERIDS = 18,
        PYCALCDLG_fld_TIMEFILTERIDS = 19,
        PYCALCDLG_fld_EXCEPTIONQUERY = 20,
    }

    /// <summary>
    /// Four fields, 1 through 4, consecutive. 0 is unnamed, so a default-initialized value of this
    /// type matches no field.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("08E7A8D9-ABA6-42C2-9EE8-629EDFE47B86")]
    public enum EPY7COMPTYPEFILTERS {
        PY7COMPTYPEFILTERS_fld_FILTERSID = 1,
        PY7COMPTYPEFILTERS_fld_PARENTID = 2,
        PY7COMPTYPEFILTERS_fld_FILTERTYPE = 3,
        PY7COMPTYPEFILTERS_fld_INCLUDEOPTION = 4,
    }
}
