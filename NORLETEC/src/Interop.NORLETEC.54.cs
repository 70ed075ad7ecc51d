/*
 * Declares COM-visible integer enumerations that name the numeric codes for query fields, grid
 * legend sections, grid columns, transaction types, statement rules, filter selections and
 * preference keys. Each enum carries a fixed Guid, which gives it a stable identity in a type
 * library, so renaming a Guid or renumbering a member changes what already-compiled COM clients
 * see. Most enums start at 1, so a zero-initialized variable of those types holds no named member.
 * A few are bit masks built from powers of two, and a few types or members are hidden from
 * type-library browsers.
 */
namespace NORLETEC {
    using System.Runtime.InteropServices;

    [Guid("00222A91-142D-11D5-A7CC-00C04F0228C4")]
    public enum eQUERIESFields : int {
        /// <summary>
        /// Members run consecutively from 1 to 41 with no gaps, so the last value also equals the
        /// member count. The _TEXT entries are grouped together at 32 to 39 rather than placed
        /// beside the entries that share their stems.
        /// </summary>
        QUERIES_fld_QUERIES7ID = 1,
        QUERIES_fld_SYSTEMMASk = 2,
        QUERIES_fld_NAME = 3,
        QUERIES_fld_DESCRIPTION = 4,
        QUERIES_fld_QFORMAT = 5,
        QUERIES_fld_DATEADDED = 6,
        QUERIES_fld_DATELASTRUN = 7,
        QUERIES_fld_NUMRECORDS = 8,
        QUERIES_fld_CREATEDBYQUERY = 9,
        QUERIES_fld_ADDEDBYID = 10,
        QUERIES_fld_TYPE = 11,
        QUERIES_fld_DATECHANGED = 12,
        QUERIES_fld_LASTCHANGEDBYID = 13,
        QUERIES_fld_MOSTUSEDAS = 14,
        QUERIES_fld_SUPPRESSDUPS = 15,
        QUERIES_fld_OTHERSEXECUTE = 16,
        QUERIES_fld_OTHERSMODIFY = 17,
        QUERIES_fld_SELECTFROMQID = 18,
        QUERIES_fld_OUTPUTLIMITS = 19,
        QUERIES_fld_OUTPUTLIMITSNUM = 20,
        QUERIES_fld_OUTPUTLIMITSTYPE = 21,
        QUERIES_fld_ELAPSEDMS = 22,
        QUERIES_fld_CREATEDFROM = 23,
        QUERIES_fld_UCASENAME = 24,
        QUERIES_fld_SYSGENERALINFO7ID = 25,
        QUERIES_fld_HIDDEN = 26,
        QUERIES_fld_MERGEID1 = 27,
        QUERIES_fld_MERGEID2 = 28,
        QUERIES_fld_MERGEOP = 29,
        QUERIES_fld_SEARCH = 30,
        QUERIES_fld_SEARCHTYPE = 31,
        QUERIES_fld_ELAPSEDMS_TEXT = 32,
        QUERIES_fld_MOSTUSEDAS_TEXT = 33,
        QUERIES_fld_OUTPUTLIMITSTYPE_TEXT = 34,
        QUERIES_fld_LASTCHANGEDBY_TEXT = 35,
        QUERIES_fld_NUMRECORDS_TEXT = 36,
        QUERIES_fld_QFORMAT_TEXT = 37,
        QUERIES_fld_ADDEDBY_TEXT = 38,
        QUERIES_fld_TYPE_TEXT = 39,
        QUERIES_fld_VBAMACRO = 40,
        QUERIES_fld_QUERYCATEGORIESID = 41,
    }
    
    [Guid("4EAE7E1D-EAD7-4787-B04F-DEF777EE55FD")]
    public enum eQueueLegendItems : int {
        /// <summary>
        /// The only member is 1, so any other value, including the default 0, falls outside this
        /// enum.
        /// </summary>
        QueueLegendItemsGeneral = 1,
    }
    
    [Guid("AEAFD740-7BE8-4195-AC4D-6A1284226A02")]
    public enum eRIALegendItems : int {
        /// <summary>
        /// The legend sections are numbered 1 to 4 in declaration order. The same four-way split
        /// recurs in other legend enums here under different names, but those are separate types.
        /// </summary>
        RIALegendItemsType = 1,
        RIALegendItemsStatus = 2,
        RIALegendItemsActiveInactive = 3,
        RIALegendItemsMiscEntries = 4,
    }
    
    [Guid("C8BA22D0-9C59-4E5F-8825-0D2041E9D68D")]
    public enum eRLILegendItems : int {
        RLILegendItemsAction = 1,
        RLILegendItemsMiscEntries = 2,
    }
    
    [Guid("7A6E5472-C71E-4893-9DA1-5AA39B4ABD45")]
    public enum eRelationGridFunctions : int {
        /// <summary>
        /// Both AddRelation (1) and AddNewRelation (6) exist as distinct codes, so a switch over
        /// these functions has to handle both.
        /// </summary>
        RelationGridFunction_AddRelation = 1,
        RelationGridFunction_OpenRelation = 2,
        RelationGridFunction_RemoveRelation = 3,
        RelationGridFunction_MoveUp = 4,
        RelationGridFunction_MoveDown = 5,
        RelationGridFunction_AddNewRelation = 6,
    }
    
    /// <summary>
    /// The type is flagged hidden in the type library, and every member below carries
    /// TypeLibVar(0x40), the hidden-variable flag, so browsers don't list them. The numeric values
    /// still work when passed by number.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("60A77530-BDED-4151-92BB-69502ADA13EA")]
    public enum eReleaseVersion : int {
        
        /// <summary>
        /// Values rise by one in declaration order, from 1 here to 18 at the last member, so a
        /// numeric comparison between two members follows their declared order.
        /// </summary>
        [TypeLibVar(0x40)]
        ReleaseVersion_FECurrent = 1,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE74 = 2,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE75Dev = 3,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE751 = 4,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE76 = 5,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE77 = 6,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE77_R2 = 7,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE77_R3 = 8,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE775_R1 = 9,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE775_R2 = 10,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE777_R1 = 11,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE777_R2 = 12,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE778_R1 = 13,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE778_R2 = 14,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE778_R3 = 15,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE778_R4 = 16,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE78_R1 = 17,
        
        [TypeLibVar(0x40)]
        ReleaseVersion_FE782_R1 = 18,
    }
    
    [Guid("D0A5437A-1DCF-492C-B71B-B98F5D3BD42B")]
    public enum eSBAALegendItems : int {
        SBAALegendItemsPrimary = 1,
        SBAALegendItemsSeasonal = 2,
    }
    
    [Guid("8AB186E0-8764-4A70-B410-21DAD1BC9E25")]
    public enum eSBCRALegendItems : int {
        /// <summary>
        /// Unlike the sibling legend enums, this one holds a third section at 3 after the status
        /// and miscellaneous entries.
        /// </summary>
        SBCRALegendItemsStatus = 1,
        SBCRALegendItemsMiscellaneous_entries = 2,
        SBCRALegendItemsPrint_status = 3,
    }
    
    [Guid("E07934C1-8F47-4298-BCEA-D1C5920D36C8")]
    public enum eSBRecentActivityFields : int {
        /// <summary>
        /// These are positions 1 to 4 for a four-field record; the default value 0 matches none of
        /// them.
        /// </summary>
        SBRECENTACTIVITY_FLD_NAME = 1,
        SBRECENTACTIVITY_FLD_DATE = 2,
        SBRECENTACTIVITY_FLD_AMOUNT = 3,
        SBRECENTACTIVITY_FLD_REFERENCE = 4,
    }
    
    [Guid("988F9710-630D-4405-99D7-5FC5A2449D4C")]
    public enum eSBRefALegendItems : int {
        SBRefALegendItemsStatus = 1,
    }
    
    [Guid("028EFDE8-DA7F-4800-8713-83488333128E")]
    public enum eSBSummaryColumns : int {
        /// <summary>
        /// The summary grid has three columns numbered 1 to 3; the schedule variant below uses four
        /// columns with different meanings, so column numbers can't be shared between the two
        /// types.
        /// </summary>
        SBSUMMARY_COL_ITEM = 1,
        SBSUMMARY_COL_COUNT = 2,
        SBSUMMARY_COL_AMOUNT = 3,
    }
    
    [Guid("54B31B80-82AA-4766-AD11-F23EC0AE53E2")]
    public enum eSBSummaryScheduleColumns : int {
        SBSUMMARY_SCHEDULE_COL_ITEM = 1,
        SBSUMMARY_SCHEDULE_COL_TOTAL = 2,
        SBSUMMARY_SCHEDULE_COL_GENERATED = 3,
        SBSUMMARY_SCHEDULE_COL_SCHEDULED = 4,
    }
    
    [Guid("063EA517-BE47-4A76-8272-40FDD044A63C")]
    public enum eSBTransactionChildren : int {
        /// <summary>
        /// Two child collections numbered 1 and 2; the default 0 names neither.
        /// </summary>
        SBTRANSACTIONS_child_OWNERASSIGNEDDISTRIBUTION = 1,
        SBTRANSACTIONS_child_GLDistribution = 2,
    }
    
    [Guid("E3C290B9-310E-47CE-AEFA-00D596E32D60")]
    public enum eStatementDeletionRules : int {
        /// <summary>
        /// Deletion rules are separate from the warning rules and the statement rules below, and
        /// each type restarts its numbering at 1.
        /// </summary>
        Statement_deleterul_DeleteOwnStatement = 1,
        Statement_deleterul_UnpaidCharges = 2,
    }
    
    [Guid("56E31218-D101-4F9E-8919-B4112684F90B")]
    public enum eStatementSendTypes : int {
        StatementOwners_IsSent = 1,
        StatementOwners_IsReceieved = 2,
        /// <summary>
        /// The value 3 equals IsSent (1) OR IsReceieved (2) numerically, so a bitwise test of
        /// either low bit is also true for this member.
        /// </summary>
        StatementOwners_IsSentAndReceived = 3,
    }
    
    [Guid("36161011-E827-4FEA-9C7B-CE5A7FB454AE")]
    public enum eStatementWarningRules : int {
        /// <summary>
        /// Warning codes run 1 to 4.
        /// </summary>
        Statement_Warning_OrphanedCharges = 1,
        Statement_Warning_DeleteCopies = 2,
        Statement_Warning_DeleteAutoPay = 3,
        Statement_Warning_RecipientIsAlsoCopyRecipient = 4,
    }
    
    [Guid("BA6C5D5B-95E1-4367-BD29-87830A851BCF")]
    public enum eStatements_rules : int {
        /// <summary>
        /// Rules are numbered 1 to 3; RecipientRequired is 3, which overlaps numerically with
        /// unrelated members of other rule enums.
        /// </summary>
        Statements_rul_UniqueRecipients = 1,
        Statements_rul_UniqueContractIDs = 2,
        Statements_rul_RecipientRequired = 3,
    }
    
    [Guid("2FDBA81E-9B9F-430B-B741-073079B91692")]
    public enum eSummaryStatisticColumns : int {
        /// <summary>
        /// Column numbers 1 to 3 match the pattern of eSBSummaryColumns, but VALUE replaces AMOUNT
        /// at 3, and the two are distinct types.
        /// </summary>
        SUMMARYSTATS_COL_ITEM = 1,
        SUMMARYSTATS_COL_COUNT = 2,
        SUMMARYSTATS_COL_VALUE = 3,
    }
    
    [Guid("D011C783-6FDF-4ABB-AC21-6020F48178ED")]
    public enum eTransactionActivityPrefLegendItems : int {
        TransactionActivityLegendType = 1,
        TransactionActivityLegendMisc = 2,
        TransactionActivityLegendPost = 3,
        TransactionActivityLegendStatus = 4,
    }
    
    [Guid("B69FDF73-1236-4B66-8BA6-73A28AB62266")]
    public enum eTransactionActivityPrefStatus : int {
        /// <summary>
        /// Deleted is the only status, at 1.
        /// </summary>
        TransactionActivityStatusDeleted = 1,
    }
    
    [Guid("89141149-BBC5-44DA-A39A-FD2CEA9DD856")]
    public enum eTransactionActivityPrefType : int {
        TransactionActivityTypeAssetAcq = 1,
        TransactionActivityTypeAssetImp = 2,
        TransactionActivityTypeAccumulateDep = 3,
        TransactionActivityTypeYTDDep = 4,
        TransactionActivityTypePeriodDep = 5,
        TransactionActivityTypeAnnualDep = 6,
        TransactionActivityTypeAssetDisp = 7,
        /// <summary>
        /// Max shares the value 7 with AssetDisp, so a loop from 1 to Max visits all seven types.
        /// Because two names map to 7, Enum.GetName or ToString on 7 may return either name.
        /// </summary>
        TransactionActivityTypeMax = 7,
    }
    
    [Guid("8C26D4C6-DDF8-4FEB-95AD-A19D9DCC3C50")]
    public enum eTransactionTypes : int {
        /// <summary>
        /// Codes run 1 to 9 without gaps. They differ from e_ARTransactionTypes (for example,
        /// CREDIT is 3 here but 8 there, PAYMENT is 4 here but 11 there), so casting between the
        /// two enums by value would change meaning.
        /// </summary>
        TRANSACTIONTYPES_CHARGE = 1,
        TRANSACTIONTYPES_REFUND = 2,
        TRANSACTIONTYPES_CREDIT = 3,
        TRANSACTIONTYPES_PAYMENT = 4,
        TRANSACTIONTYPES_ADVANCEDEPOSIT = 5,
        TRANSACTIONTYPES_LINEITEM = 6,
        TRANSACTIONTYPES_COMMENTLINEITEM = 7,
        TRANSACTIONTYPES_RETURNLINEITEM = 8,
        TRANSACTIONTYPES_RETURNCOMMENTLINEITEM = 9,
    }
    
    [Guid("9916F2B1-1362-4994-BE75-19263AD6A6C2")]
    public enum eUSER_Children : int {
        /// <summary>
        /// This holds one child collection at 1.
        /// </summary>
        USER_child_RequisitionSecurity = 1,
    }
    
    [Guid("EC35EDB3-3993-4EBC-88F9-0ECE9E0CE494")]
    public enum eVAddLegendItems : int {
        /// <summary>
        /// Legend sections 1 to 4; the 1099 default sits at 4 after invoice and purchase order
        /// defaults.
        /// </summary>
        VAddLegendItemsPrimary = 1,
        VAddLegendItemsInvoice_Default = 2,
        VAddLegendItemsPurchase_Order_Default = 3,
        VAddLegendItems1099_Default = 4,
    }
    
    [Guid("333C18F0-7D35-47F1-A68E-4CE849BB7C23")]
    public enum eVBankRegLegendGeneralItems : int {
        /// <summary>
        /// These general legend entries are the sub-items of VBankRegLegendItemsGeneral in the enum
        /// below. Both types restart at 1, so a value is only meaningful together with its own
        /// type.
        /// </summary>
        VBankRegLegendItemsGeneral_AltRowColor = 1,
        VBankRegLegendItemsGeneral_NegBalColor = 2,
        VBankRegLegendItemsGeneral_BalanceBackColor = 3,
    }
    
    [Guid("631BB45F-A2B1-4E75-A531-6E7D8EC7205A")]
    public enum eVBankRegLegendItems : int {
        VBankRegLegendItemsGeneral = 1,
        VBankRegLegendItemsType = 2,
        VBankRegLegendItemsStatus = 3,
        VBankRegLegendItemsPostStatus = 4,
    }
    
    [Guid("4A1298A3-1B05-4D9C-BA05-5C052D62A57C")]
    public enum eVBanksLegendItems : int {
        /// <summary>
        /// Two sections, 1 and 2.
        /// </summary>
        VBanksLegendItemsType = 1,
        VBanksLegendItemsEFT_Status = 2,
    }
    
    [Guid("2E77D39D-9C1A-4DD8-9E52-8FF05D145994")]
    public enum eWithdrawalActions : int {
        /// <summary>
        /// Three actions numbered 1 to 3; the default 0 names no action.
        /// </summary>
        WithdrawalAction_Withdraw = 1,
        Withdrawalaction_Drop = 2,
        Withdrawalaction_Cancel = 3,
    }
    
    [Guid("31B92D77-3ABA-4146-9D43-E200A84F3622")]
    public enum e_ARTransactionTypes : int {
        /// <summary>
        /// The values skip 7: 1 to 6 are followed by Credit at 8. Enum.IsDefined on 7 returns
        /// false, so a loop over 1 to 11 must expect an unnamed value there.
        /// </summary>
        ARTransactionTypes_Charge = 1,
        ARTransactionTypes_Refund = 2,
        ARTransactionTypes_LineItem = 3,
        ARTransactionTypes_RecLineItem = 4,
        ARTransactionTypes_CommentLineItem = 5,
        ARTransactionTypes_RecCommentLineItem = 6,
        ARTransactionTypes_Credit = 8,
        ARTransactionTypes_ReturnLineItem = 9,
        ARTransactionTypes_ReturnCommentLineItem = 10,
        /// <summary>
        /// Payment is 11, the highest value, though only ten members exist.
        /// </summary>
        ARTransactionTypes_Payment = 11,
    }
    
    [Guid("C1874BC5-11E3-4183-BB61-D57A4416AACC")]
    public enum eaptrLegendItems : int {
        /// <summary>
        /// This has a single legend section at 1.
        /// </summary>
        aptrLegendItemsGeneral = 1,
    }
    
    [Guid("4CF470E2-B493-4CBB-9691-7F2E2F070F9F")]
    public enum earpayLegendItems : int {
        /// <summary>
        /// The same two-section layout, status at 1 and components at 2, repeats in
        /// ecrpayLegendItems and esbpayLegendItems as separate types.
        /// </summary>
        arpayLegendItemsStatus = 1,
        arpayLegendItemsComponents = 2,
    }
    
    [Guid("19CF98BF-C2BA-4227-AE4A-37FBA1C09153")]
    public enum ebbrep_ARFilterTypes_AddNone : int {
        /// <summary>
        /// Each member is a distinct power of two, so selections combine with bitwise OR and are
        /// tested with AND. For example, ARCharges | ARReturns is 1 | 4 = 5, and 5 &amp; 4 is
        /// non-zero while 5 &amp; 2 is zero. All seven together give 127.
        /// </summary>
        gartadex_AddNone_ARCharges = 1,
        gartadex_AddNone_ARInvoices = 2,
        gartadex_AddNone_ARReturns = 4,
        gartadex_AddNone_ARDeposits = 8,
        gartadex_AddNone_ARCredits = 16,
        gartadex_AddNone_ARRefunds = 32,
        gartadex_AddNone_ARPayments = 64,
    }
    
    [Guid("53A977BF-AD68-4ADA-B360-93BB37D24BD7")]
    public enum ebbrep_EAFilterTypes_AddNone : int {
        /// <summary>
        /// These are powers of two from 1 to 64, like the AR mask; all seven set give 127. The same
        /// numeric bit stands for different categories in each mask type, so masks from different
        /// types must not be mixed.
        /// </summary>
        gartadex_AddNone_EAFaculty = 1,
        gartadex_AddNone_EAStudents = 2,
        gartadex_AddNone_EAApplicants = 4,
        gartadex_AddNone_EAOrganizations = 8,
        gartadex_AddNone_EAIndividuals = 16,
        gartadex_AddNone_EACourseTypes = 32,
        gartadex_AddNone_EACourseDepartments = 64,
    }
    
    [Guid("08987E84-F7D9-4B45-B019-EAC181D62A23")]
    public enum ebbrep_FilterTypes_AddNone : int {
        /// <summary>
        /// Six bits from 1 to 32, so the full set is 63.
        /// </summary>
        gartadex_AddNone_Invoices = 1,
        gartadex_AddNone_CreditMemos = 2,
        gartadex_AddNone_PurchaseOrders = 4,
        gartadex_AddNone_Receipts = 8,
        gartadex_AddNone_Vendors = 16,
        gartadex_AddNone_APCheck = 32,
    }
    
    [Guid("318774F5-C822-4372-BE2D-BDCAB1B733A9")]
    public enum ebbrep_SBFilterTypes_AddNone : int {
        /// <summary>
        /// Twelve bits from 1 to 2048 fit in the low 12 bits of the int; every selection together
        /// is 4095, and, for instance, Charges | Refunds is 8 | 64 = 72.
        /// </summary>
        gartadex_AddNone_SBStudents = 1,
        gartadex_AddNone_SBOrganizations = 2,
        gartadex_AddNone_SBIndividuals = 4,
        gartadex_AddNone_SBCharges = 8,
        gartadex_AddNone_SBCredits = 16,
        gartadex_AddNone_SBDeposits = 32,
        gartadex_AddNone_SBRefunds = 64,
        gartadex_AddNone_SBFinancialAids = 128,
        gartadex_AddNone_SBAdvanceDeposits = 256,
        gartadex_AddNone_SBBillingSchedules = 512,
        gartadex_AddNone_SBInvoices = 1024,
        gartadex_AddNone_SBReturns = 2048,
    }
    
    [Guid("8FADC2F3-600C-4913-AFF7-D20448FF65F0")]
    public enum ecmaLegendItems : int {
        /// <summary>
        /// Status at 1 and miscellaneous entries at 2, mirroring eRIALegendItems' first and last
        /// sections but with different numbers.
        /// </summary>
        cmaLegendItemsStatus = 1,
        cmaLegendItemsMiscEntries = 2,
    }
    
    [Guid("EF9A3D13-3455-4A24-B3F9-6D43A18E884F")]
    public enum ecrpayLegendItems : int {
        crpayLegendItemsStatus = 1,
        crpayLegendItemsComponents = 2,
    }
    
    [Guid("4D2F1087-52BA-47B5-B144-443CA9237A15")]
    public enum esbpayLegendItems : int {
        sbpayLegendItemsStatus = 1,
        sbpayLegendItemsComponents = 2,
    }
    
    [Guid("54B4C44F-FFF9-4572-A5C4-5B3F99E3A2B6")]
    public enum exportPrefs : int {
        
        /// <summary>
        /// Only this first member is hidden in the type library. The remaining keys are visible.
        /// </summary>
        [TypeLibVar(0x40)]
        epfDefaultExportType = 1,
        /// <summary>
        /// From here to CURRENCY_NEGFORMAT, the keys follow the same sequence as formatProps but
        /// sit one higher: DATE_USEDEFAULT is 2 here and 1 there, and CURRENCY_NEGFORMAT is 18 here
        /// and 17 there. As a result, a value cast from one type to the other by number lands on
        /// the wrong entry.
        /// </summary>
        epfDATE_USEDEFAULT = 2,
        epfDATE_SEP1 = 3,
        epfDATE_SEP2 = 4,
        epfDATE_ORDER = 5,
        epfDATE_FORMATMONTH = 6,
        epfDATE_FORMATDAY = 7,
        epfDATE_FORMATYEAR = 8,
        epfNUMBER_USEDEFAULT = 9,
        epfNUMBER_SHOW1000SEP = 10,
        epfNUMBER_SHOWDECIMAL = 11,
        epfNUMBER_SHOWPERCENT = 12,
        epfNUMBER_NEGFORMAT = 13,
        epfCURRENCY_USEDEFAULT = 14,
        epfCURRENCY_SHOWCHAR = 15,
        epfCURRENCY_SHOW1000SEP = 16,
        epfCURRENCY_SHOWDECIMAL = 17,
        epfCURRENCY_NEGFORMAT = 18,
        /// <summary>
        /// Keys 19 to 22 have no counterpart in formatProps.
        /// </summary>
        epfSaveParamsOnClose = 19,
        epfDefaultExportFormat = 20,
        epfYesNoFormat = 21,
        epfShortLongDescriptions = 22,
    }
    
    [Guid("E5A4B166-D001-11D3-90B5-00C04F37AA48")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum ext_ConnectMode : int {
        /// <summary>
        /// This enum starts at 0 rather than 1, so a zero-initialized value already equals
        /// AfterStartup.
        /// </summary>
        ext_cm_AfterStartup = 0,
        ext_cm_Startup = 1,
        ext_cm_External = 2,
        ext_cm_CommandLine = 3,
    }
    
    [Guid("E5A4B167-D001-11D3-90B5-00C04F37AA48")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum ext_DisconnectMode : int {
        /// <summary>
        /// This also starts at 0, making HostShutdown the default value of the type.
        /// </summary>
        ext_dm_HostShutdown = 0,
        ext_dm_UserClosed = 1,
    }
    
    [Guid("EFC02592-CF06-11D5-909C-00C04F597E91")]
    public enum favIDBasedFavorites : int {
        /// <summary>
        /// Favorite kinds are numbered 1 to 7 consecutively.
        /// </summary>
        favID_DataObject = 1,
        favID_Report = 2,
        favID_Batch = 3,
        favID_Mail = 4,
        favID_Query = 5,
        favID_Export = 6,
        favID_Import = 7,
    }
    
    [Guid("6B8A0538-FFC2-457C-83AA-19EF0E5FEF0D")]
    public enum formatProps : int {
        /// <summary>
        /// These format keys run 1 to 17; see exportPrefs for the same list shifted up by one.
        /// </summary>
        fpDATE_USEDEFAULT = 1,
        fpDATE_SEP1 = 2,
        fpDATE_SEP2 = 3,
        fpDATE_ORDER = 4,
        fpDATE_FORMATMONTH = 5,
        fpDATE_FORMATDAY = 6,
        fpDATE_FORMATYEAR = 7,
        fpNUMBER_USEDEFAULT = 8,
        fpNUMBER_SHOW1000SEP = 9,
        fpNUMBER_SHOWDECIMAL = 10,
        fpNUMBER_SHOWPERCENT = 11,
        fpNUMBER_NEGFORMAT = 12,
        fpCURRENCY_USEDEFAULT = 13,
        fpCURRENCY_SHOWCHAR = 14,
        fpCURRENCY_SHOW1000SEP = 15,
        fpCURRENCY_SHOWDECIMAL = 16,
        fpCURRENCY_NEGFORMAT = 17,
    }
    
    [Guid("E8B62F11-CB00-11D4-9289-00C04F648983")]
    public enum glFilterAccountActivityTypes : int {
        /// <summary>
        /// The first eight members (Query through EndDate, 1 to 8) have the same names and numbers
        /// in the grant and project filter enums. After that, the lists diverge: Class is 9 here,
        /// 14 in the grant list and 12 in the project list. So a filter value is only meaningful
        /// with its own enum type.
        /// </summary>
        glFiltvalue_AccountActivity_Query = 1,
        glFiltvalue_AccountActivity_DateSelection = 2,
        glFiltvalue_AccountActivity_FiscalYear1 = 3,
        glFiltvalue_AccountActivity_FiscalYear2 = 4,
        glFiltvalue_AccountActivity_Period1 = 5,
        glFiltvalue_AccountActivity_Period2 = 6,
        glFiltvalue_AccountActivity_BeginDate = 7,
        glFiltvalue_AccountActivity_EndDate = 8,
        glFiltvalue_AccountActivity_Class = 9,
        glFiltvalue_AccountActivity_Project = 10,
        glFiltvalue_AccountActivity_Journal = 11,
        glFiltvalue_AccountActivity_TranAttribute = 12,
        glFiltvalue_AccountActivity_TranAttributeValue = 13,
        glFiltvalue_AccountActivity_TranCode = 14,
        glFiltvalue_AccountActivity_TranCodeValue = 15,
        glFiltvalue_AccountActivity_Company = 16,
    }
    
    [Guid("46B9A948-4AAE-435A-B902-09ABFBE89B33")]
    public enum glFilterGrantActivityTypes : int {
        glFiltvalue_GrantActivity_Query = 1,
        glFiltvalue_GrantActivity_DateSelection = 2,
        glFiltvalue_GrantActivity_FiscalYear1 = 3,
        glFiltvalue_GrantActivity_FiscalYear2 = 4,
        glFiltvalue_GrantActivity_Period1 = 5,
        glFiltvalue_GrantActivity_Period2 = 6,
        glFiltvalue_GrantActivity_BeginDate = 7,
        glFiltvalue_GrantActivity_EndDate = 8,
        /// <summary>
        /// After the shared first eight members, this list puts Funds at 9 and Account at 10. The
        /// project list has IncomeDate at 9 and Funds at 20.
        /// </summary>
        glFiltvalue_GrantActivity_Funds = 9,
        glFiltvalue_GrantActivity_Account = 10,
        glFiltvalue_GrantActivity_AccountAttribute = 11,
        glFiltvalue_GrantActivity_AccountAttributeValue = 12,
        glFiltvalue_GrantActivity_Journal = 13,
        glFiltvalue_GrantActivity_Class = 14,
        glFiltvalue_GrantActivity_TranCode = 15,
        glFiltvalue_GrantActivity_TranCodeValue = 16,
    }
    
    [Guid("6CBAA501-CB01-11D4-9289-00C04F648983")]
    public enum glFilterProjectActivityTypes : int {
        glFiltvalue_ProjectActivity_Query = 1,
        glFiltvalue_ProjectActivity_DateSelection = 2,
        glFiltvalue_ProjectActivity_FiscalYear1 = 3,
        glFiltvalue_ProjectActivity_FiscalYear2 = 4,
        glFiltvalue_ProjectActivity_Period1 = 5,
        glFiltvalue_ProjectActivity_Period2 = 6,
        glFiltvalue_ProjectActivity_BeginDate = 7,
        glFiltvalue_ProjectActivity_EndDate = 8,
        /// <summary>
        /// This list is the longest of the three, at 20 members, and ends with Company at 19 and
        /// Funds at 20.
        /// </summary>
        glFiltvalue_ProjectActivity_IncomeDate = 9,
        glFiltvalue_ProjectActivity_Account = 10,
        glFiltvalue_ProjectActivity_Journal = 11,
        glFiltvalue_ProjectActivity_Class = 12,
        glFiltvalue_ProjectActivity_AccountAttribute = 13,
        glFiltvalue_ProjectActivity_AccountAttributeValue = 14,
        glFiltvalue_ProjectActivity_TranAttribute = 15,
        glFiltvalue_ProjectActivity_TranAttributeValue = 16,
        glFiltvalue_ProjectActivity_TranCode = 17,
        glFiltvalue_ProjectActivity_TranCodeValue = 18,
        glFiltvalue_ProjectActivity_Company = 19,
        glFiltvalue_ProjectActivity_Funds = 20,
    }
    
    [Guid("C6D34F57-E41F-43A0-AD47-2CDF1F595687")]
    public enum jeLegendItems : int {
        /// <summary>
        /// The single general legend section is 1; its entries are numbered in
        /// jelitemGeneralSettings.
        /// </summary>
        jelitemGeneral = 1,
    }
    
    [Guid("B0F7CE6F-4B0D-4D3F-83BA-A85D1DE3B4BD")]
    public enum jePBocessesPrefs : int {
        /// <summary>
        /// Preference keys are numbered 1 to 6.
        /// </summary>
        jePBocValidate = 1,
        jePBocAskAreYouSure = 2,
        jePBocDisplayConfirmation = 3,
        jePBocAutoCreateIFEntries = 4,
        jePBocDefImportFilePath = 5,
        jePBocCreateBankAdjustments = 6,
    }
    
    [Guid("203FB1C6-6B32-43B1-A3EB-B5BC19E90E9A")]
    public enum jelitemGeneralSettings : int {
        /// <summary>
        /// These are the entries within jelitemGeneral, restarting at 1, so they can't be told
        /// apart from legend-section numbers without their type.
        /// </summary>
        jeliGeneralDebits = 1,
        jeliGeneralCredits = 2,
        jeliGeneralAlternatingRow = 3,
    }
}
