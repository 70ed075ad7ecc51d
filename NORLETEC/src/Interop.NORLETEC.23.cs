/*
 * Defines COM-visible enumerations that give fixed numbers to the fields, child collections,
 * sub-objects and validation, deletion and warning rules of several record types: re-enrollment
 * and status-update wizards, EFT banks, dashboards, export criteria, fast-entry record sets and
 * filter values. Each enum has its own Guid attribute, so it keeps the same identity in the
 * exported type library across builds. Every member has an explicit value, so the numbers form the
 * contract with COM clients and must not be renumbered. Most enums count from 1 in declaration
 * order, but some skip ahead, use negative values or give one number to two names.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Numbers the child collections of a re-enrollment wizard, 1 through 6. The Guid fixes the
    /// enum's identity for COM; changing it makes the type look like a different type to clients
    /// built against the old one.
    /// </summary>
    [Guid("EB1F698E-CD1D-4F14-8D4D-F6EF8773E558")]
    public enum EEAStatusReenrollWizardChildren
    {
        EASTATUSREENROLLWIZARDS_child_ACTION = 1,
        EASTATUSREENROLLWIZARDS_child_CHECKLISTS = 2,
        EASTATUSREENROLLWIZARDS_child_FILTERVALUES = 3,
        EASTATUSREENROLLWIZARDS_child_ATTRIBUTESAO = 4,
        EASTATUSREENROLLWIZARDS_child_ATTRIBTYPES = 5,
        EASTATUSREENROLLWIZARDS_child_ADVISORS = 6
    }

    /// <summary>
    /// Rule identifiers for a re-enrollment wizard. Both values are positive and follow declaration
    /// order, and nothing else in this enum shares them.
    /// </summary>
    [Guid("52BB029C-AB55-43C6-BDF2-D1A2B706388F")]
    public enum EEAStatusReenrollWizardRules
    {
        EAStatusReenrollWizard_rul_UniqueName = 1,
        EAStatusReenrollWizard_rul_ChecklistsExist = 2
    }

    /// <summary>
    /// This enum has a single sub-object, numbered 1, so 1 is its only defined value; any other
    /// number is outside what this enum declares.
    /// </summary>
    [Guid("C9DBACE0-1F37-458C-BE8B-D4FA8ACAE1AD")]
    public enum EEAStatusReenrollWizardSubobjects
    {
        EASTATUSREENROLLWIZARDS_sub_FILTERTYPES = 1
    }

    /// <summary>
    /// Field numbers for a re-enrollment wizard record, running without gaps from 1 to 61.
    /// Inserting a member in the middle would not shift the others, since each value is explicit,
    /// but reusing a number would make two names indistinguishable when read back.
    /// </summary>
    [Guid("1F88FC5C-5A62-4620-9F3C-F82402E361EC")]
    public enum EEAStatusReenrollWizardsFields
    {
        EASTATUSREENROLLWIZARDS_fld_EA7STATUSREENROLLWIZARDSID = 1,
        EASTATUSREENROLLWIZARDS_fld_NAME = 2,
        EASTATUSREENROLLWIZARDS_fld_DESCRIPTION = 3,
        EASTATUSREENROLLWIZARDS_fld_SCHOOLSID = 4,
        EASTATUSREENROLLWIZARDS_fld_FROMYEARTYPE = 5,
        EASTATUSREENROLLWIZARDS_fld_FROMYEARID = 6,
        EASTATUSREENROLLWIZARDS_fld_STATUS = 7,
        EASTATUSREENROLLWIZARDS_fld_STATUSDATETYPE = 8,
        EASTATUSREENROLLWIZARDS_fld_STATUSDATE = 9,
        EASTATUSREENROLLWIZARDS_fld_STATUSREASON = 10,
        EASTATUSREENROLLWIZARDS_fld_EA7PROMOTIONSCHEDULESID = 11,
        EASTATUSREENROLLWIZARDS_fld_PROMOTIONSCHEDULEYEARTYPE = 12,
        EASTATUSREENROLLWIZARDS_fld_PROMOTIONSCHEDULEYEARID = 13,
        EASTATUSREENROLLWIZARDS_fld_PROMOTIONSCHOOLYEARID = 14,
        /// <summary>
        /// TypeLibVar 0x40 is the FHidden flag, so type-library browsers hide this member. It still
        /// has the value 15 and can still be used from C# and COM.
        /// </summary>
        [TypeLibVar((short) 0x40)]
        EASTATUSREENROLLWIZARDS_fld_COPYPROGRESSIONINFO = 15,
        EASTATUSREENROLLWIZARDS_fld_DATEENROLLEDFROMTYPE = 16,
        EASTATUSREENROLLWIZARDS_fld_DATEENROLLEDFROM = 17,
        EASTATUSREENROLLWIZARDS_fld_CLASSOF = 18,
        EASTATUSREENROLLWIZARDS_fld_GRADEENROLLEDTYPE = 19,
        EASTATUSREENROLLWIZARDS_fld_GRADEENROLLED = 20,
        EASTATUSREENROLLWIZARDS_fld_BOARDTYPE = 21,
        EASTATUSREENROLLWIZARDS_fld_HOMEROOMTEACHERID = 22,
        EASTATUSREENROLLWIZARDS_fld_EA7ROOMSID = 23,
        EASTATUSREENROLLWIZARDS_fld_ADVISORID = 24,
        EASTATUSREENROLLWIZARDS_fld_DELETETRACKS = 25,
        EASTATUSREENROLLWIZARDS_fld_TRACKTYPE = 26,
        EASTATUSREENROLLWIZARDS_fld_TRACKDATE = 27,
        EASTATUSREENROLLWIZARDS_fld_TRACK = 28,
        EASTATUSREENROLLWIZARDS_fld_TRACKYEARTYPE = 29,
        EASTATUSREENROLLWIZARDS_fld_TRACKYEAR = 30,
        EASTATUSREENROLLWIZARDS_fld_DELETECHECKLISTS = 31,
        EASTATUSREENROLLWIZARDS_fld_CHECKLISTTYPE = 32,
        EASTATUSREENROLLWIZARDS_fld_CHECKLISTDATE = 33,
        EASTATUSREENROLLWIZARDS_fld_CHECKLIST = 34,
        EASTATUSREENROLLWIZARDS_fld_CHECKLISTYEARTYPE = 35,
        EASTATUSREENROLLWIZARDS_fld_CHECKLISTYEAR = 36,
        EASTATUSREENROLLWIZARDS_fld_ADDACTION = 37,
        EASTATUSREENROLLWIZARDS_fld_ADDCHECKLISTS = 38,
        EASTATUSREENROLLWIZARDS_fld_PRINTCONTROLREPORT = 39,
        EASTATUSREENROLLWIZARDS_fld_PRINTER = 40,
        EASTATUSREENROLLWIZARDS_fld_CREATEOUTPUTQUERY = 41,
        EASTATUSREENROLLWIZARDS_fld_CREATEEXCEPTIONQUERY = 42,
        EASTATUSREENROLLWIZARDS_fld_ADDEDBYID = 43,
        EASTATUSREENROLLWIZARDS_fld_DATEADDED = 44,
        EASTATUSREENROLLWIZARDS_fld_LASTCHANGEDBYID = 45,
        EASTATUSREENROLLWIZARDS_fld_DATECHANGED = 46,
        EASTATUSREENROLLWIZARDS_fld_EA7GENERALINFOID = 47,
        EASTATUSREENROLLWIZARDS_fld_LASTRUNBYID = 48,
        EASTATUSREENROLLWIZARDS_fld_LASTRUNON = 49,
        EASTATUSREENROLLWIZARDS_fld_OTHERSCANEXECUTE = 50,
        EASTATUSREENROLLWIZARDS_fld_OTHERSCANMODIFY = 51,
        EASTATUSREENROLLWIZARDS_fld_COPYHOMEROOMTEACHERID = 52,
        EASTATUSREENROLLWIZARDS_fld_COPYROOMSID = 53,
        EASTATUSREENROLLWIZARDS_fld_COPYADVISORID = 54,
        EASTATUSREENROLLWIZARDS_fld_CLEARRESIDENCEREQUESTS = 55,
        EASTATUSREENROLLWIZARDS_fld_COPYBOARDTYPE = 56,
        EASTATUSREENROLLWIZARDS_fld_COPYFROMSESSIONID = 57,
        EASTATUSREENROLLWIZARDS_fld_COPYTOSESSIONID = 58,
        EASTATUSREENROLLWIZARDS_fld_COPYHOUSINGINFO = 59,
        EASTATUSREENROLLWIZARDS_fld_COPYMEALPLAN = 60,
        EASTATUSREENROLLWIZARDS_fld_COPYMAILBOX = 61
    }

    /// <summary>
    /// Has three children numbered 1 to 3. These numbers match the first three members of
    /// EEAStatusReenrollWizardChildren, but the two enums are distinct types and need an explicit
    /// cast to convert between them.
    /// </summary>
    [Guid("2ADED21E-BAC8-4154-B8C7-69A31946A6BE")]
    public enum EEAStatusUpdateWizardChildren
    {
        EASTATUSUPDATEWIZARDS_child_ACTION = 1,
        EASTATUSUPDATEWIZARDS_child_CHECKLISTS = 2,
        EASTATUSUPDATEWIZARDS_child_FILTERVALUES = 3
    }

    /// <summary>
    /// Rule numbers for a status-update wizard. The first two mirror the re-enrollment wizard
    /// rules; ActionExist adds a third value, 3, which has no counterpart in
    /// EEAStatusReenrollWizardRules.
    /// </summary>
    [Guid("C02D1C81-156F-477B-A3CD-094858F5CAE6")]
    public enum EEAStatusUpdateWizardRules
    {
        EAStatusUpdateWizard_rul_UniqueName = 1,
        EAStatusUpdateWizard_rul_ChecklistsExist = 2,
        EAStatusUpdateWizard_rul_ActionExist = 3
    }

    [Guid("0B45B859-5C36-4B26-AADF-CFDDD80E96BF")]
    public enum EEAStatusUpdateWizardSubobjects
    {
        EASTATUSUPDATEWIZARDS_sub_FILTERTYPES = 1
    }

    /// <summary>
    /// Field numbers for a status-update wizard record, contiguous from 1 to 64. Many names repeat
    /// those in EEAStatusReenrollWizardsFields under a different prefix, but their numbers differ.
    /// For example, STATUS is 5 here and 7 there, so values must not be reused between the two
    /// enums.
    /// </summary>
    [Guid("9264531D-24E7-4B26-9816-78BEDD5B04BE")]
    public enum EEAStatusUpdateWizardsFields
    {
        EASTATUSUPDATEWIZARDS_fld_EA7STATUSUPDATEWIZARDSID = 1,
        EASTATUSUPDATEWIZARDS_fld_NAME = 2,
        EASTATUSUPDATEWIZARDS_fld_DESCRIPTION = 3,
        EASTATUSUPDATEWIZARDS_fld_SCHOOLSID = 4,
        EASTATUSUPDATEWIZARDS_fld_STATUS = 5,
        EASTATUSUPDATEWIZARDS_fld_STATUSDATETYPE = 6,
        EASTATUSUPDATEWIZARDS_fld_STATUSDATE = 7,
        EASTATUSUPDATEWIZARDS_fld_STATUSREASON = 8,
        EASTATUSUPDATEWIZARDS_fld_SETGRADEAPPLY = 9,
        EASTATUSUPDATEWIZARDS_fld_SETGRADEAPPLYHOW = 10,
        EASTATUSUPDATEWIZARDS_fld_GRADEAPPLYPROMOTIONSCHEDULEID = 11,
        EASTATUSUPDATEWIZARDS_fld_GRADEAPPLYIFBLANK = 12,
        EASTATUSUPDATEWIZARDS_fld_GRADEAPPLY = 13,
        EASTATUSUPDATEWIZARDS_fld_OVERWRITEEXISTINGGRADEAPPLY = 14,
        EASTATUSUPDATEWIZARDS_fld_SETCURRENTGRADE = 15,
        EASTATUSUPDATEWIZARDS_fld_SETCURRENTGRADEHOW = 16,
        EASTATUSUPDATEWIZARDS_fld_CURRENTGRADEPROMOTIONSCHEDULEID = 17,
        EASTATUSUPDATEWIZARDS_fld_CURRENTGRADEIFBLANKTYPE = 18,
        EASTATUSUPDATEWIZARDS_fld_CURRENTGRADEIFBLANK = 19,
        EASTATUSUPDATEWIZARDS_fld_CURRENTGRADETYPE = 20,
        EASTATUSUPDATEWIZARDS_fld_CURRENTGRADE = 21,
        EASTATUSUPDATEWIZARDS_fld_OVERWRITEEXISTINGCURRENTGRADE = 22,
        EASTATUSUPDATEWIZARDS_fld_YEARAPPLYTYPE = 23,
        EASTATUSUPDATEWIZARDS_fld_YEARAPPLY = 24,
        EASTATUSUPDATEWIZARDS_fld_TERMAPPLY = 25,
        EASTATUSUPDATEWIZARDS_fld_APPLICATIONDATETYPE = 26,
        EASTATUSUPDATEWIZARDS_fld_APPLICATIONDATE = 27,
        EASTATUSUPDATEWIZARDS_fld_DATEACCEPTEDTYPE = 28,
        EASTATUSUPDATEWIZARDS_fld_DATEACCEPTED = 29,
        EASTATUSUPDATEWIZARDS_fld_RECRUITERID = 30,
        EASTATUSUPDATEWIZARDS_fld_DATEENROLLEDFROMTYPE = 31,
        EASTATUSUPDATEWIZARDS_fld_DATEENROLLEDFROM = 32,
        EASTATUSUPDATEWIZARDS_fld_CLASSOF = 33,
        EASTATUSUPDATEWIZARDS_fld_GRADEENROLLEDTYPE = 34,
        EASTATUSUPDATEWIZARDS_fld_GRADEENROLLED = 35,
        EASTATUSUPDATEWIZARDS_fld_BOARDTYPE = 36,
        EASTATUSUPDATEWIZARDS_fld_DELETETRACKS = 37,
        EASTATUSUPDATEWIZARDS_fld_TRACKTYPE = 38,
        EASTATUSUPDATEWIZARDS_fld_TRACKDATE = 39,
        EASTATUSUPDATEWIZARDS_fld_TRACK = 40,
        EASTATUSUPDATEWIZARDS_fld_TRACKYEARTYPE = 41,
        EASTATUSUPDATEWIZARDS_fld_TRACKYEAR = 42,
        EASTATUSUPDATEWIZARDS_fld_DELETECHECKLISTS = 43,
        EASTATUSUPDATEWIZARDS_fld_CHECKLISTTYPE = 44,
        EASTATUSUPDATEWIZARDS_fld_CHECKLISTDATE = 45,
        EASTATUSUPDATEWIZARDS_fld_CHECKLIST = 46,
        EASTATUSUPDATEWIZARDS_fld_CHECKLISTYEARTYPE = 47,
        EASTATUSUPDATEWIZARDS_fld_CHECKLISTYEAR = 48,
        EASTATUSUPDATEWIZARDS_fld_ADDACTION = 49,
        EASTATUSUPDATEWIZARDS_fld_ADDCHECKLISTS = 50,
        EASTATUSUPDATEWIZARDS_fld_PRINTCONTROLREPORT = 51,
        EASTATUSUPDATEWIZARDS_fld_PRINTER = 52,
        EASTATUSUPDATEWIZARDS_fld_CREATEOUTPUTQUERY = 53,
        EASTATUSUPDATEWIZARDS_fld_CREATEEXCEPTIONQUERY = 54,
        EASTATUSUPDATEWIZARDS_fld_ADDEDBYID = 55,
        EASTATUSUPDATEWIZARDS_fld_DATEADDED = 56,
        EASTATUSUPDATEWIZARDS_fld_LASTCHANGEDBYID = 57,
        EASTATUSUPDATEWIZARDS_fld_DATECHANGED = 58,
        EASTATUSUPDATEWIZARDS_fld_EA7GENERALINFOID = 59,
        EASTATUSUPDATEWIZARDS_fld_LASTRUNBYID = 60,
        EASTATUSUPDATEWIZARDS_fld_LASTRUNON = 61,
        EASTATUSUPDATEWIZARDS_fld_OTHERSCANEXECUTE = 62,
        EASTATUSUPDATEWIZARDS_fld_OTHERSCANMODIFY = 63,
        /// <summary>
        /// Last and highest field number in this enum. A new field would take 65 to keep the run
        /// contiguous.
        /// </summary>
        EASTATUSUPDATEWIZARDS_fld_ENROLLASSTUDENTS = 64
    }

    /// <summary>
    /// Fields of an advisor row: an identity, a PARENTID and PARENTIDTYPE pair, a faculty reference
    /// and a sequence. The same PARENTID/PARENTIDTYPE pair, at positions 2 and 3, also appears in
    /// EEAStatusWizardAttribTypesFields and EEAStatusWizardChecklistsFields.
    /// </summary>
    [Guid("8ACC47D6-EE3B-46EC-ACBF-083EA8EE8B63")]
    public enum EEAStatusWizardAdvisorsFields
    {
        EASTATUSWIZARDADVISORS_fld_EA7STATUSWIZARDADVISORSID = 1,
        EASTATUSWIZARDADVISORS_fld_PARENTID = 2,
        EASTATUSWIZARDADVISORS_fld_PARENTIDTYPE = 3,
        EASTATUSWIZARDADVISORS_fld_EA7FACULTYID = 4,
        EASTATUSWIZARDADVISORS_fld_SEQUENCE = 5
    }

    /// <summary>
    /// Single rule, numbered 1, applying to attribute-type rows.
    /// </summary>
    [Guid("41703FFE-D7C1-4074-B996-AAE509BB8147")]
    public enum EEAStatusWizardAttribTypeRules
    {
        EAStatusWizardAttribType_rul_TypeSelectedOnce = 1
    }

    /// <summary>
    /// Five fields, numbered 1 to 5, following the same layout as the advisor fields: identity,
    /// PARENTID, PARENTIDTYPE, a referenced ID, then one extra column, which here is OVERWRITE.
    /// </summary>
    [Guid("FDB04533-5841-4E9A-8CF6-C3F016C6797F")]
    public enum EEAStatusWizardAttribTypesFields
    {
        EASTATUSWIZARDATTRIBTYPES_fld_EA7STATUSWIZARDATTRIBUTETYPESID = 1,
        EASTATUSWIZARDATTRIBTYPES_fld_PARENTID = 2,
        EASTATUSWIZARDATTRIBTYPES_fld_PARENTIDTYPE = 3,
        EASTATUSWIZARDATTRIBTYPES_fld_EA7ATTRIBUTETYPESID = 4,
        EASTATUSWIZARDATTRIBTYPES_fld_OVERWRITE = 5
    }

    /// <summary>
    /// Fields of a checklist item, 1 through 13. Field 2 has the same name as field 1 of
    /// EEAStatusWizardChecklistsFields, so the two enums number that name differently: 2 here and 1
    /// there.
    /// </summary>
    [Guid("04B47140-2DB2-45C0-A794-8970BB82C4D9")]
    public enum EEAStatusWizardChecklistItemsFields
    {
        EASTATUSWIZARDCHECKLISTITEMS_fld_EA7STATUSWIZARDCHECKLISTITEMSID = 1,
        EASTATUSWIZARDCHECKLISTITEMS_fld_EA7STATUSWIZARDCHECKLISTSID = 2,
        EASTATUSWIZARDCHECKLISTITEMS_fld_STATUS = 3,
        EASTATUSWIZARDCHECKLISTITEMS_fld_DUEDATE = 4,
        EASTATUSWIZARDCHECKLISTITEMS_fld_DATECOMPLETED = 5,
        EASTATUSWIZARDCHECKLISTITEMS_fld_AMOUNTDUE = 6,
        EASTATUSWIZARDCHECKLISTITEMS_fld_AMOUNTRECEIVED = 7,
        EASTATUSWIZARDCHECKLISTITEMS_fld_ITEM = 8,
        EASTATUSWIZARDCHECKLISTITEMS_fld_COMMENTS = 9,
        EASTATUSWIZARDCHECKLISTITEMS_fld_LETTER = 10,
        EASTATUSWIZARDCHECKLISTITEMS_fld_LETTERSENT = 11,
        EASTATUSWIZARDCHECKLISTITEMS_fld_LETTERSENTDATE = 12,
        EASTATUSWIZARDCHECKLISTITEMS_fld_LETTERSID = 13
    }

    /// <summary>
    /// Fields of a status-wizard checklist, 1 through 7, using the shared PARENTID/PARENTIDTYPE
    /// pair at 2 and 3.
    /// </summary>
    [Guid("8DCE3D49-F799-4B12-AD81-F3AAC1587AB5")]
    public enum EEAStatusWizardChecklistsFields
    {
        EASTATUSWIZARDCHECKLISTS_fld_EA7STATUSWIZARDCHECKLISTSID = 1,
        EASTATUSWIZARDCHECKLISTS_fld_PARENTID = 2,
        EASTATUSWIZARDCHECKLISTS_fld_PARENTIDTYPE = 3,
        EASTATUSWIZARDCHECKLISTS_fld_EA7TRACKSID = 4,
        EASTATUSWIZARDCHECKLISTS_fld_EA7ACADEMICYEARSID = 5,
        EASTATUSWIZARDCHECKLISTS_fld_COMPLETE = 6,
        EASTATUSWIZARDCHECKLISTS_fld_DATECOMPLETED = 7
    }

    /// <summary>
    /// Declares one preference value, 1. A caller holding any other number has no matching named
    /// member here.
    /// </summary>
    [Guid("DA21F4E1-A45D-4838-930D-38BB3F2245C1")]
    public enum EEAStudentReqPrefs
    {
        EAStudentReqPrefs_FilterAdditionalCourses = 1
    }

    /// <summary>
    /// Fields of a status-update operation, numbered 1 to 12 with no gaps. Unlike most enums in
    /// this namespace, it has no identity field at position 1.
    /// </summary>
    [Guid("FBE1F6A3-8CD2-434E-938C-9AD18D871763")]
    public enum EEAUPDATEFAWEBSTATUSFields
    {
        EAUPDATEFAWEBSTATUS_fld_SCHOOL = 1,
        EAUPDATEFAWEBSTATUS_fld_ACADEMICYEAR = 2,
        EAUPDATEFAWEBSTATUS_fld_SESSION = 3,
        EAUPDATEFAWEBSTATUS_fld_MARKINGCOLUMN = 4,
        EAUPDATEFAWEBSTATUS_fld_QUERYNAME = 5,
        EAUPDATEFAWEBSTATUS_fld_UPDATEPOSTINGSTATUS = 6,
        EAUPDATEFAWEBSTATUS_fld_UPDATEPOSTINGSTATUSVALUE = 7,
        EAUPDATEFAWEBSTATUS_fld_UPDATECOMMENTSTATUS = 8,
        EAUPDATEFAWEBSTATUS_fld_UPDATECOMMENTSTATUSVALUE = 9,
        EAUPDATEFAWEBSTATUS_fld_INCLUDEPOSTEDCLASSES = 10,
        EAUPDATEFAWEBSTATUS_fld_PRINTCONTROLREPORT = 11,
        EAUPDATEFAWEBSTATUS_fld_CREATEEXCEPTIONQUERY = 12
    }

    /// <summary>
    /// Single rule, numbered 1, for the update-status operation.
    /// </summary>
    [Guid("56E921A5-58B2-4605-976C-2B72103FA126")]
    public enum EEAUPDATEFAWEBSTATUSRules
    {
        EAUPDATEFAWEBSTATUS_rul_UpdateStatusRequired = 1
    }

    /// <summary>
    /// Child collections of an EFT bank record, numbered 1 to 3 in the order Address, Name, Phones.
    /// </summary>
    [Guid("DECFE403-0303-462F-ADFB-6D5EE07A40EA")]
    public enum EEFTBANKChildren
    {
        EFTBANKS_child_Address = 1,
        EFTBANKS_child_Name = 2,
        EFTBANKS_child_Phones = 3
    }

    /// <summary>
    /// Deletion rule numbers form their own sequence. AutoPaymentExists is 1 here but 6 in
    /// EEFTBANKRules, so a number from one enum does not identify the same rule in the other.
    /// </summary>
    [Guid("E5742DF0-816F-4BB2-938E-55A23C566E4B")]
    public enum EEFTBANKDeletionRules
    {
        EFTBANK_deleterul_AutoPaymentExists = 1
    }

    /// <summary>
    /// Validation rule numbers for an EFT bank, 1 through 10. Rules 9 and 10 repeat the wording of
    /// rules 3 and 5 with a GO prefix, matching the separate GOROUTINGNUMBER field in
    /// EEFTBANKSFields.
    /// </summary>
    [Guid("5CA117A1-807B-4711-ADF0-786B0DB07C04")]
    public enum EEFTBANKRules
    {
        EFTBANK_rul_AcctNumReqdForEFTAndPrenote = 1,
        EFTBANK_rul_RouteNumReqdForEFTAndPreNote = 2,
        EFTBANK_rul_RouteNumMustBe9ForEFTAndPreNote = 3,
        EFTBANK_rul_OneEFTPerRecord = 4,
        EFTBANK_rul_ValidateRouteNum9thDigit = 5,
        EFTBANK_rul_AutoPaymentExists = 6,
        EFTBANK_rul_NameUnique = 7,
        EFTBANK_rul_AcctHolderReqdForSBEFT = 8,
        EFTBANK_rul_GORouteNumMustBe9ForEFTAndPreNote = 9,
        EFTBANK_rul_ValidateGORouteNum9thDigit = 10
    }

    /// <summary>
    /// Fields of an EFT bank record, contiguous from 1 to 21. NAMEID and ADDRESSID sit at 15 and
    /// 16, and the Name and Address children are declared in EEFTBANKChildren.
    /// </summary>
    [Guid("EA2F9AEC-7A31-40DB-978D-77C33BB077DE")]
    public enum EEFTBANKSFields
    {
        EFTBANKS_fld_EFTBANKSID = 1,
        EFTBANKS_fld_PARENTID = 2,
        EFTBANKS_fld_BANKNAME = 3,
        EFTBANKS_fld_ACCOUNTTYPE = 4,
        EFTBANKS_fld_ACCOUNTNUMBER = 5,
        EFTBANKS_fld_ROUTINGNUMBER = 6,
        EFTBANKS_fld_DISCRETIONARYCODE = 7,
        EFTBANKS_fld_EFTSTATUS = 8,
        EFTBANKS_fld_NOTES = 9,
        EFTBANKS_fld_DATEADDED = 10,
        EFTBANKS_fld_ADDEDBYID = 11,
        EFTBANKS_fld_DATECHANGED = 12,
        EFTBANKS_fld_LASTCHANGEDBYID = 13,
        EFTBANKS_fld_IMPORTID = 14,
        EFTBANKS_fld_NAMEID = 15,
        EFTBANKS_fld_ADDRESSID = 16,
        EFTBANKS_fld_ACCOUNTHOLDER = 17,
        EFTBANKS_fld_ISINTERNATIONAL = 18,
        EFTBANKS_fld_ROUTINGTYPE = 19,
        EFTBANKS_fld_GOROUTINGNUMBER = 20,
        EFTBANKS_fld_ISOCOUNTRYCODE = 21
    }

    /// <summary>
    /// Single warning rule, numbered 1, kept separate from the validation and deletion rule enums,
    /// each of which also starts at 1.
    /// </summary>
    [Guid("FCD97C0C-48C0-471E-84D7-9E0A00046F1A")]
    public enum EEFTBANKWarningRules
    {
        EFTBANK_Warning_MakeBankDefaultEFT = 1
    }

    /// <summary>
    /// Fields of a dashboard row, numbered 1 to 5.
    /// </summary>
    [Guid("FE1D84D7-DA8C-4A6C-887B-ABB2D09CE4E0")]
    public enum EEIS_DASHBOARDFields
    {
        EIS_DASHBOARD_fld_ID = 1,
        EIS_DASHBOARD_fld_USERID = 2,
        EIS_DASHBOARD_fld_XML = 3,
        EIS_DASHBOARD_fld_NAME = 4,
        EIS_DASHBOARD_fld_CLONED = 5
    }

    /// <summary>
    /// Fields linking a dashboard to a security group. DASHBOARDID (2) is a separate field from the
    /// dashboard's own ID in EEIS_DASHBOARDFields (1).
    /// </summary>
    [Guid("C194B493-D871-43B4-9F5D-DD95141C62BE")]
    public enum EEIS_DASHGROUPFields
    {
        EIS_DASHGROUP_fld_ID = 1,
        EIS_DASHGROUP_fld_DASHBOARDID = 2,
        EIS_DASHGROUP_fld_SECURITYGROUPS7ID = 3,
        EIS_DASHGROUP_fld_DASHBOARDNAME = 4
    }

    /// <summary>
    /// Fields of a panel row, 1 through 4. Member names mix upper and mixed case, so lookups by
    /// name must match the spelling exactly.
    /// </summary>
    [Guid("044BF1C2-BF9A-432B-935D-6A2F815AC4F0")]
    public enum EEIS_PanelFields
    {
        EIS_PANEL_fld_ID = 1,
        EIS_Panel_fld_DASHBOARD_ID = 2,
        EIS_Panel_fld_Sequence = 3,
        EIS_PANEL_fld_XML = 4
    }

    /// <summary>
    /// Two fields, numbered 1 and 2, keyed by a user ID.
    /// </summary>
    [Guid("8ABA4504-488E-48C4-A74D-9336D573E00D")]
    public enum EEIS_USERSETTINGSFields
    {
        EIS_USERSETTINGS_fld_USERID = 1,
        EIS_USERSETTINGS_fld_XML = 2
    }

    [Guid("4FFAA8F5-7D38-4F6B-ABC7-08E916AD293A")]
    public enum EEMPPAYTYPEDELETIONRULE
    {
        EMPPAYTYPE_DELETERUL_PAYCALCULATED = 1,
        EMPPAYTYPE_DELETERUL_DEDUCTIONISUSED = 1
    }

    /// <summary>
    /// Export criteria fields. Values 16 through 21 are written in hex (0x10 to 0x15), but they
    /// continue the decimal run after DATETIME, which is 15.
    /// </summary>
    [Guid("3A433343-A5C5-409C-9EEF-89EA65BA967B")]
    public enum EEXPORTCRITERIAFields
    {
        EXPORTCRITERIA_fld_EXPORTCRITERIAID = 1,
        /// <summary>
        /// Hidden from type-library browsers by flag 0x40 (FHidden). Its value, 2, is shared with
        /// EXPORTCRITERIA_fld_PARENTID below.
        /// </summary>
        [TypeLibVar((short) 0x40)]
        EXPORTCRITERIA_fld_EXPORTGROUPSID = 2,
        EXPORTCRITERIA_fld_BOOLEAN = 3,
        EXPORTCRITERIA_fld_CURRENCY = 4,
        EXPORTCRITERIA_fld_NUMBER = 5,
        EXPORTCRITERIA_fld_NUMBER2 = 6,
        EXPORTCRITERIA_fld_NUMBER3 = 7,
        EXPORTCRITERIA_fld_NUMBER4 = 8,
        EXPORTCRITERIA_fld_NUMBER5 = 9,
        EXPORTCRITERIA_fld_TEXT = 10,
        EXPORTCRITERIA_fld_TEXT2 = 11,
        EXPORTCRITERIA_fld_TEXT3 = 12,
        EXPORTCRITERIA_fld_TEXT4 = 13,
        EXPORTCRITERIA_fld_TEXT5 = 14,
        EXPORTCRITERIA_fld_DATETIME = 15,
        /// <summary>
        /// 0x10 is 16, so numbering continues straight on from DATETIME at 15.
        /// </summary>
        EXPORTCRITERIA_fld_DATETIME2 = 0x10,
        EXPORTCRITERIA_fld_CRITERIAKEY = 0x11,
        EXPORTCRITERIA_fld_CRITERIATYPE = 0x12,
        EXPORTCRITERIA_fld_VALUENUMBER = 0x13,
        EXPORTCRITERIA_fld_VALUESET = 20,
        EXPORTCRITERIA_fld_SEQUENCE = 0x15,
        /// <summary>
        /// Declared with value 2, the same number as EXPORTCRITERIA_fld_EXPORTGROUPSID. Both names
        /// convert to 2, and converting 2 back to a name cannot tell which one was meant.
        /// </summary>
        EXPORTCRITERIA_fld_PARENTID = 2,
        /// <summary>
        /// 0x16 is 22, so PARENTTYPE and FILTERDIRTY (0x17, 23) extend the sequence after SEQUENCE
        /// at 0x15 (21).
        /// </summary>
        EXPORTCRITERIA_fld_PARENTTYPE = 0x16,
        EXPORTCRITERIA_fld_FILTERDIRTY = 0x17
    }

    /// <summary>
    /// Warning rule numbers here start at 10 and 11 rather than 1, so 1 to 9 have no name in this
    /// enum.
    /// </summary>
    [Guid("5D0FEE48-D147-4259-A977-19908FDF7C27")]
    public enum EFADistributionWarningRules
    {
        EFADistributionRules_warn_ValidDebitCategory = 10,
        EFADistributionRules_warn_ValidCreditCategory = 11
    }

    /// <summary>
    /// Fields of a fast-entry field definition, numbered 1 to 7. Field 2 has the same name as field
    /// 1 of EFASTRECORDSETSFields.
    /// </summary>
    [Guid("DCC2D9ED-698A-4D95-9E1C-799A7FFFE3F8")]
    public enum EFASTFIELDSFields
    {
        FASTFIELDS_fld_FASTFIELDS7ID = 1,
        FASTFIELDS_fld_FASTRECORDSETS7ID = 2,
        FASTFIELDS_fld_METAOBJECT = 3,
        FASTFIELDS_fld_FIELDCONSTANTID = 4,
        FASTFIELDS_fld_INSTANCENUMBER = 5,
        FASTFIELDS_fld_SEQUENCE = 6,
        FASTFIELDS_fld_SPECIALHANDLE = 7
    }

    /// <summary>
    /// TypeLibType 0x10 is the FHidden type flag, so the whole enum is hidden from type-library
    /// browsers while its members keep values 1 to 7.
    /// </summary>
    [Guid("B316C4AC-C0FC-43D4-92FA-8F6A1BEC4101"), TypeLibType((short) 0x10)]
    public enum EFASTFIELDVALUESFields
    {
        FASTFIELDVALUES_fld_FASTFIELDVALUES7ID = 1,
        FASTFIELDVALUES_fld_FASTFIELDS7ID = 2,
        FASTFIELDVALUES_fld_VALUE = 3,
        FASTFIELDVALUES_fld_GROUPNUMBER = 4,
        FASTFIELDVALUES_fld_INTERFUNDSETS7ID = 5,
        FASTFIELDVALUES_fld_AMOUNT = 6,
        FASTFIELDVALUES_fld_RECORDID = 7
    }

    /// <summary>
    /// Fields of a fast-entry record set, contiguous from 1 to 13.
    /// </summary>
    [Guid("910A5765-068D-4815-B51F-5E1FF4A04EB7")]
    public enum EFASTRECORDSETSFields
    {
        FASTRECORDSETS_fld_FASTRECORDSETS7ID = 1,
        FASTRECORDSETS_fld_NAME = 2,
        FASTRECORDSETS_fld_DESCRIPTION = 3,
        FASTRECORDSETS_fld_COMPANYID = 4,
        FASTRECORDSETS_fld_FASTRECORDTYPE = 5,
        FASTRECORDSETS_fld_SYSTEMMASK = 6,
        FASTRECORDSETS_fld_CREATEDBYID = 7,
        FASTRECORDSETS_fld_CREATEDON = 8,
        FASTRECORDSETS_fld_OTHERSMAYMODIFY = 9,
        FASTRECORDSETS_fld_OTHERSMAYEXECUTE = 10,
        FASTRECORDSETS_fld_UNCOMMITTEDRECORDS = 11,
        FASTRECORDSETS_fld_FIELDDEFAULTSETS7ID = 12,
        FASTRECORDSETS_fld_VERSIONNUMBER = 13
    }

    /// <summary>
    /// Fast-entry row fields, 1 through 7. The member prefix uses upper-case FLD, unlike the
    /// lower-case fld of the neighbouring fast-entry enums.
    /// </summary>
    [Guid("582EAEB0-6D2A-11DB-9FE1-0800200C9A66")]
    public enum EFASTROWS7Fields
    {
        FASTROWS_FLD_FASTROWS7ID = 1,
        FASTROWS_FLD_FASTRECORDSETS7ID = 2,
        FASTROWS_FLD_AUTOAPPLY = 3,
        FASTROWS_FLD_STATUSMASK = 4,
        FASTROWS_FLD_STATUSMSG = 5,
        FASTROWS_FLD_SEQUENCE = 6,
        FASTROWS_FLD_ROWXML = 7
    }

    /// <summary>
    /// Fields of a filter value row, 1 through 13, with paired value and ID-value columns at 8 to
    /// 11.
    /// </summary>
    [Guid("AF08DF12-01B3-49F8-9AD1-21552886CE7A")]
    public enum EFILTERVALUESFIELDS
    {
        FILTERVALUES_fld_FILTERVALUES7ID = 1,
        FILTERVALUES_fld_RECORDTYPE = 2,
        FILTERVALUES_fld_PARENTID = 3,
        FILTERVALUES_fld_FILTERTYPE = 4,
        FILTERVALUES_fld_INCLUDEOPTION = 5,
        FILTERVALUES_fld_ATTRIBFILTERACTION = 6,
        FILTERVALUES_fld_ATTRIBFILTERTYPE = 7,
        FILTERVALUES_fld_FILTERVALUE1 = 8,
        FILTERVALUES_fld_FILTERVALUE2 = 9,
        FILTERVALUES_fld_FILTERIDVALUE1 = 10,
        FILTERVALUES_fld_FILTERIDVALUE2 = 11,
        FILTERVALUES_fld_TABLEENTRIESID = 12,
        FILTERVALUES_fld_TOTABLEENTRIESID = 13
    }

    /// <summary>
    /// Both members are negative: Custom is -2 and Default is -1. No member has a zero or positive
    /// value.
    /// </summary>
    [Guid("3EB0E88B-2779-4E3D-A8F5-A953085628DC")]
    public enum EFast1099DistributionTypes
    {
        Fast1099DistributionType_Custom = -2,
        Fast1099DistributionType_Default = -1
    }

    /// <summary>
    /// Hidden from type-library browsers through TypeLibType flag 0x10 (FHidden). Its single child,
    /// 1, still works from code.
    /// </summary>
    [Guid("1549D0D5-9B5D-48FC-90FC-CCCE9E2598E4"), TypeLibType((short) 0x10)]
    public enum EFastFieldChildren
    {
        FASTFIELD_child_FastFieldValues = 1
    }
}
