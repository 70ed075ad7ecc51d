/*
 * Defines integer enumerations that give fixed numbers to record fields, child collections, rules,
 * statuses, filter properties, grid columns and code tables. Each enum carries a Guid attribute,
 * which gives it a stable identity when it is exposed through COM, and each member has an explicit
 * number, so a value stays the same even if members are reordered. No methods or shared state
 * exist here. Callers compare and cast these values by number. Similar names in different enums do
 * not share numbers, so a value from one enum can't be reused as another.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Seventeen field numbers that run without gaps from 1 to 17, so
    /// default(EBudgetCheckDistributionFields), which is 0, matches no named field. Numbers 1-6
    /// hold the non-credit amounts and budgets, 7-12 hold the credit ones in the same order, 13-16
    /// pair forecasted and actual totals with their credit forms, and 17 stands alone.
    /// </summary>
    [Guid("5004B6B9-85C1-40C8-A1F9-24D263101D1A")]
    public enum EBudgetCheckDistributionFields : int
    {
        BudgetCheckDistribution_fld_PERIODFORECASTEDAMOUNT = 1,
        BudgetCheckDistribution_fld_PERIODBUDGET = 2,
        BudgetCheckDistribution_fld_ANNUALFORECASTEDAMOUNT = 3,
        BudgetCheckDistribution_fld_ANNUALBUDGET = 4,
        BudgetCheckDistribution_fld_PERIODACTUALAMOUNT = 5,
        BudgetCheckDistribution_fld_ACTUALYTDAMOUNT = 6,
        /// <summary>
        /// Each credit member from 7 to 12 sits exactly 6 above the same-named member without
        /// CREDIT. For example, PERIODBUDGET is 2 and PERIODCREDITBUDGET is 2 + 6 = 8, and
        /// ACTUALYTDAMOUNT is 6 while ACTUALYTDCREDITAMOUNT is 12.
        /// </summary>
        BudgetCheckDistribution_fld_PERIODFORECASTEDCREDITAMOUNT = 7,
        BudgetCheckDistribution_fld_PERIODCREDITBUDGET = 8,
        BudgetCheckDistribution_fld_ANNUALFORECASTEDCREDITAMOUNT = 9,
        BudgetCheckDistribution_fld_ANNUALCREDITBUDGET = 10,
        BudgetCheckDistribution_fld_PERIODACTUALCREDITAMOUNT = 11,
        BudgetCheckDistribution_fld_ACTUALYTDCREDITAMOUNT = 12,
        /// <summary>
        /// In this block the credit offset is 2, not 6. FORECASTEDYTDAMOUNT 13 pairs with
        /// FORECASTEDYTDCREDITAMOUNT 15, and ANNUALACTUALAMOUNT 14 pairs with
        /// ANNUALACTUALCREDITAMOUNT 16, so a single fixed offset doesn't work across the whole
        /// enum.
        /// </summary>
        BudgetCheckDistribution_fld_FORECASTEDYTDAMOUNT = 13,
        BudgetCheckDistribution_fld_ANNUALACTUALAMOUNT = 14,
        BudgetCheckDistribution_fld_FORECASTEDYTDCREDITAMOUNT = 15,
        BudgetCheckDistribution_fld_ANNUALACTUALCREDITAMOUNT = 16,
        /// <summary>
        /// YTDBUDGET is the only member with no CREDIT counterpart in this enum.
        /// </summary>
        BudgetCheckDistribution_fld_YTDBUDGET = 17,
    }

    /// <summary>
    /// Matches EBudgetCheckDistributionFields name for name and number for number. Casting through
    /// int therefore lands on the matching member:
    /// (EBudgetCheckTransDistributionFields)(int)BudgetCheckDistribution_fld_YTDBUDGET gives
    /// BudgetCheckTransDistribution_fld_YTDBUDGET, because both are 17. This holds only while both
    /// lists keep identical numbering.
    /// </summary>
    [Guid("62C467E1-704C-49F5-BAF2-8F1B3EF3F853")]
    public enum EBudgetCheckTransDistributionFields : int
    {
        BudgetCheckTransDistribution_fld_PERIODFORECASTEDAMOUNT = 1,
        BudgetCheckTransDistribution_fld_PERIODBUDGET = 2,
        BudgetCheckTransDistribution_fld_ANNUALFORECASTEDAMOUNT = 3,
        BudgetCheckTransDistribution_fld_ANNUALBUDGET = 4,
        BudgetCheckTransDistribution_fld_PERIODACTUALAMOUNT = 5,
        BudgetCheckTransDistribution_fld_ACTUALYTDAMOUNT = 6,
        BudgetCheckTransDistribution_fld_PERIODFORECASTEDCREDITAMOUNT = 7,
        BudgetCheckTransDistribution_fld_PERIODCREDITBUDGET = 8,
        BudgetCheckTransDistribution_fld_ANNUALFORECASTEDCREDITAMOUNT = 9,
        BudgetCheckTransDistribution_fld_ANNUALCREDITBUDGET = 10,
        BudgetCheckTransDistribution_fld_PERIODACTUALCREDITAMOUNT = 11,
        BudgetCheckTransDistribution_fld_ACTUALYTDCREDITAMOUNT = 12,
        BudgetCheckTransDistribution_fld_FORECASTEDYTDAMOUNT = 13,
        BudgetCheckTransDistribution_fld_ANNUALACTUALAMOUNT = 14,
        BudgetCheckTransDistribution_fld_FORECASTEDYTDCREDITAMOUNT = 15,
        BudgetCheckTransDistribution_fld_ANNUALACTUALCREDITAMOUNT = 16,
        BudgetCheckTransDistribution_fld_YTDBUDGET = 17,
    }

    /// <summary>
    /// Four views numbered 1 to 4. The default value 0 is not one of them.
    /// </summary>
    [Guid("4D6E629D-1A87-4E6B-AF4B-56DE0E95D669")]
    public enum EBudgetViews : int
    {
        BUDGETVIEWS_BUDGET = 1,
        BUDGETVIEWS_PROJECT = 2,
        BUDGETVIEWS_ACCOUNT = 3,
        BUDGETVIEWS_GRANT = 4,
    }

    /// <summary>
    /// Has a single member, 1, so any other value, including the default 0, is unnamed.
    /// </summary>
    [Guid("712D075C-B8F4-437A-A36D-C96B1A381238")]
    public enum ECARPASettingsMiscellanous_entries : int
    {
        CARPASettingMiscellanous_entries_Present = 1,
    }

    /// <summary>
    /// Four statuses numbered 1 to 4. Deleted is 4 here but 1 in ECARRESettingsStatus, so a Deleted
    /// value from one enum can't be compared as a number against the other.
    /// </summary>
    [Guid("665C4750-0DD4-4893-8A0C-23D3E8526F05")]
    public enum ECARPASettingsStatus : int
    {
        CARPASettingStatus_Fully_applied = 1,
        CARPASettingStatus_Partially_applied = 2,
        CARPASettingStatus_Unapplied = 3,
        CARPASettingStatus_Deleted = 4,
    }

    /// <summary>
    /// Three receipt states numbered 1 to 3, running from fully received to not yet received.
    /// </summary>
    [Guid("22B820BF-672A-44C5-9D84-CB1A0645A818")]
    public enum ECARRESettingsItem_status : int
    {
        CARRESettingItem_status_Fully_received = 1,
        CARRESettingItem_status_Partially_received = 2,
        CARRESettingItem_status_Not_yet_received = 3,
    }

    /// <summary>
    /// Deleted is the only member and has the value 1. This differs from the 4 that the CARPA and
    /// CSBPA status enums use for Deleted.
    /// </summary>
    [Guid("A489DCE8-4B5D-4723-8A88-0D3E8FFC1443")]
    public enum ECARRESettingsStatus : int
    {
        CARRESettingStatus_Deleted = 1,
    }

    /// <summary>
    /// Has one deletion rule, numbered 1.
    /// </summary>
    [Guid("33F0D2FD-875E-416A-BD5D-3FD491C653CF")]
    public enum ECATEGORIESDelRules : int
    {
        CATEGORIES_deleterul_InUse = 1,
    }

    /// <summary>
    /// Eleven category field numbers with no gaps, from 1 to 11.
    /// </summary>
    [Guid("1ADE5629-D0DD-4687-BD45-430772E34F11")]
    public enum ECATEGORIESFields : int
    {
        CATEGORIES_fld_CATEGORIES7ID = 1,
        CATEGORIES_fld_NAME = 2,
        CATEGORIES_fld_NOTES = 3,
        CATEGORIES_fld_INACTIVE = 4,
        CATEGORIES_fld_PARENTID = 5,
        CATEGORIES_fld_SEQUENCE = 6,
        CATEGORIES_fld_DATEADDED = 7,
        CATEGORIES_fld_ADDEDBYID = 8,
        CATEGORIES_fld_DATECHANGED = 9,
        CATEGORIES_fld_LASTCHANGEDBYID = 10,
        CATEGORIES_fld_IMPORTID = 11,
    }

    /// <summary>
    /// The filter numbering doesn't follow ECATEGORIESFields. Name is 1 here but NAME is 2 there,
    /// and CategoryID is 3 here while CATEGORIES7ID is 1 there, so a cast between the two enums
    /// selects the wrong field.
    /// </summary>
    [Guid("2FF7E8BC-F1F4-40D6-8193-953C8F475B91")]
    public enum ECATEGORIESFilterProperties : int
    {
        CATEGORIES_FilterProp_Name = 1,
        CATEGORIES_FilterProp_Notes = 2,
        CATEGORIES_FilterProp_CategoryID = 3,
        CATEGORIES_FilterProp_Inactive = 4,
    }

    /// <summary>
    /// Nineteen charge-application field numbers with no gaps, from 1 to 19.
    /// </summary>
    [Guid("DE927C6F-FCFC-4EDB-B23B-922794BE7B1E")]
    public enum ECHARGEAPPLICATIONSFields : int
    {
        CHARGEAPPLICATIONS_fld_APPLICATIONSID = 1,
        CHARGEAPPLICATIONS_fld_CHARGEDISTRIBUTIONSID = 2,
        CHARGEAPPLICATIONS_fld_PAYMENTDISTRIBUTIONSID = 3,
        CHARGEAPPLICATIONS_fld_CREDITDISTRIBUTIONSID = 4,
        CHARGEAPPLICATIONS_fld_APPLICATIONRECORDTYPE = 5,
        CHARGEAPPLICATIONS_fld_AMOUNT = 6,
        CHARGEAPPLICATIONS_fld_DELETED = 7,
        CHARGEAPPLICATIONS_fld_PAYEEID = 8,
        CHARGEAPPLICATIONS_fld_PAYERID = 9,
        CHARGEAPPLICATIONS_fld_POSTSTATUS = 10,
        CHARGEAPPLICATIONS_fld_POSTDATE = 11,
        CHARGEAPPLICATIONS_fld_REVERSALPOSTSTATUS = 12,
        CHARGEAPPLICATIONS_fld_REVERSALPOSTDATE = 13,
        CHARGEAPPLICATIONS_fld_INTERFUNDSETS7ID = 14,
        CHARGEAPPLICATIONS_fld_DUMMYDISTRIBUTION = 15,
        CHARGEAPPLICATIONS_fld_SB7ADVANCEDEPOSITDISTRIBUTIONSID = 16,
        CHARGEAPPLICATIONS_fld_LASTCHANGEDBYID = 17,
        CHARGEAPPLICATIONS_fld_DATECHANGED = 18,
        CHARGEAPPLICATIONS_fld_UNAPPLY = 19,
    }

    /// <summary>
    /// Sixteen field numbers from 1 to 16. The last six are marked hidden for COM type-library
    /// consumers but stay ordinary members in C#.
    /// </summary>
    [Guid("DEDEB977-AE43-4025-8B1F-5658E3B3FE08")]
    public enum ECHARGEDISTRIBUTIONSFields : int
    {
        CHARGEDISTRIBUTIONS_fld_CHARGEDISTRIBUTIONSID = 1,
        CHARGEDISTRIBUTIONS_fld_TRANSACTIONID = 2,
        CHARGEDISTRIBUTIONS_fld_OWNERID = 3,
        CHARGEDISTRIBUTIONS_fld_PAYERID = 4,
        CHARGEDISTRIBUTIONS_fld_AMOUNT = 5,
        CHARGEDISTRIBUTIONS_fld_BALANCE = 6,
        CHARGEDISTRIBUTIONS_fld_PERCENT = 7,
        CHARGEDISTRIBUTIONS_fld_PAYERNAME = 8,
        CHARGEDISTRIBUTIONS_fld_PAYERUSERDEFINEDID = 9,
        CHARGEDISTRIBUTIONS_fld_PAYERRELATIONSHIP = 10,
        /// <summary>
        /// TypeLibVar with 0x40 sets TypeLibVarFlags.FHidden. The member still exists and compares
        /// normally, but it is flagged as hidden in an exported type library, so COM object
        /// browsers need not list it. The same flag is on every member from 11 to 16.
        /// </summary>
        [TypeLibVar((short)0x40)]
        CHARGEDISTRIBUTIONS_fld_TRANSACTIONSFORID = 11,
        [TypeLibVar((short)0x40)]
        CHARGEDISTRIBUTIONS_fld_TRANSACTIONSFORNAME = 12,
        [TypeLibVar((short)0x40)]
        CHARGEDISTRIBUTIONS_fld_TRANSACTIONSFORBALANCE = 13,
        [TypeLibVar((short)0x40)]
        CHARGEDISTRIBUTIONS_fld_USERESTRICTIONFROM = 14,
        [TypeLibVar((short)0x40)]
        CHARGEDISTRIBUTIONS_fld_SB7APPLICATIONRESTRICTIONSID = 15,
        [TypeLibVar((short)0x40)]
        CHARGEDISTRIBUTIONS_fld_RESTRICTED = 16,
    }

    /// <summary>
    /// Unlike most enums here, this one starts at 0. That makes default(ECHECKDBFields) equal to
    /// CHECKDBFIELDS_BANKID, so an unset variable reads as a real field. Its numbers also differ
    /// from ECHECKSFields: PAYEENAME is 1 here but 8 there, and VOIDED is 2 here but 19 there.
    /// </summary>
    [Guid("8D3F914A-98A5-4327-A2BA-0E4F80799E9C")]
    public enum ECHECKDBFields : int
    {
        CHECKDBFIELDS_BANKID = 0,
        CHECKDBFIELDS_PAYEENAME = 1,
        CHECKDBFIELDS_VOIDED = 2,
        CHECKDBFIELDS_VOIDEDDATE = 3,
        CHECKDBFIELDS_PRINTLATER = 4,
        CHECKDBFIELDS_DATEADDED = 5,
        CHECKDBFIELDS_PRINTLATERDATECHANGED = 6,
    }

    /// <summary>
    /// Fifty-five check field numbers with no gaps, from 1 to 55. A new field should take 56 so
    /// that the existing numbers stay unchanged.
    /// </summary>
    [Guid("E655D5B1-2546-11D5-92DF-00C04F648983")]
    public enum ECHECKSFields : int
    {
        CHECKS_fld_CHECKS7ID = 1,
        CHECKS_fld_PARENTID = 2,
        CHECKS_fld_BANKSID = 3,
        CHECKS_fld_CHECKDATE = 4,
        CHECKS_fld_CHECKTYPE = 5,
        CHECKS_fld_CHECKNUMBER = 6,
        CHECKS_fld_DESCRIPTION = 7,
        CHECKS_fld_PAYEENAME = 8,
        CHECKS_fld_AMOUNT = 9,
        CHECKS_fld_ADDRESSID = 10,
        CHECKS_fld_CONTACTNAME = 11,
        CHECKS_fld_TAXIDNUMBER = 12,
        CHECKS_fld_CLEARED = 13,
        CHECKS_fld_CLEAREDDATE = 14,
        CHECKS_fld_POSTSTATUS = 15,
        CHECKS_fld_POSTDATE = 16,
        CHECKS_fld_REVERSEPOSTSTATUS = 17,
        CHECKS_fld_REVERSEPOSTDATE = 18,
        CHECKS_fld_VOIDED = 19,
        CHECKS_fld_VOIDEDDATE = 20,
        CHECKS_fld_RECONCILED = 21,
        CHECKS_fld_RECONCILEDDATE = 22,
        CHECKS_fld_TRANSACTIONNOTES = 23,
        CHECKS_fld_SYSTEMMASK = 24,
        CHECKS_fld_PRINTLATER = 25,
        CHECKS_fld_ANNOTATIONTEXT = 26,
        CHECKS_fld_DATEADDED = 27,
        CHECKS_fld_ADDEDBYID = 28,
        CHECKS_fld_DATECHANGED = 29,
        CHECKS_fld_LASTCHANGEDBYID = 30,
        CHECKS_fld_COMPANYID = 31,
        CHECKS_fld_IMPORTID = 32,
        CHECKS_fld_MICRLINE = 33,
        CHECKS_fld_BANKACCOUNTID = 34,
        CHECKS_fld_BANKDESCRIPTION = 35,
        CHECKS_fld_PAYMENTOPTIONSID = 36,
        CHECKS_fld_UNWRITTEN = 37,
        CHECKS_fld_CHECKFORMAT = 38,
        CHECKS_fld_SELECTEDFORPAYMENT = 39,
        CHECKS_fld_CHECKNOTES = 40,
        CHECKS_fld_PAYEEUSERDEFINEDID = 41,
        CHECKS_fld_PRINTERFORCHECKS = 42,
        CHECKS_fld_PRINTERFORREPORT = 43,
        CHECKS_fld_INTERFUNDSETS7ID = 44,
        CHECKS_fld_TAXAMOUNT = 45,
        CHECKS_fld_APSALESTAXITEMSID = 46,
        CHECKS_fld_SALESTAXITEM = 47,
        CHECKS_fld_SALESTAXDESCRIPTION = 48,
        CHECKS_fld_REBATEAMOUNT = 49,
        CHECKS_fld_ACTIVITYCODEDESCRIPTION = 50,
        CHECKS_fld_ACTIVITYCODEID = 51,
        CHECKS_fld_CHECKAMOUNT = 52,
        /// <summary>
        /// The name SUMMERIZED is kept exactly as spelled here, because it is part of the public
        /// member name.
        /// </summary>
        CHECKS_fld_SUMMERIZED = 53,
        CHECKS_fld_HISTORICAL = 54,
        CHECKS_fld_PERIODENDDATE = 55,
    }

    /// <summary>
    /// Has one child, GLGeneralInfo, numbered 1.
    /// </summary>
    [Guid("07A573E1-B0ED-11D4-A6B6-00C04F37A983")]
    public enum ECOMPANYChildren : int
    {
        COMPANY_CHILD_GLGeneralInfo = 1,
    }

    /// <summary>
    /// Numbering starts at 0, so default(ECONSOLIDATIONSELECTIONTYPE) is ALL_RECORDS. An
    /// uninitialized selection therefore means all records, not one record or a query.
    /// </summary>
    [Guid("5CF35A7B-BB16-4210-AB51-02EE5DB16EBB")]
    public enum ECONSOLIDATIONSELECTIONTYPE : int
    {
        CONSOLIDATIONSELECTIONTYPE_ALL_RECORDS = 0,
        CONSOLIDATIONSELECTIONTYPE_SELECTED_RECORDS_QUERY = 1,
        CONSOLIDATIONSELECTIONTYPE_ONE_RECORD = 2,
    }

    /// <summary>
    /// Twelve field numbers with no gaps, from 1 to 12.
    /// </summary>
    [Guid("E0251970-BC17-490C-9A29-3B3252562C56")]
    public enum ECOUNTRY2_CODESFields : int
    {
        COUNTRYCODES2_fld_COUNTRYCODESID = 1,
        COUNTRYCODES2_fld_DATELASTCHANGED = 2,
        COUNTRYCODES2_fld_DESCRIPTION = 3,
        COUNTRYCODES2_fld_FORMATAS = 4,
        COUNTRYCODES2_fld_INCLUDEDESC = 5,
        COUNTRYCODES2_fld_INCLUDEINADDRESS = 6,
        COUNTRYCODES2_fld_LASTCHANGEDBYID = 7,
        COUNTRYCODES2_fld_SEQUENCE = 8,
        COUNTRYCODES2_fld_SHORTDESCRIPTION = 9,
        COUNTRYCODES2_fld_SYNCHFIELDS = 10,
        COUNTRYCODES2_fld_INTEGRATIONID = 11,
        COUNTRYCODES2_fld_INTEGRATIONDATECHANGED = 12,
    }

    /// <summary>
    /// Like the CARPA enum, it has one member, Present, with the value 1.
    /// </summary>
    [Guid("406A8250-D3E0-4D8E-ADD3-47DA8D1354C6")]
    public enum ECSBPASettingsMiscellanous_entries : int
    {
        CSBPASettingMiscellanous_entries_Present = 1,
    }

    /// <summary>
    /// Uses the same four numbers, in the same order, as ECARPASettingsStatus, so Fully_applied is
    /// 1 and Deleted is 4 in both enums.
    /// </summary>
    [Guid("18E7D482-E6F7-4E09-A163-32AC250E10EF")]
    public enum ECSBPASettingsStatus : int
    {
        CSBPASettingStatus_Fully_applied = 1,
        CSBPASettingStatus_Partially_applied = 2,
        CSBPASettingStatus_Unapplied = 3,
        CSBPASettingStatus_Deleted = 4,
    }

    /// <summary>
    /// Has one child, SUBCATEGORIES, numbered 1.
    /// </summary>
    [Guid("5102B3BF-A2E1-4540-BE24-E2FE0250A6C1")]
    public enum ECategoriesChildren : int
    {
        CATEGORIES_child_SUBCATEGORIES = 1,
    }

    /// <summary>
    /// Has one rule, UniqueName, numbered 1.
    /// </summary>
    [Guid("D46FC73D-9175-4581-81C3-0DD08EF8F4AD")]
    public enum ECategoriesRules : int
    {
        CATEGORIES_rul_UniqueName = 1,
    }

    /// <summary>
    /// Has one child, DISTRIBUTION, numbered 1.
    /// </summary>
    [Guid("B110D4C4-4922-4C71-B5C2-05C71B67D974")]
    public enum EChargeApplicationChildren : int
    {
        CHARGEAPPLICATIONS_child_DISTRIBUTION = 1,
    }

    /// <summary>
    /// Four deletion rules numbered 1 to 4. No member has the value 0.
    /// </summary>
    [Guid("0F91AC5C-9AAA-404B-9260-65E473B7FC9E")]
    public enum EChargeApplicationDeletionRules : int
    {
        ChargeApplication_deleterul_HasNoReturnLineItems = 1,
        ChargeApplication_deleterul_NotDeleted = 2,
        ChargeApplication_deleterul_RecordLocked = 3,
        ChargeApplication_deleterul_ConvertedFromSB6 = 4,
    }

    /// <summary>
    /// Two modes, Create = 1 and View = 2. Any other value, including the default 0, is unnamed.
    /// </summary>
    [Guid("65725353-00B3-4A42-BC85-4523FEB52EEB")]
    public enum ECheckProcessStatus : int
    {
        CheckProcessStatus_Create = 1,
        CheckProcessStatus_View = 2,
    }

    /// <summary>
    /// Nine child collections numbered 1 to 9 with no gaps.
    /// </summary>
    [Guid("1A70388F-9B3D-4550-9AE4-D18B73C5EB48")]
    public enum EChecksChildren : int
    {
        CHECKS_child_DISTRIBUTION = 1,
        CHECKS_child_PAYMENTOPTIONS = 2,
        CHECKS_child_ADDRESS = 3,
        CHECKS_child_PHONES = 4,
        CHECKS_child_BRTRANSACTIONS = 5,
        CHECKS_child_MICR = 6,
        CHECKS_child_MISCENTRIES = 7,
        CHECKS_child_GSTSALESTAX = 8,
        CHECKS_child_TAXDISTRIBUTION = 9,
    }

    /// <summary>
    /// Its only member is 4, so values 0 to 3 are unnamed here. Enum.IsDefined returns false for 1,
    /// for example.
    /// </summary>
    [Guid("DFC3046F-CFA8-4252-AA81-22D19D196B7D")]
    public enum ECodeTableDeletionRules2 : int
    {
        codetable_delrule_IsRatingsCodeTable = 4,
    }

    /// <summary>
    /// Its only member is 5, so values 0 to 4 are unnamed here.
    /// </summary>
    [Guid("9DB54A50-8980-4447-A980-756C1A57B6D4")]
    public enum ECodeTableErrors2 : int
    {
        codetable_rul_UNIQUENAME = 5,
    }

    /// <summary>
    /// Code-table numbers with gaps, such as 9 to 10, 14 to 26 and 233 to 237, and a highest value
    /// of 293. A loop over the numeric range therefore hits unnamed values, and a new entry must
    /// use a number that no member already uses.
    /// </summary>
    [Guid("E2B572A1-CF84-11D3-90B4-00C04F37AA48")]
    public enum ECodeTableNumbers : int
    {
        ctnumGLProjectType = 1,
        ctnumGLProjectStatus = 2,
        ctnumGLSource = 3,
        ctnumState = 4,
        ctnumCountry = 5,
        ctnumTitle = 6,
        ctnumSuffix = 7,
        ctnumPhoneType = 8,
        ctnumMailType = 11,
        ctnumAttribCategory = 12,
        ctnumMediaType = 13,
        ctnumCurrencyType = 27,
        ctnumNewZealandCity = 30,
        ctnumCounty = 31,
        ctnumUnitOfMeasure = 36,
        ctnumReceivingLocation = 37,
        ctnumShipCodes = 38,
        ctnumAPDepartmentCodes = 39,
        ctnumARClassCodes = 40,
        ctnumIndustryCodes = 41,
        ctnumARTerritoryCodes = 42,
        /// <summary>
        /// This member is hidden in the COM type library. It shares the value 43 with
        /// ctnumServiceProvider further down.
        /// </summary>
        [TypeLibVar((short)0x40)]
        ctnumARSalesPersonCodes = 43,
        ctnumCreditRatingCodes = 44,
        ctnumARStatementCycleCodes = 45,
        ctnumARFinanceRateCodes = 46,
        ctnumFOBCodes = 48,
        ctnumAREnteredByCode = 49,
        ctnumCreditCardTypeCodes = 50,
        ctnumARItemCategoryCodes = 51,
        ctnumARSalesTaxEntityCodes = 52,
        ctnumARItemCodes = 53,
        ctnumARTermsCodes = 55,
        ctnumStaffMembers = 56,
        ctnumBuyers = 57,
        ctnumSalutationType = 60,
        ctnumOtherPaymentCodes = 61,
        ctnumAPNotepadType = 64,
        ctnumVoidReason = 68,
        ctnumSharedNotepadType = 69,
        ctnumSBStudentStatus = 70,
        ctnumMaritalStatus = 71,
        ctnumEthnicity = 72,
        ctnumReligion = 73,
        ctnumGradeLevel = 74,
        ctnumSBOrgType = 75,
        ctnumSBStudentType = 76,
        ctnumSBStatementCode = 77,
        ctnumSBHomeroom = 85,
        ctnumAddressType = 86,
        ctnumRelationship = 87,
        ctnumSBBillCodes = 88,
        ctnumSBNotepadType = 89,
        ctnumSBMediaType = 90,
        ctnumPaymentSource = 91,
        ctnumSuburb = 92,
        ctnumProfession = 94,
        ctnumAliasType = 95,
        ctnumRegion = 96,
        ctnumFAAssetDescription = 97,
        ctnumFANotepadType = 98,
        ctnumFAMediaType = 99,
        ctnumFAActionType = 100,
        ctnumFAActionStatus = 101,
        ctnumFADisposalMethod = 102,
        ctnumReceiptSource = 103,
        ctnumPYCurrentStatus = 104,
        ctnumPYActionStatus = 105,
        ctnumPYAttendanceTypes = 106,
        ctnumPYReviewType = 107,
        ctnumPYEFTCycle = 108,
        ctnumPYEventID = 109,
        ctnumPYTerminationReason = 110,
        ctnumPYJobLevel = 111,
        ctnumPYMediaType = 112,
        ctnumPYNotepadType = 113,
        ctnumPYPayrollCycle = 114,
        ctnumPYPosition = 115,
        ctnumCitizenship = 116,
        ctnumPYActionType = 117,
        ctnumPYPieceRate = 118,
        ctnumGLCashFlow = 119,
        ctnumGLWorkingCapital = 120,
        ctnumGLClass = 121,
        ctnumGLMediaType = 122,
        ctnumGLNotepadType = 123,
        ctnumGLBudgetScenarios = 124,
        ctnumGLActionType = 125,
        ctnumGLActionStatus = 126,
        ctnumVendorType = 127,
        ctnumGLTranCodes1 = 128,
        ctnumGLTranCodes2 = 129,
        ctnumGLTranCodes3 = 130,
        ctnumGLTranCodes4 = 131,
        ctnumGLTranCodes5 = 132,
        ctnumAPMediaType = 133,
        ctnumAPActionType = 134,
        ctnumAPActionStatus = 135,
        ctnumARClientType = 136,
        ctnumARClientAccountStatus = 137,
        /// <summary>
        /// Declared out of numeric order, it reuses 43, the value of ctnumARSalesPersonCodes. The
        /// two members compare equal, a switch can't have both as separate case labels, and
        /// Enum.GetName or ToString on 43 returns one of the two names without a guaranteed choice.
        /// </summary>
        ctnumServiceProvider = 43,
        ctnumARNotepadType = 139,
        ctnumARMediaType = 140,
        ctnumARActionType = 141,
        ctnumARActionStatus = 142,
        ctnumAPSalesTaxEntity = 143,
        ctnumPSBActivityCodes = 144,
        ctnumEANotepadType = 145,
        ctnumEAAffiliation = 146,
        ctnumEAMailType = 147,
        ctnumEASchool = 148,
        ctnumEAActivitiesCategory = 149,
        ctnumEACounselorRating = 150,
        ctnumEADepartment = 151,
        ctnumEAFacultyStatus = 152,
        ctnumEAFinancialAidCategory = 153,
        ctnumEAFinancialAidType = 154,
        ctnumEAReason = 155,
        ctnumEAStudentStatus = 156,
        ctnumEATerm = 157,
        ctnumEATestType = 158,
        ctnumEADegree = 159,
        ctnumEACampus = 160,
        ctnumEAHowContact = 161,
        ctnumEACallType = 162,
        ctnumEACourseType = 163,
        ctnumEAActivityDescription = 164,
        ctnumEAConductAction = 165,
        ctnumEADisciplineCategory = 166,
        ctnumEAConductStatus = 167,
        ctnumEAFee = 168,
        ctnumEAGPA = 169,
        ctnumEAOtherSchoolHonorCategory = 170,
        ctnumEARank = 171,
        ctnumEARoomType = 172,
        ctnumEAActionType = 173,
        ctnumEAAssignmentType = 174,
        ctnumEASource = 175,
        ctnumEABoardType = 176,
        ctnumEADormitory = 177,
        ctnumEABusRoute = 178,
        ctnumEAChurchAffiliation = 179,
        ctnumEAMedicalDescription = 180,
        ctnumEADistrict = 181,
        ctnumEAMedicalCategory = 182,
        ctnumEAOtherSchoolGPA = 184,
        ctnumEAOtherSchoolCourses = 185,
        ctnumEASubtest = 186,
        ctnumEATimetable = 187,
        ctnumEAGradeComment = 188,
        ctnumEAActionStatus = 189,
        ctnumEAAlienStatus = 190,
        ctnumEAApplicationHolds = 191,
        ctnumEAChecklistItem = 193,
        ctnumEAEligibilityStatus = 194,
        ctnumEAEmploymentStatus = 195,
        ctnumEAEnrollmentStatus = 196,
        ctnumEAEvaluationCategory = 197,
        ctnumEAEvaluationCriteria = 198,
        ctnumEAEvaluationRating = 199,
        ctnumEAFamilyIncome = 200,
        ctnumEAGraduationStatus = 201,
        ctnumEAHonorsType = 202,
        ctnumEAHospital = 203,
        ctnumEALanguage = 204,
        ctnumEAPosition = 205,
        ctnumEARegistrationStatus = 206,
        ctnumEAVisaType = 207,
        ctnumEAAcademicArea = 208,
        ctnumEACertification = 209,
        ctnumEAContactType = 210,
        ctnumEAGPAScale = 211,
        ctnumEALocation = 212,
        ctnumEAIDSource = 213,
        ctnumEAHowKnown = 214,
        ctnumEASkillCategory = 215,
        ctnumEASkillDisplayName = 216,
        ctnumEAAddressInfoSource = 217,
        ctnumAPRequisitionStatus = 218,
        ctnumEAAddrSalTypes = 219,
        ctnumEAPeriods = 221,
        ctnumGLRevaluationCode = 222,
        ctnumEAAcademicYears = 223,
        ctnumEAConductTypes = 224,
        ctnumEAEventCategory = 225,
        ctnumEAMediaType = 226,
        ctnumEASessions = 227,
        ctnumEALetterConduct = 228,
        ctnumEALetterAction = 229,
        ctnumEALetterAttendance = 230,
        ctnumEALetterChecklist = 231,
        ctnumEALetterOther = 232,
        ctnumEALetterFinancialAid = 238,
        ctnumEADiagnosis = 239,
        ctnumEAHealthProblem = 240,
        ctnumEAImmunization = 241,
        ctnumEAMedicalVisitType = 242,
        ctnumEAMedication = 243,
        ctnumEARecommendationType = 244,
        /// <summary>
        /// Names from here through ctnumPY7AttendanceType mix PY7 and PY prefixes. Both prefixes
        /// are used exactly as declared, and each member has its own number.
        /// </summary>
        ctnumPY7W2Boxnumber = 245,
        ctnumPYEEOCJobCat = 246,
        ctnumPYProficiencyLevel = 247,
        ctnumPYChecklistItem = 248,
        ctnumPYPieceRateUnit = 249,
        ctnumEAMarkingColumn = 250,
        ctnumEATrack = 251,
        ctnumPY7W2BoxCodes = 252,
        ctnumPY7EmpType = 253,
        ctnumPY7EmployementStatus = 254,
        ctnumPY7EmployeeCompType = 255,
        ctnumPY7PayStubID = 256,
        ctnumPY7PayCategory = 257,
        ctnumPY7EmpContactType = 258,
        ctnumPY7EmpI9ListA = 259,
        ctnumPY7EmpI9ListB = 260,
        ctnumPY7EmpI9ListC = 261,
        ctnumPY7ContactType = 262,
        ctnumPY7Location = 263,
        ctnumPYCompensationType = 264,
        ctnumPY7EFTCycle = 265,
        ctnumPY7AttendanceType = 266,
        ctnumSBBillingStatus = 267,
        ctnumSBActionType = 268,
        ctnumSBActionStatus = 269,
        ctnumGLRateType = 270,
        ctnumEAMajorsMinor = 271,
        ctnumEADegreeAuditDegree = 272,
        ctnumEAConcentrationOption = 273,
        ctnumEADegreeRequirementType = 274,
        ctnumGLGrantType = 275,
        ctnumGLGrantStatus = 276,
        ctnumEAClassification = 277,
        ctnumGLGrantExpenseType = 278,
        ctnumEAWhoToContact = 279,
        ctnumEABathType = 280,
        ctnumEAMealPlan = 281,
        ctnumSBRestriction = 282,
        ctnumEAApplicationType = 283,
        ctnumGLProjectDivision = 284,
        ctnumGLProjectDepartment = 285,
        ctnumGLProjectLocation = 286,
        ctnumSBDeferredPaymentPlan = 287,
        ctnumEAActivityRating = 288,
        ctnumEAActivityPosition = 289,
        ctnumAPCancellationReason = 290,
        ctnumAPRejectionReason = 291,
        ctnumEADegreeRequirementGroups = 292,
        /// <summary>
        /// 293 is the highest code-table number declared here.
        /// </summary>
        ctnumEAStudentCourseEnrollmentType = 293,
    }

    /// <summary>
    /// Five child collections numbered 1 to 5. The debit and credit distributions come first, then
    /// their interfund forms, then the attributes.
    /// </summary>
    [Guid("9C2FC4A9-A4D4-4B5E-9BFD-F57F5B3A414B")]
    public enum ECommonDistChildren : int
    {
        CommonDist_child_DebitTranDist = 1,
        CommonDist_child_CreditTranDist = 2,
        CommonDist_child_InterfundDebitTranDist = 3,
        CommonDist_child_InterfundCreditTranDist = 4,
        CommonDist_child_Attributes = 5,
    }

    /// <summary>
    /// Twenty-two company field numbers with no gaps, from 1 to 22.
    /// </summary>
    [Guid("4EF86061-E581-11D3-9068-00C04F44F100")]
    public enum ECompanyFields : int
    {
        COMPANY_fld_COMPANYID = 1,
        COMPANY_fld_COMPANYNAME = 2,
        COMPANY_fld_COUNTRYCODESID = 3,
        COMPANY_fld_ADDRESSBLOCK = 4,
        COMPANY_fld_CITY = 5,
        COMPANY_fld_COUNTY = 6,
        COMPANY_fld_NZCITY = 7,
        COMPANY_fld_PHONE = 8,
        COMPANY_fld_POSTCODE = 9,
        COMPANY_fld_STATE = 10,
        COMPANY_fld_SUBURB = 11,
        COMPANY_fld_SYSTEMSINUSE = 12,
        COMPANY_fld_SYSTEMDEFINED = 13,
        COMPANY_fld_GL7GENERALINFOID = 14,
        COMPANY_fld_AP7GENERALINFOID = 15,
        COMPANY_fld_FAGENERALINFOID = 16,
        COMPANY_fld_AR7GENERALINFOID = 17,
        COMPANY_fld_CR7GENERALINFOID = 18,
        COMPANY_fld_EA7GENERALINFOID = 19,
        COMPANY_fld_PY7GENERALINFOID = 20,
        COMPANY_fld_SB7GENERALINFOID = 21,
        COMPANY_fld_EFTFILENUMBER = 22,
    }

    /// <summary>
    /// Eight grid column numbers starting at 1. A grid that indexes columns from 0 has to subtract
    /// 1, so MapPrimaryID at 1 becomes column 0.
    /// </summary>
    [Guid("1B3EF51C-FF01-43F7-8B4D-803D4105ACB4")]
    public enum EConsMapGridColumns : int
    {
        ConsMapGridColumn_MapPrimaryID = 1,
        ConsMapGridColumn_BasePrimaryID = 2,
        ConsMapGridColumn_ShortDesc = 3,
        ConsMapGridColumn_LongDesc = 4,
        ConsMapGridColumn_Optional1 = 5,
        ConsMapGridColumn_Optional2 = 6,
        ConsMapGridColumn_Include = 7,
        ConsMapGridColumn_Selected = 8,
    }
}
