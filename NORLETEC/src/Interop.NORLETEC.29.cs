/*
 * Gives fixed integer codes to the choices in the GL, recurring-invoice, import, integration,
 * MICR, letter, date-format and PY7A settings of the program, one int-backed enum per setting.
 * Each enum carries a GuidAttribute from System.Runtime.InteropServices, which gives the type a
 * fixed identifier when it is exported to COM. The types hold no state and need no call order.
 * Callers store or pass the underlying integer and cast it back to the enum. Most enums start at
 * 1, so a field that was never set holds 0, which names no member; a few start at 0, and one uses
 * -1.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    #region DEValueConstants Constants
    /// <summary>
    /// Codes 1 through 11 run in declaration order with no gaps, so a loop from 1 to 11 reaches
    /// every member; Enum.IsDefined returns false for an unset value of 0.
    /// </summary>
    [Guid("0DB57C81-5822-11D4-913A-00C04F64899D")]
    public enum EST_GLProjectHistoryType
    {
        staticentry_GLProjectHistoryType_ProjectID = 1,
        staticentry_GLProjectHistoryType_Description = 2,
        staticentry_GLProjectHistoryType_Type = 3,
        staticentry_GLProjectHistoryType_Status = 4,
        staticentry_GLProjectHistoryType_StartDate = 5,
        staticentry_GLProjectHistoryType_EndDate = 6,
        staticentry_GLProjectHistoryType_Activity = 7,
        staticentry_GLProjectHistoryType_PreventPostingDate = 8,
        staticentry_GLProjectHistoryType_Division = 9,
        staticentry_GLProjectHistoryType_Department = 10,
        staticentry_GLProjectHistoryType_Location = 11,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Shares its numbers with EST_GLRateTypes (Project = 1, Endowment = 2). An integer read as one
    /// type therefore names the same choice in the other, but moving between the two types needs an
    /// explicit cast.
    /// </summary>
    [Guid("FF871BD0-E06D-45F3-87DD-1D673F226565")]
    public enum EST_GLProjectTypes
    {
        staticentry_GLProjectTypes_Project = 1,
        staticentry_GLProjectTypes_Endowment = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Same numbering as EST_GLProjectTypes, so a project type cast to this enum keeps its member
    /// name.
    /// </summary>
    [Guid("DE7AEA16-B896-4A98-AD5C-B3DD17809188")]
    public enum EST_GLRateTypes
    {
        staticentry_GLRateTypes_Project = 1,
        staticentry_GLRateTypes_Endowment = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three codes from 1 to 3; the default 0 matches none of them.
    /// </summary>
    [Guid("00EB6F0E-C937-43E8-8FF2-727283CBB88E")]
    public enum EST_GLReallocationType
    {
        staticentry_GLReallocationType_Project = 1,
        staticentry_GLReallocationType_Class = 2,
        staticentry_GLReallocationType_TransactionCode = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// None = 0 makes the zero default a real member, so an unset field reads as None. Debit and
    /// Credit use 1 and 2, the same numbers as in EST_GLTransactionType.
    /// </summary>
    [Guid("3B2D0E11-6D43-11D4-9307-00C04F20D3F8")]
    public enum EST_GLRecurringBatchSourceAction
    {
        staticentry_GLRecurringBatchSourceAction_None = 0,
        staticentry_GLRecurringBatchSourceAction_Debit = 1,
        staticentry_GLRecurringBatchSourceAction_Credit = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Prompt = 0 is what a new, unset field holds, unlike most enums here, where 0 is undefined.
    /// </summary>
    [Guid("3B2D0E12-6D43-11D4-9307-00C04F20D3F8")]
    public enum EST_GLRecurringBatchSourceAmount
    {
        staticentry_GLRecurringBatchSourceAmount_Prompt = 0,
        staticentry_GLRecurringBatchSourceAmount_AcctBal = 1,
        staticentry_GLRecurringBatchSourceAmount_NetCharge = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Each temporary variant is its fixed variant plus 2: FixedAmount 1 becomes TempFixedAmount 3,
    /// and FixedPercent 2 becomes TempFixedPercent 4. Odd values are amounts and even values are
    /// percents.
    /// </summary>
    [Guid("77C95761-60CC-11D4-906D-00C04F6501E7")]
    public enum EST_GLRecurringBatchType
    {
        staticentry_GLRecurringBatchType_FixedAmount = 1,
        staticentry_GLRecurringBatchType_FixedPercent = 2,
        staticentry_GLRecurringBatchType_TempFixedAmount = 3,
        staticentry_GLRecurringBatchType_TempFixedPercent = 4,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Both = 3 equals Encumbrance | Regular numerically (1 | 2). The order is the reverse of
    /// EST_GLTransactionEncumbranceStatus, where Regular is 1, so casting an integer between the
    /// two swaps its meaning.
    /// </summary>
    [Guid("BFDA0600-4C16-4750-8636-5C13D8F14E5C")]
    public enum EST_GLReportEncumbranceType
    {
        staticentryGLReportEncumbranceType_Encumbrance = 1,
        staticentryGLReportEncumbranceType_Regular = 2,
        staticentryGLReportEncumbranceType_Both = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three codes; 1 requires every account and 2 requires none, so the codes do not rise with
    /// strictness.
    /// </summary>
    [Guid("52C3DBE1-1624-11D4-925C-00C04F231689")]
    public enum EST_GLRequireAccountsSpecified
    {
        staticentryGLRequireAccountSpecified_AllAcounts = 1,
        staticentryGLRequireAccountSpecified_DoNotRequire = 2,
        staticentryGLRequireAccountSpecified_IncomeStatement = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Two codes, 1 and 2; the zero default is undefined.
    /// </summary>
    [Guid("10400974-BA51-4CBB-A3E4-76751357DA29")]
    public enum EST_GLRevaluationTypes
    {
        staticentry_GLRevaluationType_BeginningBalance = 1,
        staticentry_GLRevaluationType_EndingBalance = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// None = 0 is the default. The other values are ordinal codes, not character codes: (char)1 is
    /// a control character, not a hyphen, so turning a code into its separator character needs an
    /// explicit mapping.
    /// </summary>
    [Guid("065678D1-04D4-11D4-924E-00C04F231689")]
    public enum EST_GLSegmentSeparator
    {
        staticentryGLSegmentSparator_None = 0,
        staticentryGLSegmentSeparator_Hyphen = 1,
        staticentryGLSegmentSeparator_Comma = 2,
        staticentryGLSegmentSeparator_Slash = 3,
        staticentryGLSegmentSeparator_Backslash = 4,
        staticentryGLSegmentSeparator_Semicolon = 5,
        staticentryGLSegmentSeparator_Period = 6,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three segment kinds numbered 1 to 3.
    /// </summary>
    [Guid("065678D0-04D4-11D4-924E-00C04F231689")]
    public enum EST_GLSegmentType
    {
        staticentryGLSegmentType_AccountCode = 1,
        staticentryGLSegmentType_Fund = 2,
        staticentryGLSegmentType_Table = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Four requirement kinds, 1 to 4.
    /// </summary>
    [Guid("52C3DBE0-1624-11D4-925C-00C04F231689")]
    public enum EST_GLTranRequirementsType
    {
        staticentryGLTranRequirementsType_Class = 1,
        staticentryGLTranRequirementsType_Projects = 2,
        staticentryGLTranRequirementsType_TransactionCodes = 3,
        staticentryGLTranRequirementsType_Segment = 4,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Regular is 1 and Encumbrance is 2, the opposite of EST_GLReportEncumbranceType. Convert
    /// between the two by member name, not by integer.
    /// </summary>
    [Guid("953B4F10-2A73-11D4-91D3-00C04F20CBF1")]
    public enum EST_GLTransactionEncumbranceStatus
    {
        staticentry_GLTransactionEncumbranceStatus_Regular = 1,
        staticentry_GLTransactionEncumbranceStatus_Encumbrance = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Debit 1 and Credit 2 match the same-named members of EST_GLRecurringBatchSourceAction. That
    /// enum's None = 0 has no counterpart here.
    /// </summary>
    [Guid("9C904FC0-511A-11D4-91E6-00C04F20CBF1")]
    public enum EST_GLTransactionType
    {
        staticentry_GLTransactionType_Debit = 1,
        staticentry_GLTransactionType_Credit = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Two filter modes, 1 and 2.
    /// </summary>
    [Guid("E8490130-37C5-11D4-9136-00C04F37D1AC")]
    public enum EST_GLVCOAccountFilterType
    {
        staticentry_GLVCOAccountFilter_Range = 1,
        staticentry_GLVCOAccountFilter_Advance = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Left, Center and Right run 1 to 3 in visual order, so Center is the middle value.
    /// </summary>
    [Guid("D11359E0-4DCB-11D4-9155-00C04F37D1AC")]
    public enum EST_GLVCOAlignment
    {
        staticentry_GLVCOAlignment_Left = 1,
        staticentry_GLVCOAlignment_Center = 2,
        staticentry_GLVCOAlignment_Right = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// The nine detailed categories take 1 to 9, and the two summary categories, BalanceSheet and
    /// IncomeStatement, follow as 10 and 11. A range test such as value &lt;= 9 picks out only the
    /// detailed ones.
    /// </summary>
    [Guid("52B7F400-2108-11D4-911F-00C04F37D1AC")]
    public enum EST_GLVCOCategoryTypes
    {
        staticentry_GLVCOCategory_Asset = 1,
        staticentry_GLVCOCategory_Liability = 2,
        staticentry_GLVCOCategory_NetAsset = 3,
        staticentry_GLVCOCategory_Revenue = 4,
        staticentry_GLVCOCategory_Expense = 5,
        staticentry_GLVCOCategory_Gift = 6,
        staticentry_GLVCOCategory_Transfer = 7,
        staticentry_GLVCOCategory_Gain = 8,
        staticentry_GLVCOCategory_Loss = 9,
        staticentry_GLVCOCategory_BalanceSheet = 10,
        staticentry_GLVCOCategory_IncomeStatement = 11,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Detail is 1 and Header is 2; an unset 0 is neither.
    /// </summary>
    [Guid("7213DFA0-2A65-11D4-9128-00C04F37D1AC")]
    public enum EST_GLVCORecordType
    {
        staticentry_GLVCORecordType_Detail = 1,
        staticentry_GLVCORecordType_Header = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Two sort options, 1 and 2; the member names are used as they stand.
    /// </summary>
    [Guid("A149C920-75F7-11D4-917C-00C04F37D1AC")]
    public enum EST_GLVCOSortOptions
    {
        staticentry_GLVCOSortOption_DesignVeiw = 1,
        staticentry_GLVCOSortOption_Fund = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Four codes from 1 to 4.
    /// </summary>
    [Guid("D5A03482-CFA7-11D4-90B4-00B0D029A7C8")]
    public enum EST_GLWorkingCapitalCodes
    {
        staticentry_GLWorkingCapitalCode_ItemsRequiringNoOutlayOfWorkingCapital = 1,
        staticentry_GLWorkingCapitalCode_CurrentAssets = 2,
        staticentry_GLWorkingCapitalCode_CurrentLiabilities = 3,
        staticentry_GLWorkingCapitalCode_NoncurrentAssetsLiabilitiesAndNetAssets = 4,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Only 1 and 2 are defined. A zero or any other integer read from storage casts without error
    /// but names no member.
    /// </summary>
    [Guid("04DB2DD1-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_Gender
    {
        staticentryGenderMale = 1,
        staticentryGenderFemale = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three posting states from 1 to 3.
    /// </summary>
    [Guid("210D6801-0117-11D5-A718-00C04F0258E0")]
    public enum EST_GenerateRecInvPostStatus
    {
        staticentry_GenerateRecInvPostStatus_FromRecurringInvoice = 1,
        staticentry_GenerateRecInvPostStatus_NotYetPosted = 2,
        staticentry_GenerateRecInvPostStatus_DoNotPost = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three selection modes. Only SpecificNumber (2) and InvoicesThrough (1) read as needing an
    /// extra value, a count or a date, and that value is held outside this enum.
    /// </summary>
    [Guid("42847ED1-F84C-11D4-A70E-00C04F0258E0")]
    public enum EST_GenerateRecInvoiceOpt
    {
        staticentry_GenerateRecInvoiceOpt_InvoicesThrough = 1,
        staticentry_GenerateRecInvoiceOpt_SpecificNumber = 2,
        staticentry_GenerateRecInvoiceOpt_All = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three date sources; SpecificDate (3) is the only one whose date comes from outside the enum.
    /// </summary>
    [Guid("42847ED2-F84C-11D4-A70E-00C04F0258E0")]
    public enum EST_GenerateRecInvoicePostDate
    {
        staticentry_GenerateRecInvoicePostDate_InvoiceDate = 1,
        staticentry_GenerateRecInvoicePostDate_DueDate = 2,
        staticentry_GenerateRecInvoicePostDate_SpecificDate = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Ordinal codes 1 to 3. They are not tied to file signatures, so a format has to be mapped to
    /// its code explicitly.
    /// </summary>
    [Guid("61426C38-CD37-47B8-B33F-FF9626C48E39")]
    public enum EST_ImageTypes
    {
        staticentryImageType_GIF = 1,
        staticentryImageType_JPEG = 2,
        staticentryImageType_BMP = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Seven actions. The combined codes ValidateImport (6) and ValidateUpdate (7) are separate
    /// values, not sums or bit unions: Validate 3 plus Import 1 gives 4, which is CreateFile.
    /// </summary>
    [Guid("B9FED871-002C-11D4-90F8-00C04F44CDD8")]
    public enum EST_ImportAction
    {
        staticentry_ImportAction_Import = 1,
        staticentry_ImportAction_Update = 2,
        staticentry_ImportAction_Validate = 3,
        staticentry_ImportAction_CreateFile = 4,
        staticentry_ImportAction_Export = 5,
        staticentry_ImportAction_ValidateImport = 6,
        staticentry_ImportAction_ValidateUpdate = 7,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three codes for where field names come from, 1 to 3.
    /// </summary>
    [Guid("04A758E4-00D7-11D4-90F8-00C04F44CDD8")]
    public enum EST_ImportFieldNames
    {
        staticentry_ImportNames_ImportFile = 1,
        staticentry_ImportNames_None = 2,
        staticentry_ImportNames_SeparateFile = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Codes are ordinals, so Space is 4, not the character code 32. Other (5) carries no character
    /// itself, so the actual separator has to be held elsewhere.
    /// </summary>
    [Guid("04A758E2-00D7-11D4-90F8-00C04F44CDD8")]
    public enum EST_ImportFieldSeparator
    {
        staticentry_ImportSep_Comma = 1,
        staticentry_ImportSep_Tab = 2,
        staticentry_ImportSep_Semicolon = 3,
        staticentry_ImportSep_Space = 4,
        staticentry_ImportSep_Other = 5,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Delimited 1 and FixedWidth 2.
    /// </summary>
    [Guid("04A758E1-00D7-11D4-90F8-00C04F44CDD8")]
    public enum EST_ImportFileFormat
    {
        staticentry_ImportFF_Delimited = 1,
        staticentry_ImportFF_FixedWidth = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three field-inclusion modes, 1 to 3.
    /// </summary>
    [Guid("04A758E8-00D7-11D4-90F8-00C04F44CDD8")]
    public enum EST_ImportIncludeField
    {
        staticentry_ImpIncField_Selected = 1,
        staticentry_ImpIncField_All = 2,
        staticentry_ImpIncField_RequiredOnly = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Four record-inclusion modes. ChangedAsOf (3) reads as needing a date, which is held outside
    /// this enum.
    /// </summary>
    [Guid("04A758E7-00D7-11D4-90F8-00C04F44CDD8")]
    public enum EST_ImportIncludeRecord
    {
        staticentry_ImpIncRec_All = 1,
        staticentry_ImpIncRec_Selected = 2,
        staticentry_ImpIncRec_ChangedAsOf = 3,
        staticentry_ImpIncRec_FieldNamesOnly = 4,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Print 1 and Preview 2.
    /// </summary>
    [Guid("04A758E5-00D7-11D4-90F8-00C04F44CDD8")]
    public enum EST_ImportReportAction
    {
        staticentry_ImpReport_Print = 1,
        staticentry_ImpReport_Preview = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// None is 4, the last value, not 0, so an unset field of 0 is not the same as None.
    /// </summary>
    [Guid("04A758E6-00D7-11D4-90F8-00C04F44CDD8")]
    public enum EST_ImportTextQualifier
    {
        staticentry_ImpTextQual_Quotation = 1,
        staticentry_ImpTextQual_Apostrophe = 2,
        staticentry_ImpTextQual_Custom = 3,
        staticentry_ImpTextQual_None = 4,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Thirty-one codes. From 1 to 18 each EE/RE pair puts EE on the odd value and RE on the even
    /// one, such as 3/4 and 17/18. From 20 on, the pairs put EE on the even value: 20/21, 26/27,
    /// 28/29 and 30/31. So a pair cannot be found by parity alone across the whole range.
    /// </summary>
    [Guid("951420AA-BAA1-48DC-B9D6-B0D18FBEDEC9")]
    public enum EST_IntegrationActivityDescriptions
    {
        /// <summary>
        /// This member and the next spell Onflict; keep the names exactly as they stand when
        /// referring to them.
        /// </summary>
        staticentryIntegrationActivityDescriptions_DataOnflictOverwrittenInEE = 1,
        staticentryIntegrationActivityDescriptions_DataOnflictOverwrittenInRE = 2,
        staticentryIntegrationActivityDescriptions_RecordAddedToEE = 3,
        staticentryIntegrationActivityDescriptions_RecordAddedToRE = 4,
        staticentryIntegrationActivityDescriptions_RecordLinkedToEE = 5,
        staticentryIntegrationActivityDescriptions_RecordLinkedToRE = 6,
        staticentryIntegrationActivityDescriptions_AddressAddedToEE = 7,
        staticentryIntegrationActivityDescriptions_AddressAddedToRE = 8,
        staticentryIntegrationActivityDescriptions_AddressDeletedFromEE = 9,
        staticentryIntegrationActivityDescriptions_AddressDeletedFromRE = 10,
        staticentryIntegrationActivityDescriptions_RelationshipAddedToEE = 11,
        staticentryIntegrationActivityDescriptions_RelationshipAddedToRE = 12,
        staticentryIntegrationActivityDescriptions_RelationshipDeletedFromEE = 13,
        staticentryIntegrationActivityDescriptions_RelationshipDeletedFromRE = 14,
        staticentryIntegrationActivityDescriptions_DuplicateSSNInEE = 15,
        staticentryIntegrationActivityDescriptions_DuplicateSSNInRE = 16,
        staticentryIntegrationActivityDescriptions_DuplicateIDInEE = 17,
        staticentryIntegrationActivityDescriptions_DuplicateIDInRE = 18,
        staticentryIntegrationActivityDescriptions_FuzzyDate = 19,
        staticentryIntegrationActivityDescriptions_EERecordLocked = 20,
        staticentryIntegrationActivityDescriptions_RERecordLocked = 21,
        staticentryIntegrationActivityDescriptions_Error = 22,
        staticentryIntegrationActivityDescriptions_SyncStarted = 23,
        staticentryIntegrationActivityDescriptions_SyncCompleted = 24,
        staticentryIntegrationActivityDescriptions_RecordUnLinked = 25,
        staticentryIntegrationActivityDescriptions_EERecordAlreadyLinked = 26,
        staticentryIntegrationActivityDescriptions_RERecordAlreadyLinked = 27,
        staticentryIntegrationActivityDescriptions_EEFieldNotUpdated = 28,
        staticentryIntegrationActivityDescriptions_REFieldNotUpdated = 29,
        staticentryIntegrationActivityDescriptions_RelationshipLinkedToEE = 30,
        staticentryIntegrationActivityDescriptions_RelationshipLinkedToRE = 31,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Blank is an explicit member with value 1, not the zero default.
    /// </summary>
    [Guid("CFEDD65B-4418-4D5E-B06D-199296AEF793")]
    public enum EST_IntegrationAddAsEESource
    {
        staticentryIntegrationAddAsEESource_Blank = 1,
        staticentryIntegrationAddAsEESource_Constituent = 2,
        staticentryIntegrationAddAsEESource_NonConstituent = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Same layout as EST_IntegrationAddAsEESource: Blank is 1 and two concrete sources follow as 2
    /// and 3.
    /// </summary>
    [Guid("C012AA1B-4C2D-420F-9F10-A931DE04D189")]
    public enum EST_IntegrationAddAsRESource
    {
        staticentryIntegrationAddAsRESource_Blank = 1,
        staticentryIntegrationAddAsRESource_Individual = 2,
        staticentryIntegrationAddAsRESource_Organization = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Blank (1) and None (6) are separate codes, so code that checks for no filter has to know
    /// which of the two it means.
    /// </summary>
    [Guid("05327385-CE45-4CCD-96C0-A1AAFFD73660")]
    public enum EST_IntegrationConflictFilter
    {
        staticentryIntegrationConflictFilter_Blank = 1,
        staticentryIntegrationConflictFilter_DataConflict = 2,
        staticentryIntegrationConflictFilter_MultipleSourceMatch = 3,
        staticentryIntegrationConflictFilter_MultipleTargetMatch = 4,
        staticentryIntegrationConflictFilter_MultipleAddressMatches = 5,
        staticentryIntegrationConflictFilter_None = 6,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three conflict kinds, 1 to 3; they are numbered apart from EST_IntegrationConflicts.
    /// </summary>
    [Guid("0E7EBFA2-7FD8-4024-A1D4-EE61F922FBC4")]
    public enum EST_IntegrationConflictTypes
    {
        staticentryIntegrationConflictTypeBio = 1,
        staticentryIntegrationConflictTypeAddress = 2,
        staticentryIntegrationConflictTypeMultipleAddresses = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Sequential codes 1 to 8. Member n corresponds to the member of
    /// EST_IntegrationConflictsBitMask whose value is 1 &lt;&lt; (n - 1): AddressData is 8 here and
    /// 1 &lt;&lt; 7 = 128 there.
    /// </summary>
    [Guid("EE1E4674-72C9-4A45-B718-439366D19063")]
    public enum EST_IntegrationConflicts
    {
        staticentryIntegrationConflictData = 1,
        staticentryIntegrationConflictMultipleSourceMatches = 2,
        staticentryIntegrationconflictMultipleTargetMatches = 3,
        staticentryIntegrationConflictEEMatchesMultipleREAddresses = 4,
        staticentryIntegrationConflictREMatchesMultipleEEAddresses = 5,
        staticentryIntegrationConflictEEHasUnmatchedAddresses = 6,
        staticentryIntegrationConflictREHasUnmatchedAddresses = 7,
        staticentryIntegrationConflictAddressData = 8,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Each value is a distinct power of two, so the members combine with bitwise OR and are tested
    /// with (value &amp; member) != 0. For example, Data | AddressData is 1 | 128 = 129, and all
    /// eight set give 255. The enum has no FlagsAttribute, so ToString on a combined value returns
    /// its digits, not member names.
    /// </summary>
    [Guid("4BB7B0D4-0CED-4E52-B8ED-CF519D3DFE3C")]
    public enum EST_IntegrationConflictsBitMask
    {
        /// <summary>
        /// Only this member and the lowest code of EST_IntegrationConflicts share a value (1); from
        /// here on the two numberings split.
        /// </summary>
        staticentryIntegrationConflictData_BM = 1,
        staticentryIntegrationConflictMultipleSourceMatches_BM = 2,
        staticentryIntegrationconflictMultipleTargetMatches_BM = 4,
        staticentryIntegrationConflictEEMatchesMultipleREAddresses_BM = 8,
        staticentryIntegrationConflictREMatchesMultipleEEAddresses_BM = 16,
        staticentryIntegrationConflictEEHasUnmatchedAddresses_BM = 32,
        staticentryIntegrationConflictREHasUnmatchedAddresses_BM = 64,
        staticentryIntegrationConflictAddressData_BM = 128,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Values are ordinals, not minutes: 15min is 1 and 60min is 5. Turning a member into a timer
    /// length needs an explicit mapping, not the integer value.
    /// </summary>
    [Guid("C4E45BF5-89A9-4B13-9A8A-4721F2CEE3DA")]
    public enum EST_IntegrationHostingSyncIntervals
    {
        staticentry_IntegrationHostingSyncIntervals_15min = 1,
        staticentry_IntegrationHostingSyncIntervals_20min = 2,
        staticentry_IntegrationHostingSyncIntervals_30min = 3,
        staticentry_IntegrationHostingSyncIntervals_45min = 4,
        staticentry_IntegrationHostingSyncIntervals_60min = 5,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Blank is member 1, and the four information kinds follow as 2 to 5.
    /// </summary>
    [Guid("1020BEDC-4099-4553-9B1E-CF6339103900")]
    public enum EST_IntegrationInformationType
    {
        staticentryIntegrationInformationType_Blank = 1,
        staticentryIntegrationInformationType_Biographical = 2,
        staticentryIntegrationInformationType_Education = 3,
        staticentryIntegrationInformationType_Address = 4,
        staticentryIntegrationInformationType_Relationship = 5,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Four rules, 1 to 4; UseLastUpdated (4) is the only one that names neither side.
    /// </summary>
    [Guid("446C8A65-E70A-485C-AC2A-10FDEC1FB503")]
    public enum EST_IntegrationLinkConflictRules
    {
        staticentryIntegrationLinkConflictRuleShowDetails = 1,
        staticentryIntegrationLinkConflictRuleUseEducationEdge = 2,
        staticentryIntegrationLinkConflictRuleUseRaisersEdge = 3,
        staticentryIntegrationLinkConflictRuleUseLastUpdated = 4,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three mapping kinds, 1 to 3.
    /// </summary>
    [Guid("D9A313E7-D2C5-40B7-85E0-B2E5B4F11646")]
    public enum EST_IntegrationMappingTypes
    {
        staticentry_IntegrationMappingType_Person = 1,
        staticentry_IntegrationMappingType_ApplicationEnrollment = 2,
        staticentry_IntegrationMappingType_PrimaryBusiness = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// The numbering differs from EST_IntegrationMatchStatuses: Linked is 5 here but 1 there, and
    /// Match is 6 here but 2 there. A filter value cannot be cast straight to a status; it has to
    /// be matched by name.
    /// </summary>
    [Guid("59418440-1D36-40EA-9603-9952C25525C1")]
    public enum EST_IntegrationMatchStatusFilter
    {
        staticentryIntegrationMatchStatusFilter_All = 1,
        staticentryIntegrationMatchStatusFilter_AnyMatch = 2,
        staticentryIntegrationMatchStatusFilter_AllUnMatchedRecords = 3,
        staticentryIntegrationMatchStatusFilter_AllUnlinkedRecords = 4,
        staticentryIntegrationMatchStatusFilter_Linked = 5,
        staticentryIntegrationMatchStatusFilter_Match = 6,
        staticentryIntegrationMatchStatusFilter_MultipleMatch = 7,
        staticentryIntegrationMatchStatusFilter_AcademyMatch = 8,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// NoMatches = 0 is the default, so a record whose status was never set reads as having no
    /// matches.
    /// </summary>
    [Guid("71D0F206-ADD0-4A1B-B1C8-705D628E4322")]
    public enum EST_IntegrationMatchStatuses
    {
        staticentryIntegrationMatchStatusNoMatches = 0,
        staticentryIntegrationMatchStatusLinked = 1,
        staticentryIntegrationMatchStatusMatch = 2,
        staticentryIntegrationMatchStatusPartialMatch = 3,
        staticentryIntegrationMatchStatusAcademyMatch = 4,
        staticentryIntegrationMatchStatusMultipleMatches = 5,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Plain codes 1 to 5, not Exception types. Raising them as errors needs separate handling.
    /// </summary>
    [Guid("B70A392E-6264-4ED1-9F3F-77F7FA433EFF")]
    public enum EST_IntegrationProcessExceptions
    {
        staticentryIntegrationProcessExceptions_RENotFound = 1,
        staticentryIntegrationProcessExceptions_EENotFound = 2,
        staticentryIntegrationProcessExceptions_ProcessCurrentlyRunning = 3,
        staticentryIntegrationProcessExceptions_InvalidREVersion = 4,
        staticentryIntegrationProcessExceptions_InvalidEEVersion = 5,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three products, 1 to 3.
    /// </summary>
    [Guid("D9D44260-9D48-40DA-A534-B4B97C63E1D0")]
    public enum EST_IntegrationProducts
    {
        staticentryIntegrationProductEducationEdge = 1,
        staticentryIntegrationProductRaisersEdge = 2,
        staticentryIntegrationProductStudentBilling = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Constituent 1 and NonConstituent 2; these numbers match REConstituent and RENonConstituent
    /// in EST_IntegrationRecordType.
    /// </summary>
    [Guid("574B27E7-B426-42B1-A5C0-14F71761BEEB")]
    public enum EST_IntegrationREFilterRecordTypes
    {
        staticentryIntegrationREFilterRecordTypes_Constituent = 1,
        staticentryIntegrationREFilterRecordTypes_NonConstituent = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Constituent records take 1 and 2 and non-constituent records take 3 and 4. Within each pair
    /// the individual is odd and the organization is even, so value % 2 == 1 marks an individual.
    /// </summary>
    [Guid("34CB627A-4AF0-438A-B6CF-609C2D3AE1EF")]
    public enum EST_IntegrationRERecordTypes
    {
        staticentryIntegrationRERecordTypeConstitInd = 1,
        staticentryIntegrationRERecordTypeConstitOrg = 2,
        staticentryIntegrationRERecordTypeNonConstitInd = 3,
        staticentryIntegrationRERecordTypeNonConstitOrg = 4,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Eight record kinds. Values 1 and 2 line up with EST_IntegrationREFilterRecordTypes; values 3
    /// to 8 have no counterpart there.
    /// </summary>
    [Guid("03B03554-364A-440E-9B9E-BACEA823B8A9")]
    public enum EST_IntegrationRecordType
    {
        staticentryIntegrationRecordType_REConstituent = 1,
        staticentryIntegrationRecordType_RENonConstituent = 2,
        staticentryIntegrationRecordType_EEStudent = 3,
        staticentryIntegrationRecordType_EEApplicant = 4,
        staticentryIntegrationRecordType_EEFaculty = 5,
        staticentryIntegrationRecordType_EEIndividual = 6,
        staticentryIntegrationRecordType_Organization = 7,
        staticentryIntegrationRecordType_EEStudentApplicant = 8,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Both = 3 is ForJournal | ForStatementInfo (1 | 2). So (value &amp; ForJournal) != 0 is true
    /// for ForJournal and for Both, but false for ForStatementInfo.
    /// </summary>
    [Guid("EF92DBE7-0F84-4A2E-8C1D-029ED4EF47F0")]
    public enum EST_JournalRefProcessMask
    {
        staticentry_JournalRefProcessMask_ForJournal = 1,
        staticentry_JournalRefProcessMask_ForStatementInfo = 2,
        staticentry_JournalRefProcessMask_Both = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Ten letter kinds numbered 1 to 10 in declaration order.
    /// </summary>
    [Guid("5D78BED6-E1F6-43F5-809B-537561FB3F6F")]
    public enum EST_LetterTypes
    {
        staticentry_LetterTypes_Action = 1,
        staticentry_LetterTypes_Attendance = 2,
        staticentry_LetterTypes_Conduct = 3,
        staticentry_LetterTypes_Faculty = 4,
        staticentry_LetterTypes_FinancialAid = 5,
        staticentry_LetterTypes_Individual = 6,
        staticentry_LetterTypes_Organization = 7,
        staticentry_LetterTypes_Student = 8,
        staticentry_LetterTypes_Applicant = 9,
        staticentry_LetterTypes_Checklist = 10,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Starts at 0, so DDMMMMYYYY is the default. The members are codes, not .NET format strings,
    /// so they need mapping before they are passed to ToString.
    /// </summary>
    [Guid("7F3A66D5-340E-4F9B-B890-59086359BABF")]
    public enum EST_LongDateFmt
    {
        staticentry_LongDateFmt_DDMMMMYYYY = 0,
        staticentry_LongDateFmt_MMMMDDYYYY = 1,
        staticentry_LongDateFmt_DDDDDDMMMMYYYY = 2,
        staticentry_LongDateFmt_DDDDMMMMDDYYYY = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Eight character kinds from 1 to 8; Blank is 1, so an unset 0 is not Blank.
    /// </summary>
    [Guid("DA5347F0-F326-11D4-9218-00C04F37D1AC")]
    public enum EST_MICRFieldCharType
    {
        staticentry_MICRFieldCharType_Blank = 1,
        staticentry_MICRFieldCharType_CheckNumber = 2,
        staticentry_MICRFieldCharType_AccountNumber = 3,
        staticentry_MICRFieldCharType_OnUsSymbol = 4,
        staticentry_MICRFieldCharType_Routing = 5,
        staticentry_MICRFieldCharType_Transit = 6,
        staticentry_MICRFieldCharType_Dash = 7,
        staticentry_MICRFieldCharType_UserDefined = 8,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Three field kinds, 1 to 3.
    /// </summary>
    [Guid("6B19CE60-F179-11D4-9214-00C04F37D1AC")]
    public enum EST_MICRFieldType
    {
        staticentry_MICRFieldType_Auxiliary = 1,
        staticentry_MICRFieldType_Routing = 2,
        staticentry_MICRFieldType_OnUs = 3,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Check 1 and Bank 2.
    /// </summary>
    [Guid("BF271700-F142-11D4-9214-00C04F37D1AC")]
    public enum EST_MICRType
    {
        staticentry_MICRType_Check = 1,
        staticentry_MICRType_Bank = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Two payment kinds, 1 and 2.
    /// </summary>
    [Guid("F52B401E-A844-4C94-A55A-B177B011C193")]
    public enum EST_MiscPaymentTypes
    {
        staticentry_MiscPaymentType_MiscellaneousPayment = 1,
        staticentry_MiscPaymentType_REGift = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// MMMM = 0 is the default, so a format left unset uses the full month form.
    /// </summary>
    [Guid("1692EE71-841E-11D4-A6D6-00B0D029A7DD")]
    public enum EST_MonthFMT
    {
        staticentryMMMM = 0,
        staticentryMM = 1,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Values equal calendar month numbers, so (EST_Months)date.Month gives the matching member;
    /// for example, a date in March has Month 3, which is staticentryMonthMarch.
    /// </summary>
    [Guid("04DB2DDA-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_Months
    {
        staticentryMonthJanuary = 1,
        staticentryMonthFebruary = 2,
        staticentryMonthMarch = 3,
        staticentryMonthApril = 4,
        staticentryMonthMay = 5,
        staticentryMonthJune = 6,
        staticentryMonthJuly = 7,
        staticentryMonthAugust = 8,
        staticentryMonthSeptember = 9,
        staticentryMonthOctober = 10,
        staticentryMonthNovember = 11,
        staticentryMonthDecember = 12,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Each value equals its digit count, so (int)member can be passed directly as a decimals
    /// argument: staticentry_NumDigitsAfterDecimal2 gives 2. The default 0 means no digits.
    /// </summary>
    [Guid("057417C1-A5DA-11D4-A6A2-00C04F37A983")]
    public enum EST_NumDigitsAfterDecimal
    {
        staticentry_NumDigitsAfterDecimal0 = 0,
        staticentry_NumDigitsAfterDecimal1 = 1,
        staticentry_NumDigitsAfterDecimal2 = 2,
        staticentry_NumDigitsAfterDecimal3 = 3,
        staticentry_NumDigitsAfterDecimal4 = 4,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Yes is 0, the default, so an unset field reads as offered.
    /// </summary>
    [Guid("78D122C0-6EDF-46F1-AC8F-16BD8EEA34C4")]
    public enum EST_OfferedYesNo
    {
        staticentryCourseOfferedYes = 0,
        /// <summary>
        /// A negative value, so code that treats only positive integers as valid members will
        /// reject No.
        /// </summary>
        staticentryCourseOfferedNo = -1,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Student 1 and Course 2.
    /// </summary>
    [Guid("E01F2512-AAFD-460C-B6B2-0463FF8DA083")]
    public enum EST_OnlineReqViewBy
    {
        staticentry_EAOnlineReqViewBy_Student = 1,
        staticentry_EAOnlineReqViewBy_Course = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Ascending 1 and Descending 2; an unset 0 names neither direction.
    /// </summary>
    [Guid("E2033092-F171-11D4-A75A-00C04F5C88E4")]
    public enum EST_OrderBy
    {
        staticentry_OrderBy_Ascending = 1,
        staticentry_OrderBy_Descending = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Four amount kinds; NoAmount is 1, not 0.
    /// </summary>
    [Guid("DE1B19E4-53F8-4DF4-9FE1-AF08A8C4CFDB")]
    public enum EST_PY7AAmountType
    {
        staticentry_PY7AAmountType_NoAmount = 1,
        staticentry_PY7AAmountType_TotalAmount = 2,
        staticentry_PY7AAmountType_AmountPerPeriod = 3,
        staticentry_PY7AAmountType_VariableAmount = 4,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// Two period bases, 1 and 2.
    /// </summary>
    [Guid("16AF7895-D2DC-4E58-AF70-B13DB65246DF")]
    public enum EST_PY7APInvoicePeriodType
    {
        staticentry_PY7APInvoicePeriodType_EndDate = 1,
        staticentry_PY7APInvoicePeriodType_PaymentDate = 2,
    }
    #endregion

    #region DEValueConstants Constants
    /// <summary>
    /// The three relative choices are consecutive, so the day offset from today is value - 3:
    /// Yesterday 2 gives -1, Today 3 gives 0 and Tomorrow 4 gives +1. SpecificDate (1) and
    /// TransDate (5) fall outside that formula.
    /// </summary>
    [Guid("7736B6D4-4F45-4AC1-9ACC-6CA3F3DCE33C")]
    public enum EST_PY7APInvoicesDueDate
    {
        staticentry_PY7APInvoicesDueDate_SpecificDate = 1,
        staticentry_PY7APInvoicesDueDate_Yesterday = 2,
        staticentry_PY7APInvoicesDueDate_Today = 3,
        staticentry_PY7APInvoicesDueDate_Tomorrow = 4,
        staticentry_PY7APInvoicesDueDate_TransDate = 5,
    }
    #endregion
}
