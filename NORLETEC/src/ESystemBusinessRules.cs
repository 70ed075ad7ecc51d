/*
 * Defines the int-based numeric keys that name each system business rule setting. The part after
 * SBR_ groups them by area (GL, AP, FA, AR, CR, EA, PY and SB), mostly in their own number ranges:
 * GL below 170, AP 201–290, FA 300–319, AR 400–462 and CR 500–504, while EA, PY and SB share 600
 * and above. The GUID fixes the type's identity for COM, and three members carry TypeLibVar
 * FHidden so type library browsers don't list them. Many SB members share numbers with EA members,
 * and some SB runs get their numbers by counting up from the member before them, so line order
 * matters there. No member is 0, so default(ESystemBusinessRules) has no name.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// The types of system business rules
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E5A4B186-D001-11D3-90B5-00C04F37AA48")]
    public enum ESystemBusinessRules
    {
        #region GL BR
        /// <summary>
        /// Every member outside the SB block writes its value out, so moving lines around here
        /// doesn't change any number. Only SB members rely on implicit counting from the previous
        /// member.
        /// </summary>
        SBR_QueueBeforeDays = 1,
        SBR_QueueAfterDays = 2,
        SBR_AllowNonBankTransUseCashAccounts = 3,
        #endregion

        #region GL GEN
        /// <summary>
        /// 101 starts the GL run that climbs to 169. It has no member at 115, at 120 through 124,
        /// or at 131.
        /// </summary>
        SBR_BusinessRulesID = 101,
        #endregion

        #region GL ACCT
        /// <summary>
        /// This run and several later ones use a lower-case sbr_ prefix while most members use
        /// SBR_. C# names are case-sensitive, so references must match each spelling exactly.
        /// </summary>
        sbr_ExcludeAcctSearch = 102,
        sbr_ExcludeAcctQueries = 103,
        sbr_ExcludeAcctReports = 104,
        sbr_ExcludeAcctExports = 105,
        #endregion

        #region GL PROJ
        sbr_ExcludeProjSearch = 106,
        sbr_GenNewFundIDs = 107,
        sbr_ReferFund = 108,
        sbr_ReferFundBalance = 109,
        #endregion

        #region GL JE
        sbr_AutoCreateAccount = 110,
        #endregion

        #region GL ALLOC
        sbr_AccountDistSetup = 111,
        sbr_GenNewProjectIDs = 112,
        sbr_LenProjectID = 113,
        sbr_PrevProjDataEntry = 114,
        /// <summary>
        /// This member is 116, directly after 114. Casting 115 to this enum gives an unnamed value,
        /// and Enum.IsDefined reports false for it.
        /// </summary>
        sbr_RedistAmounts = 116,
        sbr_ReqBatchApproval = 117,
        sbr_AutoCreateInterfund = 118,
        sbr_AllowJournal = 119,
        /// <summary>
        /// This member is 125, after 119; 120 through 124 have no name.
        /// </summary>
        sbr_AllowZeroAmount = 125,
        sbr_UseTextRevTransaction = 126,
        sbr_RevTransactionText = 127,
        sbr_GenNewTemplateIDs = 128,
        sbr_LenTemplateIDs = 129,
        sbr_AllowAdvFilters = 130,
        /// <summary>
        /// 131 has no member, so SBR_GL_AllowAdvFilters (130) and this key (132) aren't adjacent in
        /// value.
        /// </summary>
        sbr_TranDistSetup = 132,
        sbr_AutoGenTemplateStartID = 133,
        sbr_AutoGenTemplateIDNoDataEntry = 134,
        sbr_PrevFundDataEntry = 135,
        sbr_AllowEditClassRestrictions = 136,
        sbr_AutoGenProjectStartID = 137,
        sbr_DuplicateProjectSearch = 138,
        sbr_AccountAutoCreateSecurity = 139,
        SBR_GL_ALLOC_ReferPercent1 = 140,
        SBR_GL_ALLOC_ReferPercent2 = 141,
        #endregion

        #region GL ACCTBDGT
        /// <summary>
        /// The GL area labels (PROJ, JE, ALLOC and others) reopen several times below because
        /// numbers keep rising across areas. A region only folds lines in the editor and has no
        /// effect on values.
        /// </summary>
        sbr_AcctBdgtIncreaseAction = 142,
        sbr_AcctBdgtDecreaseAction = 143,
        #endregion

        #region GL PROJ
        SBR_GL_PROJ_CheckForDuplicatesMethod = 144,
        #endregion

        #region GL JE
        SBR_GL_JE_AllowBankAdjustments = 145,
        #endregion

        #region GL ALLOC
        SBR_GL_Alloc_Scenario = 146,
        #endregion

        #region GL PROJBUDGET

        SBR_GL_Alloc_ProjectBudgetCheckingForPeriod = 147,
        SBR_GL_Alloc_ExpenditureWarning = 148,

        SBR_GL_Proj_AcctRestrictions = 149,

        SBR_GL_Alloc_ProjectBudgetCheckingForYear = 150,
        #endregion

        #region GL JE
        SBR_GL_PostedTransactionAttributesEdit = 151,
        #endregion

        #region GL PROJ
        sbr_ReferProject = 152,
        #endregion

        #region GL GRANT
        SBR_GL_GRANT_DuplicateSearch = 153,
        SBR_GL_GRANT_AutoGenerateIDs = 154,
        SBR_GL_GRANT_CheckForDuplicates = 155,
        SBR_GL_GRANT_IDLength = 156,
        SBR_GL_GRANT_PreventDataEntry = 157,
        SBR_GL_GRANT_IDToStartAutoGenWith = 158,
        SBR_GL_GRANT_TransactionCode = 159,
        #endregion

        #region PROJ BDGT

        SBR_GL_AllowTotalProjectBudgets = 160,
        SBR_GL_TotalBudgetProjectTypesPresent = 161,
        #endregion

        #region GL GRANT
        sbr_ReferGrant = 162,
        #endregion

        #region GRANT
        SBR_GL_GRANT_ReimbursementLimitCheck = 163,
        #endregion

        #region GRANT BDG

        SBR_GL_TotalBudgetGrantTypesPresent = 164,
        SBR_GL_AllowTotalGrantBudgets = 165,
        #endregion

        #region GL JE
        SBR_GL_DoNotAllowPostDates = 166,
        SBR_GL_DoNotAllowJournalCodes = 167,
        SBR_GL_DoNotAllowSummaryAccount = 168,
        /// <summary>
        /// The comma that ends this entry stands after the #endregion line. Region directives
        /// aren't part of the member list, so the comma still separates 169 from the AP keys.
        /// </summary>
        SBR_GL_AllowManualJEToDefaultSummaryAcounts = 169
        #endregion
        ,
        #region AP GEN

        /// <summary>
        /// AP keys begin at 201. The AP GEN budget-checking keys 201–207 are matched by FA GEN keys
        /// in the same order at 300–305.
        /// </summary>
        SBR_AP_GEN_LimitBudgetChecking = 201,
        SBR_AP_GEN_BudgetScenario = 202,
        SBR_AP_GEN_AutoReallocate = 203,
        SBR_AP_GEN_AcctBudgetChecking = 204,
        SBR_AP_GEN_AcctExpenditureWarning = 205,
        SBR_AP_GEN_ProjBudgetChecking = 206,
        SBR_AP_GEN_ProjExpenditureWarning = 207,

        #endregion

        #region AP VEN

        SBR_AP_VEN_AutoGenerateIDs = 208,
        SBR_AP_VEN_PreventDataEntry = 209,
        SBR_AP_VEN_VendorIDLength = 210,
        SBR_AP_VEN_CheckForDuplicates = 211,

        #endregion

        #region INV
        SBR_AP_INV_SavingWithUnappliedCMs = 212,
        SBR_AP_INV_RequireApproval = 213,
        SBR_AP_INV_WarnIfUnappliedCMExists = 214,
        SBR_AP_INV_ExcludeDoNotPost = 215,
        SBR_AP_INV_MarkedAsPaidByCMs = 216,
        SBR_AP_INV_ValidatePONums = 217,
        SBR_AP_INV_CheckForDuplicates = 218,
        #endregion INV

        #region AP RI
        SBR_AP_RI_AutoGenerate = 219,
        SBR_AP_RI_AutoGenerateByDisplaying = 220,
        SBR_AP_RI_DisplayDaysBeforeDate = 221,
        SBR_AP_RI_ExcludeDoNotPost = 222,
        #endregion RI

        #region AP CM
        /// <summary>
        /// 223 has no member: the AP RI run ends at 222 and AP CM starts at 224.
        /// </summary>
        SBR_AP_CM_ExcludeDoNotPost = 224,
        SBR_AP_CM_CheckForDuplicates = 225,
        #endregion

        #region AP PO

        SBR_AP_PO_AllowDuplicatePONums = 226,
        SBR_AP_PO_GiveDuplicateWarning = 227,
        SBR_AP_PO_LIsMustBePosted = 228,
        SBR_AP_PO_ClosePOWhenFullyReceipted = 229,
        SBR_AP_PO_ChangeStatusWhenCancelled = 230,
        #endregion

        #region AP LI
        SBR_AP_LI_RequireProductID = 231,
        SBR_AP_LI_ExcludeDoNotPost = 232,
        #endregion LI

        #region AP RECEIPT
        SBR_AP_RECEIPT_ExcludeDoNotPost = 233,
        #endregion RECEIPT

        #region AP PAY
        SBR_AP_PAY_RequireAnnotationOnVoidedChecks = 234,
        SBR_AP_PAY_WrapLongPayeeNames = 235,
        SBR_AP_PAY_AllowCheckPrintRestart = 236,
        SBR_AP_PAY_AllowReversalStatusChange = 237,
        #endregion PAY

        #region AP DIST
        /// <summary>
        /// FHidden marks this member as hidden in the exported COM type library, so browsers omit
        /// it. It keeps its value 239 and is still usable by name from .NET code.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        SBR_AP_DIST_AllowLessThanFullDistribution = 239,
        #endregion DIST

        #region AP VEN
        SBR_AP_VEN_IDtoStartAutoGenWith = 240,
        #endregion

        #region AP CM
        /// <summary>
        /// 241 and 242 have no member; this key is 243.
        /// </summary>
        SBR_AP_CM_DateToUseForApplicationDate = 243,
        #endregion

        #region AP PO
        SBR_AP_PO_AutoGenerateIDs = 244,
        SBR_AP_PO_IDtoStartAutoGenWith = 245,
        SBR_AP_PO_PreventDataEntry = 246,
        SBR_AP_PO_PurchaseOrderIDLength = 247,
        #endregion

        #region AP RECEIPT
        SBR_AP_RECEIPT_ExcludeWaitForInvoice = 248,
        #endregion

        #region AP PAY
        SBR_AP_PAY_ExcludeDoNotPost = 249,
        #endregion

        #region AP CASH
        SBR_AP_CASH_ExcludeDoNotPost = 250,
        #endregion
        /// <summary>
        /// These three duplicate-check method keys, 251 to 253, sit outside any region but carry
        /// the AP prefix and follow the AP CASH key at 250.
        /// </summary>
        SBR_AP_INV_CheckForDuplicatesMethod = 251,
        SBR_AP_VEN_CheckForDuplicatesMethod = 252,
        SBR_AP_CM_CheckForDuplicatesMethod = 253,

        #region Invoice Taxable Discounts
        //Taxable Dscounts
        SBR_AP_INV_TaxDiscounts = 254,

        #endregion //Taxable Discounts

        #region Enter By Amount
        //Enter By Amount
        SBR_AP_INV_AUS_EnterAmountMethod = 255,
        /// <summary>
        /// The enter-amount keys run 255 to 259, one per document kind: INV, RI, CM, LI and
        /// RECEIPT.
        /// </summary>
        SBR_AP_RI_AUS_EnterAmountMethod = 256,
        SBR_AP_CM_AUS_EnterAmountMethod = 257,
        SBR_AP_LI_AUS_EnterAmountMethod = 258,
        SBR_AP_RECEIPT_AUS_EnterAmountMethod = 259,
        #endregion //Enter By Amount

        #region AP Requisition Requirers

        /// <summary>
        /// The requisition region spans 260 to 290, but some members inside it carry the GEN prefix
        /// (271–274 and 285). Find a key by its prefix, not by its region.
        /// </summary>
        SBR_AP_REQ_RequireProductID = 260,
        SBR_AP_REQ_RequireDistribution = 261,
        SBR_AP_REQ_RequireVendor = 262,
        SBR_AP_REQ_AllowExceedingPurchasePrice = 263,
        SBR_AP_REQ_ExceedingPurchasePriceBy = 264,
        SBR_AP_REQ_IncludeUnapprovedLineItemsforBudgetChecking = 265,
        SBR_AP_REQ_UseColorBackgroundforBudgeting = 266,
        SBR_AP_REQ_BackgroundColorforBudgeting = 267,
        SBR_AP_REQ_RequireMultipleApprovals = 268,
        SBR_AP_REQ_ImageforWebPage = 269,
        SBR_AP_REQ_IncludeApprovedLineItemsforBudgetChecking = 270,

        //Budget Checking Proj Options
        SBR_AP_GEN_BudgetCheckingForProjectOptions = 271,
        /// <summary>
        /// This GEN key takes 272 in the middle of the requisition numbers. The grant budget
        /// options continue at 273 and 274 before REQ keys resume at 275.
        /// </summary>
        SBR_AP_GEN_GrantBudgetChecking = 272,
        SBR_AP_GEN_GrantExpenditureWarning = 273,

        //New AP Budget Checking Grant Options
        SBR_AP_GEN_BudgetCheckingForGrantOptions = 274,

        SBR_AP_REQ_useRequisitions = 275,

        SBR_AP_REQ_useReceipts = 276,

        //generic use Invoice requests
        SBR_AP_REQ_UseInvoiceRequests = 277,

        SBR_AP_REQ_DefaultDistribution = 278,
        SBR_AP_REQ_AutoGeneratePO = 279,
        SBR_AP_REQ_ChangePriceInCart = 280,
        SBR_AP_REQ_UpdatePriceFromCart = 281,
        SBR_AP_REQ_NewVendorContact = 282,
        SBR_AP_REQ_POContact = 283,
        SBR_AP_REQ_InvoiceContact = 284,

        /// <summary>
        /// This key is 285, written with the GEN prefix inside the requisition region. The matching
        /// FA, AR and SB keys are 319, 462 and 982.
        /// </summary>
        SBR_AP_GEN_DoNotAllowGLAccountNumber = 285,

        SBR_AP_REQ_ChangePriceQntApprovers = 286,
        SBR_AP_REQ_SendBackToApprovalRule = 287,
        SBR_AP_REQ_WI_AllowGLDistEditedOnInvoiceRequest = 288,
        SBR_AP_REQ_WI_IncludeApprovedLineItemsForBudgetChecking = 289,
        SBR_AP_REQ_WI_IncludeUnapprovedLineItemsForBudgetChecking = 290,
        #endregion

        #region FA GEN

        /// <summary>
        /// FA keys start at 300 and end at 319, after AP stopped at 290. The first six repeat the
        /// AP GEN budget names at 201–207, without the AutoReallocate key.
        /// </summary>
        SBR_FA_GEN_LimitBudgetChecking = 300,
        SBR_FA_GEN_BudgetScenario = 301,
        SBR_FA_GEN_AcctBudgetChecking = 302,
        SBR_FA_GEN_AcctExpenditureWarning = 303,
        SBR_FA_GEN_ProjBudgetChecking = 304,
        SBR_FA_GEN_ProjExpenditureWarning = 305,

        #endregion

        #region FA AST

        SBR_FA_AST_AutoGenerateIDs = 306,
        SBR_FA_AST_IDtoStartAutoGenWith = 307,
        SBR_FA_AST_PreventDataEntry = 308,
        SBR_FA_AST_AssetIDLength = 309,
        SBR_FA_AST_CheckForDuplicates = 310,
        #endregion

        #region FA TRA
        SBR_FA_TRA_ExcludeDoNotPost = 311,
        #endregion TRA

        #region FA DM
        SBR_FA_DM_DepreciationMethods = 312,
        SBR_FA_DM_CustomDepMethods = 313,
        #endregion DM
        /// <summary>
        /// This key is 314, an FA key placed after the DM region rather than inside the AST region.
        /// </summary>
        SBR_FA_AST_CheckForDuplicatesMethod = 314,

        //Budget Checking Proj Options
        SBR_FA_GEN_BudgetCheckingForProjectOptions = 315,
        SBR_FA_GEN_GrantBudgetChecking = 316,
        SBR_FA_GEN_GrantExpenditureWarning = 317,

        SBR_FA_GEN_BudgetCheckingForGrantOptions = 318,

        SBR_FA_GEN_DoNotAllowGLAccountNumber = 319,

        #region AR

        #region GEN
        /// <summary>
        /// AR GEN covers 400 to 409. The SB GEN keys 800–809 below repeat these ten in the same
        /// order at exactly 400 higher; for example, SBR_AR_GEN_SalesTax is 408 and
        /// SBR_SB_GEN_SalesTax is 808.
        /// </summary>
        SBR_AR_GEN_UseSingleARSummaryAccount = 400,
        SBR_AR_GEN_ARSummaryAccount = 401,
        SBR_AR_GEN_NetAssetClass = 402,
        SBR_AR_GEN_AutoApplyNewPayments = 403,
        SBR_AR_GEN_AutoApplyNewCredits = 404,
        SBR_AR_GEN_AutoApplyTo = 405,
        SBR_AR_GEN_ApplyToPrePayBeforeCharges = 406,
        SBR_AR_GEN_ApplyToOwnersCharges = 407,
        SBR_AR_GEN_SalesTax = 408,
        SBR_AR_GEN_HideTransOnStatements = 409,
        #endregion


        #region CLI
        SBR_AR_CLI_AutoGenerateIDs = 410,
        SBR_AR_CLI_PreventDataEntry = 411,
        SBR_AR_CLI_ClientIDLength = 412,
        SBR_AR_CLI_CheckForDuplicates = 413,
        SBR_AR_CLI_IDtoStartAutoGenWith = 414,
        SBR_AR_CLI_CheckForDuplicatesMethod = 415,
        SBR_AR_CLI_AllowExceedCreditLimit = 416,
        #endregion

        #region CRG
        /// <summary>
        /// The CRG region opens with a GEN key (417) and a CLI key (418). Their SB twins are 817
        /// and 818, both reached by implicit counting.
        /// </summary>
        SBR_AR_GEN_EnteringNewCharges = 417,
        SBR_AR_CLI_AllowNewWhenOnHold = 418,
        SBR_AR_CRG_DefaultDueDateType = 419,
        SBR_AR_CRG_DefaultDueDate_DaysFromTran = 420,
        SBR_AR_CRG_DefaultDueDate_DayOfMonth = 421,
        SBR_AR_CRG_DefaultDueDate_Month = 422,
        SBR_AR_CRG_ExcludeDoNotPost = 423,
        SBR_AR_CRG_CheckForDuplicates = 424,
        SBR_AR_CRG_CheckForDuplicatesMethod = 425,
        #endregion

        #region CRE
        SBR_AR_CRE_ExcludeDoNotPost = 426,
        SBR_AR_CRE_CheckForDuplicates = 427,
        SBR_AR_CRE_CheckForDuplicatesMethod = 428,
        #endregion

        #region PAY
        SBR_AR_PAY_AutoApplyPayments = 429,
        #endregion

        #region DEP
        SBR_AR_DEP_ExcludeDoNotPost = 430,
        #endregion

        #region GEN
        /// <summary>
        /// 431 has no member. These PAY and GEN keys (432–434) sit in a GEN region, and their SB
        /// twins are 832–834.
        /// </summary>
        SBR_AR_PAY_DefaultForNSFCharge = 432,
        SBR_AR_PAY_DefaultStatementDescription = 433,
        SBR_AR_GEN_ShowOwnerDistributedPayments = 434,
        #endregion

        #region INV
        SBR_AR_INV_AutoGenerateIDs = 435,
        SBR_AR_INV_PreventDataEntry = 436,
        SBR_AR_INV_InvoiceIDLength = 437,
        SBR_AR_INV_IDtoStartAutoGenWith = 438,
        #endregion

        #region REF
        SBR_AR_REF_ExcludeDoNotPost = 439,
        SBR_AR_REF_CheckForDuplicates = 440,
        SBR_AR_REF_CheckForDuplicatesMethod = 441,
        /// <summary>
        /// This GEN key is 442, inside the REF region. SBR_SB_GEN_ReferToStatusProviderAs reaches
        /// 842 by counting up from 839.
        /// </summary>
        SBR_AR_GEN_ReferToStatusProviderAs = 442,
        #endregion

        #region DEP
        SBR_AR_DEP_WarnReceiptTotalsDoNotMatch = 443,
        SBR_AR_CLI_SendAllChargeStatementsToOwner = 444,
        #endregion

        #region INV
        SBR_AR_INV_CheckForDuplicates = 445,
        SBR_AR_INV_CheckForDuplicatesMethod = 446,
        #endregion

        #region PAY
        SBR_AR_PAY_CheckForDuplicates = 447,
        SBR_AR_PAY_CheckForDuplicatesMethod = 448,
        #endregion PAY

        #region RI
        SBR_AR_RI_AutoGenerate = 449,
        SBR_AR_RI_AutoGenerateByDisplaying = 450,
        SBR_AR_RI_DisplayDaysBeforeDate = 451,
        #endregion RI

        #region LI
        #endregion LI

        #region RET
        /// <summary>
        /// The LI region above has no members. This RET region also holds INV, PAY, ILI and RLI
        /// keys, 455 to 461.
        /// </summary>
        SBR_AR_RET_AutoGenerateIDs = 452,
        SBR_AR_RET_PreventDataEntry = 453,
        SBR_AR_RET_IDtoStartAutoGenWith = 454,
        SBR_AR_INV_DefaultCommentOnNew = 455,
        SBR_AR_RET_DefaultCommentOnNew = 456,
        SBR_AR_RET_AllowDuplicateIDs = 457,
        SBR_AR_INV_AllowDuplicateIDs = 458,
        SBR_AR_PAY_WarnIfNotFullyApplied = 459,
        SBR_AR_ILI_ExcludeDoNotPost = 460,
        SBR_AR_RLI_ExcludeDoNotPost = 461,
        #endregion

        #region GEN
        /// <summary>
        /// 462 is the last AR key; the CR keys start at 500.
        /// </summary>
        SBR_AR_GEN_DoNotAllowGLAccountNumber = 462,
        #endregion

        #endregion       

        #region CR PAY

        SBR_CR_PAY_AutoApplyTo = 500,
        SBR_CR_PAY_DefaultStatementDescription = 501,
        #endregion

        #region CR DEP
        SBR_CR_DEP_ExcludeDoNotPost = 502,
        #endregion

        #region CR PAY
        SBR_CR_PAY_CheckForDuplicates = 503,
        SBR_CR_PAY_CheckForDuplicatesMethod = 504,
        #endregion
        #region EA APPLICANT
        /// <summary>
        /// Several SB members repeat EA numbers as literal values (604, 605, 606, 613, 615, 617 and
        /// others), not as references to these members. Changing an EA value here would leave its
        /// SB twin at the old number.
        /// </summary>
        SBR_EA_APPLICANT_BaseAgeOn =600,
        SBR_EA_APPLICANT_UpdateStatusDate =601 ,
        SBR_EA_APPLICANT_SpecificDate =602 ,
        SBR_EA_APPLICANT_AddGender =603 ,
        #endregion

        #region EA APPLICANTSTUDENT
        /// <summary>
        /// 604, 605 and 606 reappear below as SBR_SB_STU_AutoGenerateIDs,
        /// SBR_SB_STU_IDtoStartAutoGenWith and SBR_SB_STU_IDLength.
        /// </summary>
        SBR_EA_APPSTUDENT_IDAutoGen =604 ,
        SBR_EA_APPSTUDENT_IDStart =605 ,
        SBR_EA_APPSTUDENT_IDLength =606 ,
        #endregion

        #region EA APPLICANT
        SBR_EA_APPLICANT_IDPrefix =607,
        SBR_EA_APPLICANT_IDPrefixText =608 ,
        SBR_EA_APPLICANT_IDPreventEntry =609 ,
        SBR_EA_APPLICANT_DupeCriteria =610 ,
        SBR_EA_APPLICANT_DupeAutoCheck =611 ,
        SBR_EA_APPLICANT_DupeCheckAction =612 ,

        #endregion

        #region EA STUDENT
        SBR_EA_STUDENT_BaseAgeOn =613 ,
        SBR_EA_STUDENT_UpdateStatusDate =614 ,
        SBR_EA_STUDENT_SpecificDate =615 ,
        SBR_EA_STUDENT_AddGender =616 ,
        #endregion

        #region EA APPLICANTSTUDENT
        /// <summary>
        /// 618 and 619 have no member; the next EA STUDENT key is 620.
        /// </summary>
        SBR_EA_APPSTUDENT_ShowMaritalMaiden =617,

        #endregion

        #region EA STUDENT
        SBR_EA_STUDENT_IDPrefix =620 ,
        SBR_EA_STUDENT_IDPrefixText =621 ,
        SBR_EA_STUDENT_IDPreventEntry =622 ,
        SBR_EA_STUDENT_DupeCriteria =623 ,
        SBR_EA_STUDENT_DupeAutoCheck =624 ,
        SBR_EA_STUDENT_DupeCheckAction =625 ,
        #endregion

        #region EA REGISTRAR
        SBR_EA_REGISTRAR_WarnMeetingNumber =630 ,
        SBR_EA_REGISTRAR_WarnMeetingLength =631 ,
        SBR_EA_REGISTRAR_ShowGPACutoff =632 ,
        #endregion

        #region EA ORGANIZATION
        /// <summary>
        /// 633, 634 and 635 are shared with SBR_SB_ORG_AutoGenerateIDs,
        /// SBR_SB_ORG_IDtoStartAutoGenWith and SBR_SB_ORG_IDLength. 636, 637 and 638 below are
        /// shared with the SB ORG prefix and prevent-entry keys.
        /// </summary>
        SBR_EA_ORGANIZATION_IDAutoGen =633 ,
        SBR_EA_ORGANIZATION_IDStart =634 ,
        SBR_EA_ORGANIZATION_IDLength =635 ,
        #endregion

        #region EA ORGANIZATION
        SBR_EA_ORGANIZATION_IDPrefix =636 ,
        SBR_EA_ORGANIZATION_IDPrefixText =637 ,
        SBR_EA_ORGANIZATION_IDPreventEntry =638 ,
        SBR_EA_ORGANIZATION_DupeCriteria =639 ,
        SBR_EA_ORGANIZATION_DupeAutoCheck =640 ,
        SBR_EA_ORGANIZATION_DupeCheckAction =641 ,
        #endregion

        #region EA APPLICANTSTUDENT
        SBR_EA_APPSTUDENT_DisplayClassOfUsing =642 ,
        #endregion

        #region EA FACULTY
        /// <summary>
        /// The INDIVIDUAL keys 658–666 repeat this faculty order exactly at 15 higher; for example,
        /// IDPrefix is 647 here and 662 there. Only faculty has TrackStudents (652).
        /// </summary>
        SBR_EA_FACULTY_DupeCheckAction =643 ,
        SBR_EA_FACULTY_IDAutoGen =644 ,
        SBR_EA_FACULTY_IDStart =645 ,
        SBR_EA_FACULTY_IDLength =646 ,
        SBR_EA_FACULTY_IDPrefix =647 ,
        SBR_EA_FACULTY_IDPrefixText =648 ,
        SBR_EA_FACULTY_IDPreventEntry =649 ,
        SBR_EA_FACULTY_DupeCriteria =650 ,
        SBR_EA_FACULTY_DupeAutoCheck =651 ,
        SBR_EA_FACULTY_TrackStudents =652 ,
        #endregion

        #region EA ATTENDANCE
        SBR_EA_ATTENDANCE_StatusesToInclude =653 ,
        SBR_EA_ATTENDANCE_DayForClassWarn =654 ,
        SBR_EA_ATTENDANCE_ClassForDayWarn =655 ,
        SBR_EA_ATTENDANCE_IndicateAttendanceTaken =656 ,
        SBR_EA_ATTENDANCE_CalculationType =657 ,

        #endregion

        #region EA INDIVIDUAL
        /// <summary>
        /// 659, 660, 661, 662, 663 and 664 are also the values of the matching SBR_SB_IND ID keys
        /// below.
        /// </summary>
        SBR_EA_INDIVIDUAL_DupeCheckAction =658 ,
        SBR_EA_INDIVIDUAL_IDAutoGen =659 ,
        SBR_EA_INDIVIDUAL_IDStart =660 ,
        SBR_EA_INDIVIDUAL_IDLength =661 ,
        SBR_EA_INDIVIDUAL_IDPrefix =662 ,
        SBR_EA_INDIVIDUAL_IDPrefixText =663 ,
        SBR_EA_INDIVIDUAL_IDPreventEntry =664 ,
        SBR_EA_INDIVIDUAL_DupeCriteria =665 ,
        SBR_EA_INDIVIDUAL_DupeAutoCheck =666 ,
        #endregion

        #region EA COURSEREQUEST

        SBR_EA_COURSEREQUEST_AddAutomatically =667 ,
        SBR_EA_COURSEREQUEST_RemoveAutomatically =668 ,
        SBR_EA_COURSEREQUEST_CheckGender =669 ,
        SBR_EA_COURSEREQUEST_CheckTakenCourse =670 ,
        SBR_EA_COURSEREQUEST_CheckAlreadyRequested =671 ,
        SBR_EA_COURSEREQUEST_CheckDifferentGrade =672 ,
        SBR_EA_COURSEREQUEST_CheckDifferentSchool =673 ,
        SBR_EA_COURSEREQUEST_CheckPrerequisite =674 ,
        SBR_EA_COURSEREQUEST_CheckTeacher =675 ,
        SBR_EA_COURSEREQUEST_CheckMeetsCourseRule =676 ,
        #endregion


        #region EA SCHEDULE
        SBR_EA_SCHEDULE_ConsecutiveMeetingInterval =677 ,
        SBR_EA_SCHEDULE_LimitNonHomeroom =678 ,
        SBR_EA_SCHEDULE_LimitNonHomeroomNum =679 ,
        SBR_EA_SCHEDULE_LimitNonHomeroomUnit =680 ,
        SBR_EA_SCHEDULE_GenerateClassID =681 ,
        SBR_EA_SCHEDULE_GenerateClassIDUsing =682 ,
        SBR_EA_SCHEDULE_NewClassRestrictedPattern =683 ,
        SBR_EA_SCHEDULE_AddingRoomOrTeacherToMeeting =684 ,
        SBR_EA_SCHEDULE_ReflectClassSchedChanges =685 ,
        SBR_EA_SCHEDULE_ReflectClassSchedChangesAcross =686 ,
        SBR_EA_SCHEDULE_StudentMultiSection =687 ,
        SBR_EA_SCHEDULE_StudentMultiSectionChoice =688 ,
        SBR_EA_SCHEDULE_GenerateRequestWhenEnrolled =689 ,
        SBR_EA_SCHEDULE_AllowStudentMaxClasses =690 ,
        SBR_EA_SCHEDULE_StudentMaxClasses =691 ,
        SBR_EA_SCHEDULE_StatusesToInclude =692,
        #endregion

        #region EA GRADES
        /// <summary>
        /// 695 has no member, so CommentSeparator is 696, one past the numeric-grade key at 694.
        /// </summary>
        SBR_EA_GRADES_DecimalPlacesCalculation =693 ,
        SBR_EA_GRADES_DecimalPlacesNumericGrades =694 ,
        SBR_EA_GRADES_CommentSeparator =696 , 
        SBR_EA_GRADES_CreditForCoursesTakenMultipleTimes =697 ,
        SBR_EA_GRADES_GPAForCoursesTakenMultipleTimes =698 ,
        #endregion

        #region PY DEPARTMENTS
        /// <summary>
        /// PY keys start at 699, and EA and PY numbers interleave from here to 747.
        /// </summary>
        SBR_PY_DEPARTMENTS_SupervisorText =699,
        #endregion

        #region PY EMP
        SBR_PY_EMP_AutoGenerateIDs =700 ,
        SBR_PY_EMP_EMPLOYEEIDLength =701 ,
        SBR_PY_EMP_PreventDataEntry =702 ,
        SBR_PY_EMP_CheckForDuplicates =703 ,
        SBR_PY_EMP_CheckForDuplicatesMethod =704 ,
        SBR_PY_EMPEVENTS_CheckForSystemEvents =705 ,
        #endregion

        #region EA ATTENDANCE
        /// <summary>
        /// This EA key takes 706, between the PY EMP run (700–705) and the PY BRULES run (707–726).
        /// </summary>
        SBR_EA_ATTENDANCE_IndicateAttendanceTakenByClassTime =706 ,
        #endregion

        #region PY BRULES
        /// <summary>
        /// Twenty BRULES keys run without gaps from 707 to 726. Four more follow at 744–747.
        /// </summary>
        SBR_PY_BRULES_AttdBalCheck =707 ,
        SBR_PY_BRULES_AttdBalTrack =708 ,
        SBR_PY_BRULES_ShowEntries =709 ,
        SBR_PY_BRULES_AcrruePayRoll =710 ,
        SBR_PY_BRULES_AllowUser =711 ,
        SBR_PY_BRULES_Hire =712 ,
        SBR_PY_BRULES_Event =713 ,
        SBR_PY_BRULES_Fte =714 ,
        SBR_PY_BRULES_Calculation =715 ,
        SBR_PY_BRULES_Distribution =716 ,
        SBR_PY_BRULES_Overwrite =717 ,
        SBR_PY_BRULES_TaxesConfig =718 ,
        SBR_PY_BRULES_NoOfDays =719 ,
        SBR_PY_BRULES_IncludeBatch =720 ,
        SBR_PY_BRULES_DeleteBatch =721 ,
        SBR_PY_BRULES_PayingAttnd =722 ,
        SBR_PY_BRULES_PayingRates =723 ,
        SBR_PY_BRULES_UnApproved =724 ,
        SBR_PY_BRULES_NewCalc =725 ,
        SBR_PY_BRULES_DoNotPost =726 ,
        #endregion PY 10.0 Supporrt


        #region PY EMP
        /// <summary>
        /// These continue PY EMP at 727 and 728, after the BRULES block.
        /// </summary>
        SBR_PY_EMP_AutoCheckDupEmp =727 ,
        SBR_PY_EMP_IDStart =728 ,
        #endregion

        #region EA STUDENT
        SBR_EA_STUDENT_GenerateProgression =729 ,
        SBR_EA_STUDENT_UpdateProgression =730 ,
        #endregion

        #region EA GRADES
        SBR_EA_GRADES_DecimalPlacesCourseAverages =731 ,
        SBR_EA_GRADES_ShowGPATrailingZeroes =732,
        SBR_EA_GRADES_ShowGradesTrailingZeroes =733 ,
        #endregion

        #region EA SCHEDULES
        SBR_EA_SCHEDULE_CheckRulesWhenEnrollingStudent =734 ,
        #endregion

        #region EA NETCLASSROOM
        SBR_EA_NETCLASSROOM_GenerateStudentNamesAndPINs =735 ,
        SBR_EA_NETCLASSROOM_ExcludeStudentStatuses =736 ,
        SBR_EA_NETCLASSROOM_ExcludeStudentGrades =737 ,
        SBR_EA_NETCLASSROOM_WhenGeneratingStudentUserName =738 ,
        SBR_EA_NETCLASSROOM_StudentNamesUseFirst =739 ,
        SBR_EA_NETCLASSROOM_GenerateRelatedNamesAndPINs =740 ,
        SBR_EA_NETCLASSROOM_ExcludeRelatedRelationships =741 ,
        SBR_EA_NETCLASSROOM_WhenGeneratingRelationUserName =742 ,
        SBR_EA_NETCLASSROOM_RelationNamesUseFirst =743 ,
        #endregion

        #region PY BRULES 
        SBR_PY_BRULES_WrapPayeeName =744 ,
        SBR_PY_BRULES_AllowCheck =745 ,
        SBR_PY_BRULES_AllowReversal =746 ,
        SBR_PY_BRULES_DonotCreateCalc =747 ,
        #endregion

        #region EA SMALLCOLLEGE
        /// <summary>
        /// SMALLCOLLEGE covers 748 to 754, the end of the EA/PY run before SB starts at 800.
        /// </summary>
        SBR_EA_SMALLCOLLEGE_GPACalc =748 ,
        SBR_EA_SMALLCOLLEGE_MarkingCol =749 ,
        SBR_EA_SMALLCOLLEGE_DisplayPassGrades =750 ,
        SBR_EA_SMALLCOLLEGE_DisplayFailGrades =751 ,
        SBR_EA_SMALLCOLLEGE_YearCalculation =752 ,
        SBR_EA_SMALLCOLLEGE_DEGAUDPROCESSENABLED =753 ,
        SBR_EA_SMALLCOLLEGE_DEGAUDPROCESSBKG = 754,

        #endregion

        #region SB GEN
        /// <summary>
        /// Only this value is written. The nine lines after it take 801 through 809 by counting up,
        /// matching AR GEN 400–409 in order. Inserting or moving a line inside any implicit run
        /// shifts every later implicit number.
        /// </summary>
        SBR_SB_GEN_UseSingleSBSummaryAccount = 800,
        SBR_SB_GEN_ARSummaryAccount,
        SBR_SB_GEN_NetAssetClass,
        SBR_SB_GEN_AutoApplyNewPayments,
        SBR_SB_GEN_AutoApplyNewCredits,
        SBR_SB_GEN_AutoApplyTo,
        SBR_SB_GEN_ApplyToPrePayBeforeCharges,
        SBR_SB_GEN_ApplyToOwnersCharges,
        SBR_SB_GEN_SalesTax,
        SBR_SB_GEN_HideTransOnStatements,

        #endregion

        #region SB STU
        /// <summary>
        /// The SB STU block mixes shared EA numbers with SB numbers. AutoGenerateIDs is 604 and
        /// IDtoStartAutoGenWith is 605, the same as SBR_EA_APPSTUDENT_IDAutoGen and _IDStart;
        /// PreventDataEntry is 622, like SBR_EA_STUDENT_IDPreventEntry. Equal values compare equal,
        /// one switch can't list both names as separate cases, and Enum.ToString may return either
        /// name.
        /// </summary>
        SBR_SB_STU_AutoGenerateIDs = 604,
        SBR_SB_STU_PreventDataEntry = 622,
        SBR_SB_STU_CheckForDuplicates = 813,
        SBR_SB_STU_IDtoStartAutoGenWith = 605,
        /// <summary>
        /// This key is 815. The next line has no value and becomes 816, and counting carries across
        /// the following regions: EnteringNewCharges 817, STU_AllowNewWhenOnHold 818, CRG keys
        /// 819–825, CRE keys 826–828 and PAY_AutoApplyPayments 829. That is each AR counterpart
        /// plus 400.
        /// </summary>
        SBR_SB_STU_CheckForDuplicatesMethod = 815,
        SBR_SB_STU_AllowExceedCreditLimit,

        #endregion

        #region SB GEN
        SBR_SB_GEN_EnteringNewCharges,
        #endregion

        #region SB STU
        SBR_SB_STU_AllowNewWhenOnHold,
        #endregion

        #region SB CRG
        SBR_SB_CRG_DefaultDueDateType,
        SBR_SB_CRG_DefaultDueDate_DaysFromTran,
        SBR_SB_CRG_DefaultDueDate_DayOfMonth,
        SBR_SB_CRG_DefaultDueDate_Month,
        SBR_SB_CRG_ExcludeDoNotPost,
        SBR_SB_CRG_CheckForDuplicates,
        SBR_SB_CRG_CheckForDuplicatesMethod,
        #endregion

        #region SB CRE
        SBR_SB_CRE_ExcludeDoNotPost,
        SBR_SB_CRE_CheckForDuplicates,
        SBR_SB_CRE_CheckForDuplicatesMethod,
        #endregion

        #region SB PAY
        SBR_SB_PAY_AutoApplyPayments,
        #endregion

        #region SB DEP
        /// <summary>
        /// The explicit 830 follows the implicit run that ended at 829, with no gap or overlap. It
        /// matches SBR_AR_DEP_ExcludeDoNotPost (430) plus 400.
        /// </summary>
        SBR_SB_DEP_ExcludeDoNotPost = 830,
        #endregion

        #region SB GEN
        /// <summary>
        /// 832, with the next two counted as 833 and 834, mirrors AR 432–434. 831 has no member.
        /// </summary>
        SBR_SB_PAY_DefaultForNSFCharge = 832,
        SBR_SB_PAY_DefaultStatementDescription,
        SBR_SB_GEN_ShowOwnerDistributedPayments,
        #endregion

        #region SB REF
        /// <summary>
        /// Counting gives 839 to 842 here, then 843 and 844 in the next two regions, matching AR
        /// 439–444 plus 400.
        /// </summary>
        SBR_SB_REF_ExcludeDoNotPost = 839,
        SBR_SB_REF_CheckForDuplicates,
        SBR_SB_REF_CheckForDuplicatesMethod,
        SBR_SB_GEN_ReferToStatusProviderAs,
        #endregion

        #region SB DEP
        SBR_SB_DEP_WarnReceiptTotalsDoNotMatch,
        #endregion

        #region SB STU
        SBR_SB_STU_SendAllChargeStatementsToOwner,
        #endregion

        #region SB PAY
        /// <summary>
        /// 847 and 848 match AR PAY 447 and 448. 845 and 846 have no member.
        /// </summary>
        SBR_SB_PAY_CheckForDuplicates = 847,
        SBR_SB_PAY_CheckForDuplicatesMethod,
        #endregion

        #region SB PAY	
        //Suggest Charges
        SBR_SB_PAY_WarnIfNotFullyApplied = 859,
        #endregion
        #region SB GEN 
        /// <summary>
        /// This key is 862, and the three after it count on to 863, 864 and 865.
        /// </summary>
        SBR_SB_GEN_AutoDistributePayments = 862,
        SBR_SB_GEN_AutoDistributePaymentsMethod,
        SBR_SB_GEN_AutoDistributePaymentsTo,
        SBR_SB_GEN_AutoDistributePaymentsBasedOn,
        #endregion


        #region SB STU 
        /// <summary>
        /// The explicit 620 equals SBR_EA_STUDENT_IDPrefix. The IND and ORG blocks below likewise
        /// take EA INDIVIDUAL and ORGANIZATION numbers for their ID keys.
        /// </summary>
        SBR_SB_STU_AutoGenIDPrefix = 620,
        #endregion

        #region SB IND 
        /// <summary>
        /// IND uses the EA INDIVIDUAL numbers 659, 664 and 660. CheckForDuplicates (870) and
        /// CheckForDuplicatesMethod (872) are SB numbers, and the three lines after 872 count on to
        /// 873–875. 871 has no member because the 660 entry sits between them.
        /// </summary>
        SBR_SB_IND_AutoGenerateIDs = 659,
        SBR_SB_IND_PreventDataEntry = 664,
        SBR_SB_IND_CheckForDuplicates = 870,
        SBR_SB_IND_IDtoStartAutoGenWith = 660,
        SBR_SB_IND_CheckForDuplicatesMethod = 872,
        SBR_SB_IND_AllowExceedCreditLimit,
        SBR_SB_IND_AllowNewWhenOnHold,
        SBR_SB_IND_SendAllChargeStatementsToOwner,
        #endregion

        #region SB IND 
        SBR_SB_IND_AutoGenIDPrefix = 662,
        #endregion

        #region SB ORG 
        /// <summary>
        /// ORG follows IND at ten higher for its SB numbers (880, 882, then 883–885 by counting).
        /// 633, 638 and 634 are shared with EA ORGANIZATION.
        /// </summary>
        SBR_SB_ORG_AutoGenerateIDs = 633,
        SBR_SB_ORG_PreventDataEntry = 638,
        SBR_SB_ORG_CheckForDuplicates = 880,
        SBR_SB_ORG_IDtoStartAutoGenWith = 634,
        SBR_SB_ORG_CheckForDuplicatesMethod = 882,
        SBR_SB_ORG_AllowExceedCreditLimit,
        SBR_SB_ORG_AllowNewWhenOnHold,
        SBR_SB_ORG_SendAllChargeStatementsToOwner,
        #endregion

        #region SB ORG 
        /// <summary>
        /// The SB ORG region opened here encloses the next three regions. Nesting affects folding
        /// only; each value below is written out.
        /// </summary>
        SBR_SB_ORG_AutoGenIDPrefix = 636,
        #region SB STU 
        /// <summary>
        /// 621, 663 and 637 equal the EA IDPrefixText keys for student, individual and
        /// organization.
        /// </summary>
        SBR_SB_STU_AutoGenIDPrefixDefinition = 621,
        #endregion

        #region SB IND 
        SBR_SB_IND_AutoGenIDPrefixDefinition = 663,
        #endregion
        #region SB ORG 
        SBR_SB_ORG_AutoGenIDPrefixDefinition = 637,
        #endregion
        #endregion
        #region SB PAY 
        /// <summary>
        /// 886 through 889 have no member; these PAY keys are written out as 890–894.
        /// </summary>
        SBR_SB_PAY_EnterChecksAfterPayDate = 890,
        SBR_SB_PAY_ShowBalanceAsOf = 891,
        SBR_SB_PAY_ShowBalanceMethod = 892,
        SBR_SB_PAY_AllowInactiveToMakePayments = 893,
        SBR_SB_PAY_ShowBalance = 894,
        #endregion

        #region SB TRA 
        SBR_SB_TRA_CreateChargeWithNoYear = 895,
        #endregion

        #region SB STU 
        SBR_SB_STU_DefaultBillingStatus = 896,
        #endregion

        #region SB GEN 
        /// <summary>
        /// Hidden from type library browsers like the AP DIST key. It is 897, and the two lines
        /// after it count on to 898 and 899, so the explicit 900 for the IND key below doesn't
        /// collide.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        SBR_SB_GEN_TRPPaid = 897,
        SBR_SB_GEN_AutoApplyPaymentsMethod,
        SBR_SB_GEN_IncludeInactive,
        #endregion

        #region SB IND 
        SBR_SB_IND_DefaultBillingStatus = 900,
        #endregion

        #region SB ORG 
        SBR_SB_ORG_DefaultBillingStatus = 901,
        #endregion

        /// <summary>
        /// These six share EA numbers outright: 617, 635, 613, 642, 661 and 606 are also
        /// SBR_EA_APPSTUDENT_ShowMaritalMaiden, _ORGANIZATION_IDLength, _STUDENT_BaseAgeOn,
        /// _APPSTUDENT_DisplayClassOfUsing, _INDIVIDUAL_IDLength and _APPSTUDENT_IDLength.
        /// </summary>
        SBR_SB_STU_ShowMaritalMaiden = 617,
        SBR_SB_ORG_IDLength = 635,
        SBR_SB_STU_BaseAgeOn = 613,
        SBR_SB_STU_DisplayClassOfUsing = 642,
        SBR_SB_IND_IDLength = 661,
        SBR_SB_STU_IDLength = 606,

        #region SB STU 
        SBR_SB_STU_DefaultEnrollStatus = 902,
        #endregion

        #region EA STUDENT 
        SBR_EA_STUDENT_DefaultEnrollStatForSB = 903,
        #endregion
        /// <summary>
        /// 615, the same value as SBR_EA_STUDENT_SpecificDate.
        /// </summary>
        SBR_SB_STU_BaseAgeSpecDate = 615,

        #region SB ADVDEP 
        /// <summary>
        /// The ADVDEP keys 904–910 use the same set and order of names as the SB CRG keys 819–825,
        /// but they are written out rather than counted.
        /// </summary>
        SBR_SB_ADVDEP_DefaultDueDateType = 904,
        SBR_SB_ADVDEP_DefaultDueDate_DaysFromTran = 905,
        SBR_SB_ADVDEP_DefaultDueDate_DayOfMonth = 906,
        SBR_SB_ADVDEP_DefaultDueDate_Month = 907,
        /// <summary>
        /// The third member hidden from type library browsers; it keeps the value 908.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        SBR_SB_ADVDEP_ExcludeDoNotPost = 908,
        SBR_SB_ADVDEP_CheckForDuplicates = 909,
        SBR_SB_ADVDEP_CheckForDuplicatesMethod = 910,
        #endregion

        #region SB FINAID 
        SBR_SB_FINAID_CheckForDuplicates = 911,
        SBR_SB_FINAID_CheckForDuplicatesMethod = 912,
        #endregion

        #region SB BILLSCHED 
        SBR_SB_BILLSCHED_CheckForDuplicates = 913,
        SBR_SB_BILLSCHED_CheckForDuplicatesMethod = 914,
        #endregion

        #region SB TRP 
        SBR_SB_TRP_CheckForDuplicates = 915,
        SBR_SB_TRP_CheckForDuplicatesMethod = 916,
        #endregion

        #region SB PAY 
        SBR_SB_PAY_CreateNSFCharge = 917,
        SBR_SB_PAY_CreateNSFChargeBillingItem = 918,
        #endregion

        #region SB STU 
        SBR_SB_STU_ApplyAdvDepToCreditLimit = 919,
        #endregion
        #region SB IND 
        SBR_SB_IND_ApplyAdvDepToCreditLimit = 920,
        #endregion 
        #region SB ORG 
        SBR_SB_ORG_ApplyAdvDepToCreditLimit = 921,
        #endregion
        
        #region EA APPLICANT PROCESSING
        /// <summary>
        /// This region holds GRADES, NOTES and LETTERS keys (922–934) under an APPLICANT PROCESSING
        /// label. The nine LETTERS action-type keys, one per record kind, run from 926 to 934.
        /// </summary>
        SBR_EA_GRADES_CommentFont = 922,
        SBR_EA_GRADES_CommentFontSize = 923,
        SBR_EA_NOTES_Font = 924,
        SBR_EA_NOTES_FontSize = 925,
        SBR_EA_LETTERS_ActionType_Applicant = 926,
        SBR_EA_LETTERS_ActionType_Faculty = 927,
        SBR_EA_LETTERS_ActionType_Individual = 928,
        SBR_EA_LETTERS_ActionType_Organization = 929,
        SBR_EA_LETTERS_ActionType_Student = 930,
        SBR_EA_LETTERS_ActionType_Conduct = 931,
        SBR_EA_LETTERS_ActionType_Attendance = 932,
        SBR_EA_LETTERS_ActionType_FinancialAid = 933,
        SBR_EA_LETTERS_ActionType_Checklist = 934,
        #endregion

        #region 10.7 Support

        #region SB ADV
        SBR_SB_ADV_AllowAdvFromPayment = 935,
        #endregion

        #region SB PAY
        SBR_SB_PAY_LimitPaymentFromSearch = 936,
        #endregion

        #region EA SCHEDULE
        SBR_EA_SCHEDULE_ReflectStudentSchedChanges = 937,
        SBR_EA_SCHEDULE_ReflectStudentSchedChangesAcross = 938,
        #endregion

        #region Genload
        SBR_SB_GEN_MaintainCurrentBalances = 939,
        #endregion

        #region SB INV
        /// <summary>
        /// 942 has no member, so IDtoStartAutoGenWith is 943.
        /// </summary>
        SBR_SB_INV_AutoGenerateIDs = 940,
        SBR_SB_INV_PreventDataEntry = 941,
        SBR_SB_INV_IDtoStartAutoGenWith = 943,
        SBR_SB_INV_CheckForDuplicates = 944,
        SBR_SB_INV_CheckForDuplicatesMethod = 945,
        SBR_SB_INV_DefaultCommentOnNew = 946,
        SBR_SB_INV_AllowDuplicateIDs = 947,
        SBR_SB_ILI_ExcludeDoNotPost = 948,
        #endregion

        #region SB RET
        SBR_SB_RET_AutoGenerateIDs = 949,
        SBR_SB_RET_PreventDataEntry = 950,
        SBR_SB_RET_IDtoStartAutoGenWith = 951,
        SBR_SB_RET_DefaultCommentOnNew = 952,
        SBR_SB_RET_AllowDuplicateIDs = 953,
        SBR_SB_RLI_ExcludeDoNotPost = 954,
        #endregion

        #region HEDBILL

        #region STU
        /// <summary>
        /// These two BILLBYCREDIT keys (955, 956) sit in a region labelled STU, inside the HEDBILL
        /// region.
        /// </summary>
        SBR_SB_BILLBYCREDIT_GenerateChargesFor = 955,
        SBR_SB_BILLBYCREDIT_GenerateChargesForMethod = 956,
        #endregion

        #region STU
        SBR_SB_STU_UseThisBillingOption = 957,
        SBR_SB_STU_AllowBillingOptionToChange = 958,
        SBR_SB_STU_DefaultStatementRecipsByRelationship = 959,
        SBR_SB_STU_DefaultPayersByRelationship = 960,
        #endregion
        #endregion

        #region SB GEN
        SBR_SB_GEN_DistributePayments = 961,
        #endregion 

        #region EA RESLIFE
        SBR_EA_RESLIFE_IncludeStatus = 962,
        #endregion

        #region SB DEP
        SBR_SB_DEP_DefPaymentMethod = 963,
        #endregion

        #region SB GEN
        SBR_SB_GEN_MaskAccountSegment = 964,
        #endregion

        #region EA QUALITYPOINT set defaults for the users in system 
        SBR_EA_QUALITYPOINTS_CalculateUsingMC = 965,
        SBR_EA_QUALITYPOINTS_GPAEquivalent = 966,
        SBR_EA_QUALITYPOINTS_RoundResult = 967,
        SBR_EA_QUALITYPOINTS_RoundUpAt = 968,
        SBR_EA_QUALITYPOINTS_RoundToDecimalPlaces = 969,
        #endregion

        #region EA WAITLIST SYSTEM DEFAULTS
        SBR_EA_WAITLIST_MaxType = 970,
        SBR_EA_WAITLIST_MultiCourseType = 971,
        SBR_EA_WAITLIST_EnrollType = 972,
        SBR_EA_WAITLIST_SchedChangeReason = 973,
        SBR_EA_WAITLIST_HoursToRegister = 974,
        SBR_EA_WAITLIST_FAWebClassOverload = 975,
        SBR_EA_WAITLIST_ScoreType = 976,
        #endregion

        #region SB POWERFAIDS
        /// <summary>
        /// These three keys, 977–979, only number a user ID, password and database setting. The
        /// enum holds no setting text.
        /// </summary>
        SBR_SB_POWERFAIDS_UserID = 977,
        SBR_SB_POWERFAIDS_Password = 978,
        SBR_SB_POWERFAIDS_Database = 979,
        #endregion

        /// <summary>
        /// 980 and 981 sit outside any region and carry the EA WAITLIST prefix, even though the
        /// waitlist region ended at 976.
        /// </summary>
        SBR_EA_WAITLIST_EnrollEmailID = 980,
        SBR_EA_WAITLIST_OfferEmailID = 981,

        #region GL GEN
        SBR_SB_GEN_DoNotAllowGLAccountNumber = 982,
        #endregion
        /// <summary>
        /// 983 has no area prefix after SBR_; the next value is 1000.
        /// </summary>
        SBR_Queue_MailFormat = 983,
        /// <summary>
        /// SBR_SB_ORG_CopyShareAddresses below also has the value 1000, so both names denote one
        /// value. Comparisons can't tell them apart, and Enum.GetName returns only one of the two
        /// names.
        /// </summary>
        SBR_EA_ORGANIZATION_CopyShareAddresses = 1000,

        #region HEDBILL
        
        #region ORG
        SBR_SB_ORG_CopyShareAddresses = 1000,
        #endregion

        #endregion
        #region SB GEN
        /// <summary>
        /// The last member, 1201, has no trailing comma. No member falls between 1001 and 1200, and
        /// the closing #endregion lines only end folding.
        /// </summary>
        SBR_SB_GEN_BalanceMethod = 1201
        #endregion

        #endregion
    };
}
