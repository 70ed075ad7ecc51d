/*
 * Declares numeric constants for COM callers: each enum has a fixed Guid, so its identity stays
 * the same every time a type library is exported, and each member has an explicit value, so the
 * number, not the member's position, is what crosses the boundary. No enum here has a zero member,
 * so a default-initialized field of any of these types holds 0 and matches no name. Some enums are
 * bit sets whose members are powers of two meant to be ORed together; the rest are plain lists
 * where one value picks one choice. No type here holds state or calls another.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    // Enumerations

    // All Grades legend items
    [Guid("5FF3CFA5-A5F8-4CE2-9FE4-EF2801A46F77")]
    public enum EAGradesLegendItems
    {
        /// <summary>
        /// This is the only member, so 1 is the only named value; 0, the default of a field of this
        /// type, names nothing.
        /// </summary>
        EAGradesLegendItem_General = 1,
    }
    // Grades preferences
    [Guid("02E7195D-B6BD-48FF-AEB8-D2C467BA2D06")]
    public enum EAGradesPrefs
    {
        /// <summary>
        /// The keys run 1 to 10 without gaps, so a new preference appended at the end takes 11.
        /// Renumbering an existing member changes which preference a number passed in from outside
        /// refers to.
        /// </summary>
        EAGradesPrefAllowSkillsEntry = 1,
        EAGradesPrefEnterGradesByTeacherShowColumns = 2,
        EAGradesPrefEnterGradesByCourseShowColumns = 3,
        EAGradesPrefEnterGradesByStudentShowColumns = 4,
        EAGradesPrefEnterGradesbyStudentStartIn = 5,
        EAGradesPrefStudentSalutation = 6,
        EAGradesPrefTeacherSalutation = 7,
        EAGradesPrefSavePrompt = 8,
        EAGradesPrefStartClassSkillsViewIn = 9,
        EAGradesPrefDisplayCourseUsing = 10,
    }
    // Invididual legend item
    [Guid("64E5C1A6-16F5-4BED-9C05-3397986A9938")]
    public enum EAIndividualLegendItems
    {
        EAIndividualLegendItems_TabData = 1,
    }
    // Constants contained in the Individual UI preferences Name property
    [Guid("6DE138F6-CC31-412B-9BE0-6565220ABBC6")]
    public enum EAIndividualPrefNames
    {
        /// <summary>
        /// The three names are numbered in sequence, not as bits, so one value holds exactly one of
        /// them.
        /// </summary>
        EAIndividualPrefNames_FromRecord = 1,
        EAIndividualPrefNames_FromAddresseeTable = 2,
        EAIndividualPrefNames_KeyName = 3,
    }
    // Different preferences for the Individuals UI
    [Guid("08E471DC-AEEA-4D06-A4B0-507FDA7E07FF")]
    public enum EAIndividualPrefs
    {
        /// <summary>
        /// The preference keys run 1 to 8 in sequence. Keep each existing number when adding keys,
        /// because callers pass the number, not the member name.
        /// </summary>
        EAIndividualPref_DefaultTab = 1,
        EAIndividualPref_Name = 2,
        EAIndividualPref_DisplayField = 3,
        EAIndividualPref_SalutationType = 4,
        EAIndividualPref_Salutation = 5,
        EAIndividualPref_TabsToCheck = 6,
        EAIndividualPref_FieldDefaultSet = 7,
        EAIndividualPref_AutoLoadFieldDefaults = 8,
    }
    // Constants contained in the Individual UI preferences DisplayField property
    [Guid("6D26C7AA-AF79-4F23-B785-0477F8ACAA29")]
    public enum EAIndividualPrefsDisplayField
    {
        /// <summary>
        /// The four options are sequential values, so a setting picks one option. A bitwise OR of
        /// two options gives another option's number or no member at all; for example, 1 | 2 = 3 is
        /// UseSalutationType.
        /// </summary>
        EAIndividualPrefsDisplayField_PrimaryAddressee = 1,
        EAIndividualPrefsDisplayField_PrimarySalutation = 2,
        EAIndividualPrefsDisplayField_UseSalutationType = 3,
        EAIndividualPrefsDisplayField_UseSalutation = 4,
    }
    /// <summary>
    /// There are two settings, numbered 1 and 2 in sequence. A value names one setting, and no
    /// member stands for both.
    /// </summary>
    [Guid("EC6AFE07-174F-46FA-A2A4-CC24601615C7")]
    public enum EAIndividualSettings_TabData
    {
        EAIndividualSettingsTabData_DataExists = 1,
        EAIndividualSettingsTabData_EmergencyParent = 2,
    }
    // Tab codes for  hiding/showing Individual edit UI tabs
    [Guid("BA65C643-F72F-48EE-9215-59F6046426EF")]
    public enum EAIndividualTabBits
    {
        /// <summary>
        /// Each tab owns one bit, from 1 up to 256, so a set of tabs is the bitwise OR of its
        /// members. For example, Individual, Notes and History give 1 | 64 | 256 = 321, and (value
        /// &amp; 64) != 0 tests for Notes. The enum has no [Flags] attribute, so ToString on 321
        /// yields the digits, not the member names.
        /// </summary>
        EAIndividualTab_Individual = 1,
        EAIndividualTab_Addresses = 2,
        EAIndividualTab_Salutations = 4,
        EAIndividualTab_Relationships = 8,
        EAIndividualTab_Actions = 16,
        EAIndividualTab_Attributes = 32,
        EAIndividualTab_Notes = 64,
        EAIndividualTab_Media = 128,
        /// <summary>
        /// History holds the highest bit, 256. A new tab needs the next unused power of two, 512,
        /// so that its bit overlaps no existing tab.
        /// </summary>
        EAIndividualTab_History = 256,
    }
    // Master Schedule Capacity legend items
    [Guid("104B0215-D9C3-4140-B890-0C136A675B1C")]
    public enum EAMasterScheduleCapacityLegendItems
    {
        /// <summary>
        /// The two capacity items are numbered 1 and 2 in sequence and are not combined as bits.
        /// </summary>
        EAMasterScheduleCapacityLegendItem_ClassSizeViolation = 1,
        EAMasterScheduleCapacityLegendItem_RoomCapacityViolation = 2,
    }
    // Master Schedule Conflicts legend items
    [Guid("DA831365-F60E-4E80-9E35-D19303D14860")]
    public enum EAMasterScheduleConflictsLegendItems
    {
        EAMasterScheduleConflictsLegendItem_StudentConflicts = 1,
        EAMasterScheduleConflictsLegendItem_TeacherConflicts = 2,
        EAMasterScheduleConflictsLegendItem_RoomConflicts = 3,
    }
    // Master Schedule legend items
    [Guid("9ACC21F8-D375-4060-B9BE-A2DEFE516A56")]
    public enum EAMasterScheduleLegendItems
    {
        /// <summary>
        /// The four legend groups are numbered 1 to 4 in sequence. A value picks one group rather
        /// than a set of groups.
        /// </summary>
        EAMasterScheduleLegendItem_Conflicts = 1,
        EAMasterScheduleLegendItem_Restrictions = 2,
        EAMasterScheduleLegendItem_Capacity = 3,
        EAMasterScheduleLegendItem_ClassViolations = 4,
    }
    // Master Schedule Numbers legend items
    [Guid("FAF78943-6D28-4EA8-B3C9-DFE73DB46CAE")]
    public enum EAMasterScheduleNumbersLegendItems
    {
        /// <summary>
        /// The four violation items are numbered 1 to 4 in sequence. OR-ing them is meaningless: 1
        /// | 2 = 3 is simply the third member.
        /// </summary>
        EAMasterScheduleNumbersLegendItem_MinClassesPerTermViolation = 1,
        EAMasterScheduleNumbersLegendItem_MaxClassesPerTermViolation = 2,
        EAMasterScheduleNumbersLegendItem_ClassesPerTermViolation = 3,
        EAMasterScheduleNumbersLegendItem_ConsecutiveClassesViolation = 4,
    }
    // Master Schedule Restrictions legend items
    [Guid("C0A3046A-C3F5-4321-9952-7053F2AED18B")]
    public enum EAMasterScheduleRestrictionsLegendItems
    {
        /// <summary>
        /// The three restriction items are numbered 1 to 3 in sequence.
        /// </summary>
        EAMasterScheduleRestrictionsLegendItem_CourseRestrictions = 1,
        EAMasterScheduleRestrictionsLegendItem_TeacherRestrictions = 2,
        EAMasterScheduleRestrictionsLegendItem_RoomRestrictions = 3,
    }
    // Organization legend item
    [Guid("0F6E28FF-20BC-4DD7-B1C2-C0B45F81405E")]
    public enum EAOrganizationLegendItems
    {
        /// <summary>
        /// This is the single member, so 1 is the only named value.
        /// </summary>
        EAOrganizationLegendItems_TabData = 1,
    }
    // Different preferences for the Organizations UI
    [Guid("3BA90288-E5FF-48C8-BA64-65297FCEE9DD")]
    public enum EAOrganizationPrefs
    {
        /// <summary>
        /// The preference keys run 1 to 4 in sequence.
        /// </summary>
        EAOrganizationPref_DefaultTab = 1,
        EAOrganizationPref_TabsToCheck = 2,
        EAOrganizationPref_FieldDefaultSet = 3,
        EAOrganizationPref_AutoLoadFieldDefaults = 4,
    }
    [Guid("2B7E5856-E3D8-423D-9A0A-681EFDB4A2B7")]
    public enum EAOrganizationSettings_TabData
    {
        /// <summary>
        /// This is the only member. Its value is 1.
        /// </summary>
        EAOrganizationSettingsTabData_DataExists = 1,
    }
    // Tab codes for  hiding/showing Organizations edit UI tabs
    [Guid("33C8EBFD-0C9C-4DF8-A98C-06219D3A22CC")]
    public enum EAOrganizationTabBits
    {
        /// <summary>
        /// TypeLibVar(64) is TypeLibVarFlags.FHidden, so the six members from here through Actions
        /// are marked hidden in an exported type library but still compile and resolve in C#. They
        /// count 1 to 6 in sequence rather than as bits.
        /// </summary>
        [TypeLibVar(64)] EAOrganizationTab_Organization = 1,
        [TypeLibVar(64)] EAOrganizationTab_Addresses = 2,
        /// <summary>
        /// The hidden Relationships value is 3, which equals the OR of the visible Organization and
        /// Addresses bits (1 | 2). A stored 3 therefore cannot be told apart from that pair of
        /// visible tabs.
        /// </summary>
        [TypeLibVar(64)] EAOrganizationTab_Relationships = 3,
        [TypeLibVar(64)] EAOrganizationTab_Attributes = 4,
        [TypeLibVar(64)] EAOrganizationTab_Notes = 5,
        [TypeLibVar(64)] EAOrganizationTab_Actions = 6,
        /// <summary>
        /// These are the visible members, one bit each. Organization and Addresses keep 1 and 2 in
        /// both sets. From Relationships on, the visible bits (4, 8, 16, 32) differ from the hidden
        /// sequence (3, 4, 5, 6). For example, 4 is both the hidden EAOrganizationTab_Attributes
        /// and the visible EAOrganizationsTab_Relationships.
        /// </summary>
        EAOrganizationsTab_Organization = 1,
        EAOrganizationsTab_Addresses = 2,
        EAOrganizationsTab_Relationships = 4,
        EAOrganizationsTab_Attributes = 8,
        EAOrganizationsTab_Notes = 16,
        EAOrganizationsTab_Actions = 32,
        /// <summary>
        /// History exists only in the visible set and takes bit 64. With all seven visible tabs
        /// ORed together, the value is 127.
        /// </summary>
        EAOrganizationsTab_History = 64,
    }
    // Constants used by TopView filter script to represent the filters used on the Distributions top view
    [Guid("28D7E231-C48C-11D4-918A-00C04F64899D")]
    public enum EAPDistributionTopViewFilters
    {
        /// <summary>
        /// The two filter values are numbered 1 and 2. A value selects one filter, not both.
        /// </summary>
        tvf_Distribution_All = 1,
        tvf_Distribution_CustomWhereClause = 2,
    }
    [Guid("04D0FF73-23BE-11D5-A67C-00C04F44CDD8")]
    public enum EAPOrgAddressTypes
    {
        /// <summary>
        /// The three address types are numbered 1 to 3 in sequence. A value is one type, not a
        /// combination.
        /// </summary>
        bbAPOrgAddressType_Primary = 1,
        bbAPOrgAddressType_Regular = 2,
        bbAPOrgAddressType_DropShip = 3,
    }
    [Guid("C74416E2-86EB-4D44-8AB6-F5C29F23B831")]
    public enum EAPPOShipTypes
    {
        /// <summary>
        /// The two ship types are numbered 1 and 2, and one value picks one of them.
        /// </summary>
        APPOShipType_Regular = 1,
        APPOShipType_DropShip = 2,
    }
    [Guid("28B92CE1-D8F8-11D3-90BD-00C04F37AA48")]
    public enum EAPProductFlags
    {
        /// <summary>
        /// Each product owns one bit, from 1 to 16, so a set of products is their OR. For example,
        /// PurchaseOrder with EFT is 1 | 2 = 3, and (value &amp; 4) != 0 tests CustomCheckLayouts.
        /// With all five set, the value is 31.
        /// </summary>
        bbAPsys_PurchaseOrder = 1,
        bbAPsys_EFT = 2,
        bbAPsys_CustomCheckLayouts = 4,
        bbAPsys_WebPortal_WebPurchasing = 8,
        bbAPsys_WebPortal_WebInvoicing = 16,
    }
    [Guid("684CC80D-9667-4729-84D9-115E09D69424")]
    public enum EARAASettingsBill_to
    {
        /// <summary>
        /// This is a single-member setting. Its only named value is 1.
        /// </summary>
        ARAASettingBill_to_Bill_to_Address = 1,
    }
    [Guid("42DC4FDA-B85F-4E0D-9969-D98A6D12E257")]
    public enum EARAASettingsPrimary
    {
        /// <summary>
        /// This is a single-member setting whose only value is 1.
        /// </summary>
        ARAASettingPrimary_Primary_Address = 1,
    }
    [Guid("F84EC5E9-9262-41AE-93EB-AFC153547126")]
    public enum EARAASettingsShip_to
    {
        /// <summary>
        /// This is a single-member setting whose only value is 1.
        /// </summary>
        ARAASettingShip_to_Ship_to_Address = 1,
    }
    [Guid("FB112C7B-A605-4A9E-955D-8C28161E7C23")]
    public enum EARCALegendItems
    {
        /// <summary>
        /// The three legend items are numbered 1 to 3 in sequence. Each of these names has a
        /// settings enum of matching name below.
        /// </summary>
        ARCALegendItemsStatus = 1,
        ARCALegendItemsMiscellaneous_entries = 2,
        ARCALegendItemsPrint_status = 3,
    }
    [Guid("23DB60B5-6A0C-4D2A-BFC9-0137D72E2677")]
    public enum EARCASettingsMiscellaneous_entries
    {
        /// <summary>
        /// This is the only setting, and its value is 1.
        /// </summary>
        ARCASettingMiscellaneous_entries_Present = 1,
    }
    [Guid("7AE65342-A3A0-40F2-88CB-A8AF7B1AF3D1")]
    public enum EARCASettingsPrint_status
    {
        /// <summary>
        /// The four print states are sequential values, so a record holds one state. Combining
        /// states with OR gives meaningless results; for example, 1 | 2 = 3 is Do_not_print.
        /// </summary>
        ARCASettingPrint_status_Printed = 1,
        ARCASettingPrint_status_Not_yet_printed = 2,
        ARCASettingPrint_status_Do_not_print = 3,
        ARCASettingPrint_status_Reprint = 4,
    }
    [Guid("4E56F692-E7FA-408E-814F-81EC5E6D1838")]
    public enum EARCASettingsStatus
    {
        /// <summary>
        /// The five statuses run 1 to 5 in sequence, with Deleted last at 5.
        /// </summary>
        ARCASettingStatus_Fully_paid = 1,
        ARCASettingStatus_Partially_paid = 2,
        ARCASettingStatus_Unpaid = 3,
        ARCASettingStatus_Overdue = 4,
        ARCASettingStatus_Deleted = 5,
    }
    [Guid("C8AC28AD-2564-4641-BE7A-F278018B517E")]
    public enum EARCRASettingsMiscellaneous_entries
    {
        ARCRASettingMiscellaneous_entries_Present = 1,
    }
    [Guid("E03D440C-3EC7-4A0F-86A0-2F36A5459591")]
    public enum EARCRASettingsStatus
    {
        /// <summary>
        /// The four statuses run 1 to 4 in sequence. In this enum Deleted is 4, whereas in the
        /// invoice-style status enums Deleted is 5, so the same name has different numbers across
        /// enums.
        /// </summary>
        ARCRASettingStatus_Fully_applied = 1,
        ARCRASettingStatus_Partially_applied = 2,
        ARCRASettingStatus_Unapplied = 3,
        ARCRASettingStatus_Deleted = 4,
    }
    [Guid("09EB7482-2B5F-4312-BACD-9981AF5637CF")]
    public enum EARChargeApplicationRules
    {
        /// <summary>
        /// The rule identifiers are numbered 1 and 2 in sequence.
        /// </summary>
        ChargeApplication_rul_ValidPostDate = 1,
        ChargeApplication_rul_ValidReversalPostDate = 2,
    }
    [Guid("04AE5792-51BC-4C88-8A90-F78BE89996EB")]
    public enum EARChargeApplicationWarningRules
    {
        /// <summary>
        /// This is the single warning rule, and its value is 1.
        /// </summary>
        ChargeApplication_warningrul_PostDateDoesNotMatchTransactionDate = 1,
    }
    [Guid("0297892F-DA03-4456-95A7-821C0F07466D")]
    public enum EARELATIONSHIPFilterProperties
    {
        /// <summary>
        /// The two filter properties are numbered 1 and 2.
        /// </summary>
        EARELATIONSHIPS_FilterProp_RelationType = 1,
        EARELATIONSHIPS_FilterProp_EmergencyContacts = 2,
    }
    [Guid("FD7C343C-5348-4857-9E59-DFDD525BB41B")]
    public enum EARIASettingsStatus
    {
        /// <summary>
        /// These values match EARCASettingsStatus member for member (1 to 5). They are still a
        /// separate type, so passing one enum where the other is expected needs an explicit cast.
        /// </summary>
        ARIASettingStatus_Fully_paid = 1,
        ARIASettingStatus_Partially_paid = 2,
        ARIASettingStatus_Unpaid = 3,
        ARIASettingStatus_Overdue = 4,
        ARIASettingStatus_Deleted = 5,
    }
    [Guid("9A4F8BC8-F84D-493D-9ECF-B1CC80DC6246")]
    public enum EARLINEITEMSFields
    {
        /// <summary>
        /// The field identifiers run 1 to 54 in declaration order. A new field goes at the end with
        /// the next number, because inserting one mid-list and renumbering would shift every later
        /// identifier.
        /// </summary>
        ARLINEITEMS_fld_AR7LINEITEMSID = 1,
        ARLINEITEMS_fld_AR7CLIENTSID = 2,
        ARLINEITEMS_fld_AR7INVOICESID = 3,
        ARLINEITEMS_fld_CATEGORY = 4,
        ARLINEITEMS_fld_CLIENTNAME = 5,
        ARLINEITEMS_fld_CLIENTID = 6,
        ARLINEITEMS_fld_CLIENTSSN = 7,
        ARLINEITEMS_fld_DOCUMENTNUMBER = 8,
        ARLINEITEMS_fld_EXTENDEDAMOUNT = 9,
        ARLINEITEMS_fld_TRANDATE = 10,
        ARLINEITEMS_fld_POSTSTATUS = 11,
        ARLINEITEMS_fld_POSTDATE = 12,
        ARLINEITEMS_fld_AR7BILLINGITEMSID = 13,
        ARLINEITEMS_fld_ITEMDESCRIPTION = 14,
        ARLINEITEMS_fld_STATUS = 15,
        ARLINEITEMS_fld_COMMENT = 16,
        ARLINEITEMS_fld_NOTES = 17,
        ARLINEITEMS_fld_BALANCE = 18,
        ARLINEITEMS_fld_DELETED = 19,
        ARLINEITEMS_fld_REVERSALPOSTSTATUS = 20,
        ARLINEITEMS_fld_REVERSALPOSTDATE = 21,
        ARLINEITEMS_fld_HIDEONSTATEMENTS = 22,
        ARLINEITEMS_fld_INTERFUNDSETS7ID = 23,
        ARLINEITEMS_fld_ADDEDBYID = 24,
        ARLINEITEMS_fld_DATEADDED = 25,
        ARLINEITEMS_fld_LASTCHANGEDBYID = 26,
        ARLINEITEMS_fld_DATECHANGED = 27,
        ARLINEITEMS_fld_IMPORTID = 28,
        ARLINEITEMS_fld_SEQUENCE = 29,
        ARLINEITEMS_fld_TRANTYPE = 30,
        ARLINEITEMS_fld_QUANTITY = 31,
        ARLINEITEMS_fld_UNITOFMEASURE = 32,
        ARLINEITEMS_fld_UNITPRICE = 33,
        ARLINEITEMS_fld_SALESTAXITEMID = 34,
        ARLINEITEMS_fld_SALESTAXAMOUNT = 35,
        ARLINEITEMS_fld_SERVICEPROVIDER = 36,
        ARLINEITEMS_fld_TRADEDISCOUNTPERCENT = 37,
        ARLINEITEMS_fld_DUEDATE = 38,
        ARLINEITEMS_fld_TERMSDISCOUNTAVAILABLE = 39,
        ARLINEITEMS_fld_TRADEDISCOUNTAMOUNT = 40,
        ARLINEITEMS_fld_CHECKS7ID = 41,
        ARLINEITEMS_fld_DISCOUNTEDAMOUNTDUE = 42,
        ARLINEITEMS_fld_DISCOUNTTAKEN = 43,
        ARLINEITEMS_fld_BILLINGITEMNAME = 44,
        ARLINEITEMS_fld_REVERSALOFLINEITEMID = 45,
        ARLINEITEMS_fld_SALESTAXCREDITID = 46,
        /// <summary>
        /// This hidden alias (TypeLibVarFlags.FHidden) shares 46 with SALESTAXCREDITID.
        /// Enum.GetName or ToString on 46 may return either name, so compare numbers rather than
        /// names when matching this field.
        /// </summary>
        [TypeLibVar(64)] ARLINEITEMS_fld_ITEMNAME = 46,
        /// <summary>
        /// The sequence resumes at 47 after the shared 46, so the hidden alias uses no number of
        /// its own.
        /// </summary>
        ARLINEITEMS_fld_INCLUDEINFINCHRGCALC = 47,
        ARLINEITEMS_fld_SERVICEFROMDATE = 48,
        ARLINEITEMS_fld_SERVICETODATE = 49,
        ARLINEITEMS_fld_UNITPRICEDECIMALS = 50,
        ARLINEITEMS_fld_QUANTITYDECIMALS = 51,
        ARLINEITEMS_fld_ORIGINALQUANTITY = 52,
        ARLINEITEMS_fld_PARENTDOCUMENTNUMBER = 53,
        ARLINEITEMS_fld_ORIGINALAMOUNT = 54,
    }
    [Guid("59F0F8B7-79E7-492D-8F93-EE0EFEC04B15")]
    public enum EARPostDocTypes
    {
        /// <summary>
        /// The document types run 1 to 9 in sequence. Each value picks one type; none are bits.
        /// </summary>
        ARPostDocTypes_Charge = 1,
        ARPostDocTypes_InvoiceLineItem = 2,
        ARPostDocTypes_Credit = 3,
        ARPostDocTypes_ReturnLineItem = 4,
        ARPostDocTypes_Payment = 5,
        ARPostDocTypes_Refund = 6,
        ARPostDocTypes_CreditApplication = 7,
        ARPostDocTypes_PaymentApplication = 8,
        ARPostDocTypes_ReturnLineItemApplication = 9,
    }
    [Guid("7D529951-D8F8-11D3-90BD-00C04F37AA48")]
    public enum EARProductFlags
    {
        /// <summary>
        /// The two product bits are 1 and 2. Both set gives 3, and (value &amp; 2) != 0 tests for
        /// EFT.
        /// </summary>
        bbARsys_OrderEntry = 1,
        bbARsys_EFT = 2,
    }
    [Guid("4B4260AF-05A8-4CCE-A737-25DA969143E6")]
    public enum EARRIASettingsActiveInactive
    {
        /// <summary>
        /// Active and Inactive are numbered 1 and 2, so one value holds one state.
        /// </summary>
        ARRIASettingActiveInactive_Active = 1,
        ARRIASettingActiveInactive_Inactive = 2,
    }
    [Guid("C41E1386-759E-4E31-8D4B-50F809C1BC83")]
    public enum EARRIASettingsMiscellaneous_Entries
    {
        /// <summary>
        /// This is the only setting, and its value is 1.
        /// </summary>
        ARRIASettingMiscellaneous_Entries_Misc_entries_dist_present = 1,
    }
    [Guid("D21E0F22-2390-4B75-A7F1-FBC61D3969BD")]
    public enum EARRIASettingsStatus
    {
        /// <summary>
        /// The three generation states run 1 to 3 in sequence.
        /// </summary>
        ARRIASettingStatus_Fully_Generated = 1,
        ARRIASettingStatus_Partially_Generated = 2,
        ARRIASettingStatus_Ungenerated = 3,
    }
    [Guid("1D7F44B5-9EDD-4E63-AA0F-C8551D6FFBCA")]
    public enum EARRIASettingsType
    {
        /// <summary>
        /// The two types are numbered 1 and 2, and a value picks one of them.
        /// </summary>
        ARRIASettingType_Unlimited = 1,
        ARRIASettingType_Fixed = 2,
    }
    [Guid("8FE241F8-BBF9-42E0-BE83-7F5CB768563C")]
    public enum EARRefASettingsStatus
    {
        /// <summary>
        /// The four statuses run 1 to 4 with Deleted at 4, the same numbering as
        /// EARCRASettingsStatus but not as the five-value status enums.
        /// </summary>
        ARRefASettingStatus_Fully_paid = 1,
        ARRefASettingStatus_Partially_paid = 2,
        ARRefASettingStatus_Unpaid = 3,
        ARRefASettingStatus_Deleted = 4,
    }
    [Guid("6B717C85-8F81-4035-9C39-440341E97959")]
    public enum EARTRANSACTIONSFields
    {
        /// <summary>
        /// The field identifiers run 1 to 75 in declaration order with no gaps or shared values.
        /// Append new fields at 76 so that existing numbers keep their meaning.
        /// </summary>
        ARTRANSACTIONS_fld_AR7TRANSACTIONSID = 1,
        ARTRANSACTIONS_fld_OWNERID = 2,
        ARTRANSACTIONS_fld_TRANSACTIONID = 3,
        ARTRANSACTIONS_fld_TRANDATE = 4,
        ARTRANSACTIONS_fld_DUEDATE = 5,
        ARTRANSACTIONS_fld_TRANTYPE = 6,
        ARTRANSACTIONS_fld_POSTSTATUS = 7,
        ARTRANSACTIONS_fld_POSTDATE = 8,
        ARTRANSACTIONS_fld_CATEGORY = 9,
        ARTRANSACTIONS_fld_AR7BILLINGITEMSID = 10,
        ARTRANSACTIONS_fld_ITEMDESCRIPTION = 11,
        ARTRANSACTIONS_fld_UNITOFMEASURE = 12,
        ARTRANSACTIONS_fld_QUANTITY = 13,
        ARTRANSACTIONS_fld_QUANTITYDECIMALS = 14,
        ARTRANSACTIONS_fld_UNITPRICE = 15,
        ARTRANSACTIONS_fld_UNITPRICEDECIMALS = 16,
        ARTRANSACTIONS_fld_TRADEDISCOUNTPERCENT = 17,
        ARTRANSACTIONS_fld_EXTENDEDAMOUNT = 18,
        ARTRANSACTIONS_fld_STATUS = 19,
        ARTRANSACTIONS_fld_COMMENT = 20,
        ARTRANSACTIONS_fld_NOTES = 21,
        ARTRANSACTIONS_fld_BALANCE = 22,
        ARTRANSACTIONS_fld_DELETED = 23,
        ARTRANSACTIONS_fld_REVERSALPOSTSTATUS = 24,
        ARTRANSACTIONS_fld_REVERSALPOSTDATE = 25,
        ARTRANSACTIONS_fld_SALESTAXITEMID = 26,
        ARTRANSACTIONS_fld_SALESTAXAMOUNT = 27,
        ARTRANSACTIONS_fld_SALESTAXCHARGEID = 28,
        ARTRANSACTIONS_fld_INCLUDEINFINCHRGCALC = 29,
        ARTRANSACTIONS_fld_FINCHRGCALCDATE = 30,
        ARTRANSACTIONS_fld_FINCHRGCALCBALANCE = 31,
        ARTRANSACTIONS_fld_FINCHRGCALCRATE = 32,
        ARTRANSACTIONS_fld_HIDEONSTATEMENTS = 33,
        ARTRANSACTIONS_fld_PRINTSTATUS = 34,
        ARTRANSACTIONS_fld_ADDEDBYID = 35,
        ARTRANSACTIONS_fld_DATEADDED = 36,
        ARTRANSACTIONS_fld_LASTCHANGEDBYID = 37,
        ARTRANSACTIONS_fld_DATECHANGED = 38,
        ARTRANSACTIONS_fld_IMPORTID = 39,
        ARTRANSACTIONS_fld_INTERFUNDSETS7ID = 40,
        ARTRANSACTIONS_fld_LINKEDTAX = 41,
        ARTRANSACTIONS_fld_CHECKS7ID = 42,
        ARTRANSACTIONS_fld_TRADEDISCOUNTAMOUNT = 43,
        ARTRANSACTIONS_fld_SERVICEPROVIDER = 44,
        ARTRANSACTIONS_fld_SERVICEFROMDATE = 45,
        ARTRANSACTIONS_fld_SERVICETODATE = 46,
        ARTRANSACTIONS_fld_AR7INVOICESID = 47,
        ARTRANSACTIONS_fld_LINEITEMSEQUENCE = 48,
        ARTRANSACTIONS_fld_QUANTITYRETURNED = 49,
        ARTRANSACTIONS_fld_DISCOUNTTAKEN = 50,
        ARTRANSACTIONS_fld_CRDEPOSITSID = 51,
        ARTRANSACTIONS_fld_SEQUENCEINDEPOSIT = 52,
        ARTRANSACTIONS_fld_PAYMENTMETHOD = 53,
        ARTRANSACTIONS_fld_REFNUMBER = 54,
        ARTRANSACTIONS_fld_REFDATE = 55,
        ARTRANSACTIONS_fld_CREDITCARDMONTH = 56,
        ARTRANSACTIONS_fld_CREDITCARDYEAR = 57,
        ARTRANSACTIONS_fld_CREDITCARDNUMBER = 58,
        ARTRANSACTIONS_fld_CREDITCARDTYPE = 59,
        ARTRANSACTIONS_fld_OTHERPAYMENTMETHOD = 60,
        ARTRANSACTIONS_fld_AMOUNTBILLS = 61,
        ARTRANSACTIONS_fld_AMOUNTCOINS = 62,
        ARTRANSACTIONS_fld_VOIDED = 63,
        ARTRANSACTIONS_fld_VOIDDATE = 64,
        ARTRANSACTIONS_fld_SOURCE = 65,
        ARTRANSACTIONS_fld_AUTOMATIC = 66,
        ARTRANSACTIONS_fld_TRANSRECORDID = 67,
        ARTRANSACTIONS_fld_CLIENTNAME = 68,
        ARTRANSACTIONS_fld_USERDEFINEDCLIENTID = 69,
        ARTRANSACTIONS_fld_BILLINGITEMID = 70,
        ARTRANSACTIONS_fld_DEPOSITNUMBER = 71,
        ARTRANSACTIONS_fld_INVOICEDOCNUMBER = 72,
        ARTRANSACTIONS_fld_DEPOSITID = 73,
        ARTRANSACTIONS_fld_SYSTEM = 74,
        ARTRANSACTIONS_fld_BANKSID = 75,
    }
    [Guid("B87443D9-71A8-4698-86C1-E47392F2F36C")]
    public enum EARTransactionAdjustmentChildren
    {
        /// <summary>
        /// The two child collections are numbered 1 and 2.
        /// </summary>
        TRANSACTIONADJUSTMENTS_child_DISTRIBUTION = 1,
        TRANSACTIONADJUSTMENTS_child_MISCENTRIES = 2,
    }
    [Guid("F46CDEBE-6DE6-4B10-9990-F0065DC5CB26")]
    public enum EAResidenceHallTabBits
    {
        /// <summary>
        /// Each tab owns one bit, so all three tabs together give 1 | 2 | 4 = 7. Test a single tab
        /// with (value &amp; 4) != 0, for example.
        /// </summary>
        EAResidenceHallTab_Occupants = 1,
        EAResidenceHallTab_Residences = 2,
        EAResidenceHallTab_Defaults = 4,
    }
    // legend options
    [Guid("7593B12E-961C-4743-9B54-C0E4A5C4517A")]
    public enum EAResidenceLifeLegendGeneralOptions
    {
        /// <summary>
        /// The two options are numbered 1 and 2. No member names their OR, 3.
        /// </summary>
        EAResidenceLifeLegendOption_Full = 1,
        EAResidenceLifeLegendOption_Overloaded = 2,
    }
    // Residence life legend items
    [Guid("7C483239-273E-4537-A5CF-110AF5785C54")]
    public enum EAResidenceLifeLegendItems
    {
        /// <summary>
        /// This is the single legend item, with value 1.
        /// </summary>
        EAResidenceLifeLegendItem_General = 1,
    }
    [Guid("34801BC8-8336-40A6-9174-172B9CE4779B")]
    public enum EARoomGeneralSettings
    {
        /// <summary>
        /// This is the single setting, with value 1.
        /// </summary>
        EARoomGeneralSetting_TabData = 1,
    }
    [Guid("4B9C8BFF-DA9F-42A4-B42C-0CBCCFB02E26")]
    public enum EARoomLegendItems
    {
        /// <summary>
        /// Schedule is declared first but holds 2. General and TabData both hold 1, so Enum.GetName
        /// or ToString on 1 may return either name, and a switch can list only one of them as a
        /// case label.
        /// </summary>
        EARoomLegendItem_Schedule = 2,
        EARoomLegendItem_General = 1,
        EARoomLegendItem_TabData = 1,
    }
    [Guid("C0F0DB43-307C-4048-A8AD-05D01D74B04D")]
    public enum EARoomPrefYearDef
    {
        /// <summary>
        /// All is 3, which numerically equals Current | Next. Code that ORs the first two therefore
        /// produces the same value as All.
        /// </summary>
        EARoomPrefYearDef_Current = 1,
        EARoomPrefYearDef_Next = 2,
        EARoomPrefYearDef_All = 3,
    }
    [Guid("DBEA733A-383E-40FA-A902-62B85FD390D6")]
    public enum EARoomPrefs
    {
        /// <summary>
        /// The preference keys run 1 to 5 in sequence.
        /// </summary>
        EARoomPref_DefaultTab = 1,
        EARoomPref_RestrictionYearDef = 2,
        EARoomPref_TabsToCheck = 3,
        EARoomPref_FieldDefaultSet = 4,
        EARoomPref_AutoLoadFieldDefaults = 5,
    }
    [Guid("4124BE5A-B17C-4362-AD54-A50D5A79A9FB")]
    public enum EARoomScheduleSettings
    {
        /// <summary>
        /// This is the single setting, with value 1.
        /// </summary>
        EARoomScheduleSetting_Conflict = 1,
    }
    // Tab codes for hiding/showing Rooms edit UI tabs
    [Guid("F9DC16C8-1C82-4A64-9BF5-A9CDA67997BF")]
    public enum EARoomTabBits
    {
        /// <summary>
        /// These four members are hidden in an exported type library (TypeLibVarFlags.FHidden) and
        /// count 1 to 4 in sequence. Hidden Schedule, 3, equals visible General | Restrictions, and
        /// hidden Attributes, 4, equals the visible Schedule bit.
        /// </summary>
        [TypeLibVar(64)] EARoomTAB_General = 1,
        [TypeLibVar(64)] EARoomTAB_Restrictions = 2,
        [TypeLibVar(64)] EARoomTAB_Schedule = 3,
        [TypeLibVar(64)] EARoomTAB_Attributes = 4,
        /// <summary>
        /// The visible members hold one bit each, 1, 2, 4 and 8, so all four tabs together give 15.
        /// </summary>
        EARoomsTAB_General = 1,
        EARoomsTAB_Restrictions = 2,
        EARoomsTAB_Schedule = 4,
        EARoomsTAB_Attributes = 8,
    }
    [Guid("F32C484B-2E93-418B-912B-D055991B60E9")]
    public enum EARoomTabdataSettings
    {
        /// <summary>
        /// The two settings are numbered 1 and 2 in sequence.
        /// </summary>
        EARoomTabdataSetting_Conflict = 1,
        EARoomTabdataSetting_DataExists = 2,
    }
    // Flags used by script objects
    [Guid("FFCF3641-CF87-11D3-90B4-00C04F37AA48")]
    public enum EASF_Constants
    {
        /// <summary>
        /// Each flag owns one bit, from 1 to 64, so several flags combine by OR. For example, COMMA
        /// with HARDBREAK gives 2 | 8 = 10, and (value &amp; 16) != 0 tests CONCATENATE. With all
        /// seven set, the value is 127.
        /// </summary>
        ASF_INITIAL = 1,
        ASF_COMMA = 2,
        ASF_CONDITIONALBREAK = 4,
        ASF_HARDBREAK = 8,
        ASF_CONCATENATE = 16,
        ASF_SMARTCONCAT = 32,
        ASF_ATTRIBUTE = 64,
    }
    // Ensures no duplicate is applied to a student
    [Guid("AF46C309-495C-44FF-B768-1763788B6AED")]
    public enum EASTATUSWIZARDADVISORSRules
    {
        /// <summary>
        /// This is the only rule, and its value is 1.
        /// </summary>
        EASTATUSWIZARDADVISORS_rul_UniqueFaculty = 1,
    }
    // Class Display Options enumeration
    [Guid("7828AFD7-3C21-4B8C-91D7-DE6CDBED2CE4")]
    public enum EASchedulingDisplayClassOptions
    {
        /// <summary>
        /// The two display options are numbered 1 and 2, and a value picks one of them.
        /// </summary>
        EASchedulingDisplayClassOptions_FirstMeeting = 1,
        EASchedulingDisplayClassOptions_AllMeetings = 2,
    }
    // Class Display Using enumeration
    [Guid("CADD4F9C-F3E1-4C8F-9D26-2C20D4FF7224")]
    public enum EASchedulingDisplayClassUsing
    {
        /// <summary>
        /// The three choices run 1 to 3 in sequence. EASchedulingDisplayCourseUsing below repeats 1
        /// and 2 with matching names, but it is a separate type.
        /// </summary>
        EASchedulingDisplayClassUsing_CourseID = 1,
        EASchedulingDisplayClassUsing_CourseName = 2,
        EASchedulingDisplayClassUsing_ClassName = 3,
    }
    // Course Display Using enumeration
    [Guid("66E4881B-3D32-41BD-AC58-06B8E4A6B242")]
    public enum EASchedulingDisplayCourseUsing
    {
        /// <summary>
        /// These two choices reuse the numbers 1 and 2 found in EASchedulingDisplayClassUsing.
        /// Converting a value between the two enums needs an explicit cast.
        /// </summary>
        EASchedulingDisplayCourseUsing_CourseID = 1,
        EASchedulingDisplayCourseUsing_CourseName = 2,
    }
    // Cycle Day Display Using enumeration
    [Guid("728D835C-E59B-4555-A07C-7C07A0EF74FE")]
    public enum EASchedulingDisplayCycleDayUsing
    {
        /// <summary>
        /// Code and Day are numbered 1 and 2.
        /// </summary>
        EASchedulingDisplayCycleDayUsing_Code = 1,
        EASchedulingDisplayCycleDayUsing_Day = 2,
    }
    // Scheduling preferences
    [Guid("5CB0991D-09BC-4E2E-878A-32E697D9BDE7")]
    public enum EASchedulingPrefs
    {
        /// <summary>
        /// The preference keys run 1 to 8 in sequence. A new key takes 9, leaving existing numbers
        /// unchanged for callers that pass them.
        /// </summary>
        EASchedulingPrefs_DisplayCycleDayUsing = 1,
        EASchedulingPrefs_DisplayCourseUsing = 2,
        EASchedulingPrefs_RefreshStatistics = 3,
        EASchedulingPrefs_PromptWhenChangingViews = 4,
        EASchedulingPrefs_DisplayClassUsing = 5,
        EASchedulingPrefs_DisplayClasses = 6,
        EASchedulingPrefs_DisplayTeacher = 7,
        EASchedulingPrefs_DisplayRoom = 8,
    }
}
