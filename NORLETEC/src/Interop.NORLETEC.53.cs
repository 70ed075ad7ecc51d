/*
 * Declares int-backed enumerations that name option choices, legend entries, field numbers, rule
 * numbers and status codes. Each one is pinned to a fixed COM identity through GuidAttribute, so
 * it keeps the same identity in an exported type library. The types hold no state and call
 * nothing: callers pass or store the plain integer, so each member's number, not its name, is what
 * other code depends on. Some types and members also carry TypeLibType or TypeLibVar flags that
 * hide them in a type library view. Most enums number from 0 or 1, but a few use gaps, negative
 * numbers or distinct bits.
 */
namespace NORLETEC {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Zero is Default, so an unset value means Default. FileSpecified is 1 here, but the JE batch
    /// and JE post file-type enums put Ask at 1 and FileSpecified at 2. Copying an integer from
    /// either of those into this type therefore turns their Ask into FileSpecified, and turns their
    /// FileSpecified into 2, which this enum does not name.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5010BEA5-3A72-4F91-AD5A-DF6954B1A023")]
    public enum eChoices_CP_RepParamFileType {
        choice_PrepaymentRepParamFileType_Default = 0,
        choice_PrepaymentRepParamFileType_FileSpecified = 1,
    }
    
    /// <summary>
    /// Amount is 0, so a field of this type that is never assigned reads as Amount rather than
    /// Percent.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("24817C79-BB1C-4E7B-A44B-0DE0CCBE1829")]
    public enum eChoices_Amount_Percent {
        choice_Amount = 0,
        choice_Percent = 1,
    }
    
    /// <summary>
    /// Numbering starts at 1, so the default value 0 names no member, and Enum.IsDefined returns
    /// false for it.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("831AA376-EE77-443B-A8C3-042DB2AC81D5")]
    public enum eCSBPALegendItems {
        CSBPALegendItemsStatus = 1,
        CSBPALegendItemsPrint_status = 2,
        CSBPALegendItemsMiscellanous_entries = 3,
    }
    
    /// <summary>
    /// The numbers are sequential, not separate bits, so they cannot be combined. For example,
    /// cpiCanLoad | cpiCanAdd is 1 | 2 = 3, which is the same value as cpiCanDel.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("406E2BA3-8B92-4B36-922B-2CE563B0ED9A")]
    public enum eCheckPermissionInfo {
        cpiCanLoad = 1,
        cpiCanAdd = 2,
        cpiCanDel = 3,
        cpiCanSave = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("41E1F526-FE8B-48AD-AB65-3353A8B8377E")]
    public enum eChoices_AcctActDefDisplay {
        choice_Act_Budg = 0,
        choice_Comparative = 1,
        choice_DebitCredit = 2,
    }
    
    /// <summary>
    /// Four views numbered 0 to 3 without gaps; Account is 0 and so is the default.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("79843820-5DCA-40BE-B946-6D20B852CDD5")]
    public enum eChoices_BM_DefView {
        choice_Account = 0,
        choice_Project = 1,
        choice_NewAccount = 2,
        choice_Grant = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("552EF25F-7242-4D6B-AD68-BE0196507144")]
    public enum eChoices_BM_DistributeToProjects {
        choice_BM_DistToProj_KeepPercent = 0,
        choice_BM_DistToProj_LeaveAmount = 1,
    }
    
    /// <summary>
    /// Seven sort keys numbered 0 through 6 with no gaps, so any valid value passes the range test
    /// 0 &lt;= value &lt;= 6.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("01155343-33ED-472E-B030-58087430B388")]
    public enum eChoices_BRSortBy {
        choice_Sort_Tran_Number = 0,
        choice_Sort_Acct_Number = 1,
        choice_Sort_Post_Date = 2,
        choice_Sort_Amount = 3,
        choice_Sort_Journal = 4,
        choice_Sort_Journal_Ref = 5,
        choice_Sort_Project_ID = 6,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("27CD30AC-6F71-4627-A159-84C93A06C644")]
    public enum eChoices_Deb_Cred_Source_Selection {
        choice_Debit_Credit = 0,
        choice_Source_Doc = 1,
    }
    
    /// <summary>
    /// Both has its own number and is not built from the other two. Actual is 0, so Actual |
    /// Encumbrance gives 1, which is Encumbrance, not Both.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5CCEFCE0-41AF-4D7C-A765-DD362958D753")]
    public enum eChoices_DefActivityType {
        choice_Actual = 0,
        choice_Encumbrance = 1,
        choice_Both = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("5D809D40-DC3C-4F2E-B93E-57624681D87F")]
    public enum eChoices_DefBalanceDisplay {
        choice_Net_Change = 0,
        choice_Ending_Balance = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("EF1B1276-D895-4D47-B27D-0CEE5027BB7A")]
    public enum eChoices_Detail_Or_Summary {
        choice_Display_Details = 0,
        choice_Summarize = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("38E31214-CC30-4396-AA51-9FCCC769C5AD")]
    public enum eChoices_GrantActTabDefDates {
        choice_CurrentFiscalYear = 0,
        choice_AllDefinedFiscalYears = 1,
    }
    
    /// <summary>
    /// Starts at 1 with no zero member, so a default-initialized value of this type matches neither
    /// display choice.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6920A5A4-C5B4-4F27-98E8-7195334063A0")]
    public enum eChoices_GrantActTabDefDisplay {
        choice_Project_And_Tran_Seperately = 1,
        choice_Project_And_Tran_Combine = 2,
    }
    
    /// <summary>
    /// Both members are negative, so the default value 0 matches neither of them.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("1251C98C-35DA-43DB-A5DF-AC3A63B2E2EA")]
    public enum eChoices_GranteTotalActualExpenseExtras {
        choice_IncludeProjectExpense = -3,
        choice_DoNotIncludeProjectExpense = -2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("4D2197F3-D9BE-408C-BEED-6973CB2E507B")]
    public enum eChoices_JE_Batch_Defaults {
        choice_Field_Using_F2 = 0,
        choice_Row_Using_Cursor = 1,
    }
    
    /// <summary>
    /// Uses the same numbers in the same order as the JE post file-type enum, so an integer moved
    /// between these two types keeps its meaning.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6A8B6201-E20B-4145-84B4-9A4B474C8BD7")]
    public enum eChoices_JE_Batch_RepParamFileType {
        choice_RepParamFileType_Default = 0,
        choice_RepParamFileType_Ask = 1,
        choice_RepParamFileType_FileSpecified = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("7052BE66-CA1E-4641-8DB0-D91000AB8F74")]
    public enum eChoices_JE_Batch_ReportType {
        choice_ReportType_Detail = 0,
        choice_ReportType_Summary = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("050BEE4A-EA93-45C9-AC7B-A7EF7D6518A2")]
    public enum eChoices_JE_DefTab {
        choice_Distribution = 0,
        choice_Attributes = 1,
        choice_Notes = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B867BE17-CBD1-41A8-A0B3-E76B26BD4296")]
    public enum eChoices_JE_PBocValidate {
        choice_Row_By_Row = 0,
        choice_When_Saving = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("6B93A942-4107-4619-B562-4CD782223211")]
    public enum eChoices_JE_Post_PrintPreviewPostRep {
        choice_PostPrintPostRep = 0,
        choice_PostPreviewPostRep = 1,
    }
    
    /// <summary>
    /// Ask is 1 and FileSpecified is 2, the same as the JE batch file-type enum and unlike the
    /// prepayment one, where FileSpecified is 1.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("1758132D-099E-4E7A-BEF2-23A8C3C34B74")]
    public enum eChoices_JE_Post_RepParamFileType {
        choice_PostRepParamFileType_Default = 0,
        choice_PostRepParamFileType_Ask = 1,
        choice_PostRepParamFileType_FileSpecified = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("1CC463E8-A8F8-42F2-B0E0-5BAA6D0946DB")]
    public enum eChoices_JE_Post_ValidateAndOrPost {
        choice_PostValidateAndPost = 0,
        choice_PostValidateOnly = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("6FA5E815-8F55-46F8-9DFF-10A97779D639")]
    public enum eChoices_Print_Orientation {
        choice_Portrait = 0,
        choice_Landscape = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("8853CDA3-1627-43F9-AE76-794F22E08003")]
    public enum eChoices_ProjActDefDisplay {
        choice_Balance_And_Income = 0,
        choice_Income_Only = 1,
    }
    
    /// <summary>
    /// Ascending is 0, so an unset sort order reads as ascending.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("18A7D84C-14C3-4E4D-81E4-4A17DDCFEDDC")]
    public enum eChoices_SortOrder {
        choice_Asc = 0,
        choice_Dsc = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("5BE6F7C1-372D-41BB-9A41-95269F6BADF8")]
    public enum eChoices_TabRefresh {
        choice_Auto_Refresh = 0,
        choice_On_Demand = 1,
    }
    
    /// <summary>
    /// Three levels numbered 0 to 2. Zero means no automatic update, so that is what an unset value
    /// selects.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("DADE0AB6-DB7B-44CE-93B9-1F40907B1339")]
    public enum eChoices_UpdateAcctBudgets {
        choice_Do_Not_Auto = 0,
        choice_Display_Warning = 1,
        choice_Auto_Update = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B3B94E90-90CC-4BC4-8CE7-77322E79B60D")]
    public enum eChoices_Variance_Def {
        choice_Fav_UnFav = 0,
        choice_Variance = 1,
    }
    
    /// <summary>
    /// Field numbers 1 through 7 with no gaps; 0 is not a field.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4C11491C-7059-42F1-82F4-9FC2C026A390")]
    public enum eConditionalMergeDocsFields {
        ConditionalMergeDocs_fld_ConditionalMergeDocsID = 1,
        ConditionalMergeDocs_fld_Description = 2,
        ConditionalMergeDocs_fld_ExportID = 3,
        ConditionalMergeDocs_fld_Operator = 4,
        ConditionalMergeDocs_fld_Condition = 5,
        ConditionalMergeDocs_fld_Sequence = 6,
        ConditionalMergeDocs_fld_MergeDocFile = 7,
    }
    
    /// <summary>
    /// Only one rule is defined, and it is numbered 1.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("285AC3A6-3A97-4806-8490-B78D9C04EEFD")]
    public enum eConditionalMergeDocsRules {
        ConditionalMergeDocs_rul_DescUnique = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("1F36D449-BAE5-47C3-BFD9-4016F410E846")]
    public enum eCreatePaymentsLegendItems {
        CreatePaymentsLegendItemsInvoice = 1,
        CreatePaymentsLegendItemsOneTimeCheck = 2,
    }
    
    /// <summary>
    /// Each check is its own bit (1, 2, 4, 8), so checks combine with |. For example, MissingFields
    /// | InvalidRules is 5, and (value &amp; InvalidRules) != 0 tests for one check. ValidateAll is
    /// 65535, all sixteen low bits set, so it includes all four checks and every other bit below
    /// 65536. The type has no FlagsAttribute, so calling ToString on 5 prints "5" rather than
    /// member names.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4E75326D-FFF4-462D-8CCE-A1FFC3A6A0FE")]
    public enum eCustomValidationTypes {
        CustomValidate_MissingFields = 1,
        CustomValidate_InvalidFields = 2,
        CustomValidate_InvalidRules = 4,
        CustomValidate_InvalidWarningRules = 8,
        CustomValidate_ValidateAll = 65535,
    }
    
    /// <summary>
    /// Four filter kinds numbered 1 to 4; the values are sequential, not bits.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2EADFA6A-8D83-408A-B2D8-EB1676221194")]
    public enum eDataFilterCustomTypes {
        CUSTOMFILTERTYPE_CUSTOMWHERE = 1,
        CUSTOMFILTERTYPE_CUSTOMORDERBY = 2,
        CUSTOMFILTERTYPE_CUSTOMFROM = 3,
        CUSTOMFILTERTYPE_QUERYID = 4,
    }
    
    /// <summary>
    /// Three rule numbers, 1 to 3, with no zero member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("368B528B-CD02-46AC-8B8F-6D281E20AA5A")]
    public enum eDefaultPayers_rules {
        DefaultPayers_rul_PrimaryMustBeUnique = 1,
        DefaultPayers_rul_PrimaryMustTotal100Percent = 2,
        DefaultPayers_rul_ExceptionsMustTotal100Percent = 3,
    }
    
    /// <summary>
    /// NotSet is 0, so a default-initialized value reads as not set. Set is -1 and ReSet is 1, so
    /// the two set states have opposite signs around the unset one.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("110335E0-F647-4B50-A1F4-34258ECD74A6")]
    public enum eDeferredLockStatus {
        eDeferredLockStatus_Set = -1,
        eDeferredLockStatus_NotSet = 0,
        eDeferredLockStatus_ReSet = 1,
    }
    
    /// <summary>
    /// Ten path kinds numbered 0 through 9 with no gaps, so each value can index a ten-element
    /// array directly.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D9A57067-1C62-11D4-BED6-00E0290ECEF9")]
    public enum eBBPaths {
        eBBPath_EXE = 0,
        eBBPath_DLL = 1,
        eBBPath_AXDOC = 2,
        eBBPath_HTML = 3,
        eBBPath_IMAGE = 4,
        eBBPath_REPORTS = 5,
        eBBPath_SYS = 6,
        eBBPath_TEMP = 7,
        eBBPath_HELP = 8,
        eBBPath_PLUGINS = 9,
    }
    
    /// <summary>
    /// The value 16 is TypeLibTypeFlags.FHidden, which marks this enum as hidden in a type library
    /// view. Its field numbers run from 1 to 6.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A9C775A6-3AB7-42C2-BFBE-44CD7933E723")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum eFAST1099DISTRIBUTIONSFields {
        FAST1099DISTRIBUTIONS_fld_FAST1099DISTRIBUTIONS7ID = 1,
        FAST1099DISTRIBUTIONS_fld_PARENTID = 2,
        FAST1099DISTRIBUTIONS_fld_BOXNUMBER = 3,
        FAST1099DISTRIBUTIONS_fld_AP7STATEIDNUMSID = 4,
        FAST1099DISTRIBUTIONS_fld_AMOUNT = 5,
        FAST1099DISTRIBUTIONS_fld_PERCENT = 6,
    }
    
    /// <summary>
    /// Carries the same hidden flag, 16, as the distribution field enum; it has two rule numbers, 1
    /// and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("05C755C2-5189-4DB6-81C7-CBC92FE5D632")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum eFAST1099DistributionRules {
        FAST1099Distribution_rul_StateApplicableToBox = 1,
        FAST1099Distribution_rul_StateRequiredForBox16 = 2,
    }
    
    /// <summary>
    /// Two handling choices numbered 1 and 2; the values are distinct but not bits.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("67105BC4-3ABA-4DD6-85E8-37464FD81856")]
    public enum eFastFieldSpecialHandle {
        FastFieldSpecialHandle_ExcludeGLDistField = 1,
        FastFieldSpecialHandle_ExcludeGLMiscField = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("415E7285-D35B-4FE7-8681-E63541FB2C6A")]
    public enum eFastListItems {
        fplGeneralFastOptions = 1,
        fplProcessingFastOptions = 2,
    }
    
    /// <summary>
    /// The type carries the hidden flag 16, and each member also carries TypeLibVar 64, which is
    /// TypeLibVarFlags.FHidden. The type and every member are therefore hidden, and the values run
    /// from 1 to 6.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B884A9FD-5066-43A5-9ED4-7664B58EB510")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum eFenestraItems {
        
        /// <summary>
        /// Hiding is set member by member, so a new member added without this attribute would be
        /// visible in a type library view while the others stay hidden.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        Fenestra_FAGenTranOverRideBulkValidation = 1,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        Fenestra_GLApplyTranDefaultstoCreatedInterfundTrans = 2,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        Fenestra_Company_InitForLoad = 3,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        Fenestra_FAWebLogging = 4,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        Fenestra_GLDefaultJournal = 5,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        Fenestra_AdjustmentID = 6,
    }
    
    /// <summary>
    /// Status is 1 and print status is 2 here, while the CARRE legend enum gives Status 2 and print
    /// status 3. The same integer therefore means different entries in the two types.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("CA4061B9-C1BF-40A7-9982-C74A59A01362")]
    public enum eCARPALegendItems {
        CARPALegendItemsStatus = 1,
        CARPALegendItemsPrint_status = 2,
        CARPALegendItemsMiscellanous_entries = 3,
    }
    
    /// <summary>
    /// Item status takes 1, which moves Status and print status one step higher than in the CARPA
    /// legend enum.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D87A7145-2119-4814-92AF-25647FDB8FFA")]
    public enum eCARRELegendItems {
        CARRELegendItemsItem_status = 1,
        CARRELegendItemsStatus = 2,
        CARRELegendItemsPrint_status = 3,
    }
    
    /// <summary>
    /// Three actions numbered 1 to 3; the default value 0 names none of them.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FAC4F5BB-8F14-4AF5-BD4B-A67C3115A36C")]
    public enum eChildActions {
        ChildActionNew = 1,
        ChildActionOpen = 2,
        ChildActionDelete = 3,
    }
    
    /// <summary>
    /// Field numbers run from 1 through 55 with no gaps, so the next free number is 56.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("363156BA-C195-4E8D-AD60-D2E7B0EB1238")]
    public enum eEAACTIONFields {
        eaACTIONS_fld_ACTIONSID = 1,
        eaACTIONS_fld_PARENTID = 2,
        eaACTIONS_fld_ACTIONSTATUS = 3,
        eaACTIONS_fld_ACTIONTYPE = 4,
        eaACTIONS_fld_ACTIONDATE = 5,
        eaACTIONS_fld_ACTIONTIME = 6,
        eaACTIONS_fld_ASSIGNEDTOID = 7,
        eaACTIONS_fld_PRIORITY = 8,
        eaACTIONS_fld_ACTIONCOMPLETED = 9,
        eaACTIONS_fld_DATECOMPLETED = 10,
        eaACTIONS_fld_AUTOREMIND = 11,
        eaACTIONS_fld_REMINDUSERID = 12,
        eaACTIONS_fld_REMINDNUMUNITS = 13,
        eaACTIONS_fld_REMINDUNITTYPE = 14,
        eaACTIONS_fld_DESCRIPTION = 15,
        eaACTIONS_fld_ADDEDBYID = 16,
        eaACTIONS_fld_DATEADDED = 17,
        eaACTIONS_fld_LASTCHANGEDBYID = 18,
        eaACTIONS_fld_DATECHANGED = 19,
        eaACTIONS_fld_IMPORTID = 20,
        eaACTIONS_fld_SYSGENERALINFOID = 21,
        eaACTIONS_fld_SCHOOLSID = 22,
        eaACTIONS_fld_RECORDTYPE = 23,
        eaACTIONS_fld_CONTACTID = 24,
        eaACTIONS_fld_ENDDATE = 25,
        eaACTIONS_fld_ENDTIME = 26,
        eaACTIONS_fld_ACTIONLETTERID = 27,
        eaACTIONS_fld_ASSIGNEDTOTYPE = 28,
        eaACTIONS_fld_LOCATIONID = 29,
        eaACTIONS_fld_ACTIONLETTERSENT = 30,
        eaACTIONS_fld_ACTIONLETTERSENTDATE = 31,
        eaACTIONS_fld_CHANGESTATUS = 32,
        eaACTIONS_fld_CHANGESTATUSID = 33,
        eaACTIONS_fld_STATUSATSTARTID = 34,
        eaACTIONS_fld_STATUSDATEID = 35,
        eaACTIONS_fld_NOTES = 36,
        eaACTIONS_fld_STATUSREASON = 37,
        eaACTIONS_fld_MARKCHECKLISTITEM = 38,
        eaACTIONS_fld_MARKCHECKLISTITEMOPTION = 39,
        eaACTIONS_fld_ASSIGNEDTONAME = 40,
        eaACTIONS_fld_ASSIGNEDTODISPLAYTYPE = 41,
        eaACTIONS_fld_PARENTUSERDEFINEDID = 42,
        eaACTIONS_fld_PARENTOBJECTDESCRIPTION = 43,
        eaACTIONS_fld_PARENTRECORDDESCRIPTION = 44,
        eaACTIONS_fld_CHECKLISTITEM = 45,
        eaACTIONS_fld_FROMTRACK = 46,
        eaACTIONS_fld_FROMTRACKDESCRIPTION = 47,
        eaACTIONS_fld_ASSIGNEDTOTYPE_STE = 48,
        eaACTIONS_fld_ACTIONFORIMPORTID = 49,
        /// <summary>
        /// The member names change case from here on, but the values continue from 49 without a
        /// break.
        /// </summary>
        EAACTIONS_FLD_LETTERSID = 50,
        EAACTIONS_FLD_WORDDOC = 51,
        EAACTIONS_FLD_WORDDOCTEXT = 52,
        EAACTIONS_FLD_WORDDOCNAME = 53,
        EAACTIONS_FLD_CONTACTFOR = 54,
        EAACTIONS_FLD_FIRSTCONTACT = 55,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("9CD92E64-E49A-49FF-BDE7-79E3B994DC05")]
    public enum eEAFacultyLegendItems {
        EAFacultyLegendItem_TabData = 1,
    }
    
    /// <summary>
    /// TimeOnly is 1, PeriodOnly 2 and Both 3, so Both equals TimeOnly | PeriodOnly (1 | 2 = 3).
    /// The student schedule enum uses the same numbers.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("7D09FFDF-CB18-4C3C-B34E-A374778407DC")]
    public enum eEAFacultyStaffPrefsSchedTabClasses {
        EAFacultyStaffPrefsSchedTabClasses_TimeOnly = 1,
        EAFacultyStaffPrefsSchedTabClasses_PeriodOnly = 2,
        EAFacultyStaffPrefsSchedTabClasses_Both = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("89223738-5B7A-4F94-9A70-F59925F93800")]
    public enum eEAFacultyTabDataLegendItems {
        EAFacultyTabDataLegendItem_DataExists = 1,
        EAFacultyTabDataLegendItem_EmergencyParent = 2,
    }
    
    /// <summary>
    /// Detail is 1 and Summary is 2; zero is not a member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0DB89C5A-584A-4302-B505-4E8511B2A61D")]
    public enum eEAStudentPrefsDefaultAttendanceView {
        EAStudentPrefsDefaultAttendanceView_Detail = 1,
        EAStudentPrefsDefaultAttendanceView_Summary = 2,
    }
    
    /// <summary>
    /// Four grade views numbered 1 to 4 in sequence.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5B536E03-7983-407C-AEE9-20F08C172346")]
    public enum eEAStudentPrefsDefaultGradesView {
        EAStudentPrefsDefaultGradesView_GradesSkills = 1,
        EAStudentPrefsDefaultGradesView_GPA = 2,
        EAStudentPrefsDefaultGradesView_Performance = 3,
        EAStudentPrefsDefaultGradesView_Ranking = 4,
    }
    
    /// <summary>
    /// Matches the faculty schedule enum value for value, so an integer moved between the two types
    /// keeps its meaning.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5C390C53-255D-4B8E-9553-DBCA797EBB8C")]
    public enum eEAStudentPrefsSchedTabClasses {
        EAStudentPrefsSchedTabClasses_TimeOnly = 1,
        EAStudentPrefsSchedTabClasses_PeriodOnly = 2,
        EAStudentPrefsSchedTabClasses_Both = 3,
    }
    
    /// <summary>
    /// Three outcomes numbered 1 to 3; 0 is not a member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F0209CEA-A264-42C2-B9FB-5F1712361873")]
    public enum eExceedTargetActions {
        ExceedTargetAction_Yes = 1,
        ExceedTargetAction_No = 2,
        ExceedTargetAction_Waitlist = 3,
    }
    
    /// <summary>
    /// Export field numbers 1 through 25 with no gaps.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("72BEDED0-F102-4EE6-BD05-5BE10F64751D")]
    public enum eEXPORTFields {
        EXPORT_fld_EXPORTID = 1,
        EXPORT_fld_NAME = 2,
        EXPORT_fld_DESCRIPTION = 3,
        EXPORT_fld_SYSTEMMASK = 4,
        EXPORT_fld_DATEADDED = 5,
        EXPORT_fld_ADDEDBYID = 6,
        EXPORT_fld_DATECHANGED = 7,
        EXPORT_fld_LASTCHANGEDBYID = 8,
        EXPORT_fld_LASTRUNBYID = 9,
        EXPORT_fld_DATELASTRUN = 10,
        EXPORT_fld_FILEFORMAT = 11,
        EXPORT_fld_FILNAME = 12,
        EXPORT_fld_INCLUDEHEADER = 13,
        EXPORT_fld_EXPORTTYPE = 14,
        EXPORT_fld_CONTROLREPORT = 15,
        EXPORT_fld_EXPORTSTYLE = 16,
        EXPORT_fld_OTHERSMAYRUN = 17,
        EXPORT_fld_OTHERSMAYCHANGE = 18,
        EXPORT_fld_CHRSEP = 19,
        EXPORT_fld_CHRQUOTE = 20,
        EXPORT_fld_VBAMACRO = 21,
        EXPORT_fld_CONTROLREPORT_PREVPRINT = 22,
        EXPORT_fld_WORDMERGEFILE = 23,
        EXPORT_fld_COMPANYID = 24,
        EXPORT_fld_CONDITIONALMERGEFIELD = 25,
    }
    
    /// <summary>
    /// Two reasons, 1 and 2, that block a deletion.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("EE26EE8E-3DE0-4CF9-9B10-E5AC4B12093B")]
    public enum eExportDeletionRules {
        Export_deleterul_NoRightsToModify = 1,
        Export_deleterul_UsedForCustomReport = 2,
    }
    
    /// <summary>
    /// Eight rule numbers, 1 to 8, in sequence.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("29DCF3C6-5422-4C11-906C-1164ECE2352B")]
    public enum eExportRules {
        Export_rul_NameMustBeUnique = 1,
        Export_rul_NoPermissionToModify = 2,
        Export_rul_AtLeastOneField = 3,
        Export_rul_SeparateRowNotAvailable = 4,
        Export_rul_SingleRowNotAvailable = 5,
        Export_rul_MaxFieldsExceeded = 6,
        Export_rul_WordMergeMaxFieldsExceeded = 7,
        Export_rul_ExcelMaxFieldsExceeded = 8,
    }
    
    /// <summary>
    /// Starts at 18, directly after the first block of person field numbers, and ends at 22.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2A881833-E19F-4C56-B013-08CF8AF29D5F")]
    public enum eIntegrationAppEnrollFields {
        Int_AppEnroll_ClassOf = 18,
        Int_AppEnroll_Entered = 19,
        Int_AppEnroll_DateGraduated = 20,
        Int_AppEnroll_DateLeft = 21,
        Int_AppEnroll_Status = 22,
    }
    
    /// <summary>
    /// Person fields use 1 to 17 and then 31 and 32. Numbers 18 to 30 belong to the app-enroll and
    /// primary-business enums, so the three types together use each number from 1 to 32 exactly
    /// once. Because of this, a bare int identifies one field across all three.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("913FC4CA-71E7-4455-A117-B323B215E736")]
    public enum eIntegrationPersonFields {
        Int_Person_Address = 1,
        Int_Person_BirthDate = 2,
        Int_Person_Deceased = 3,
        Int_Person_Ethnicity = 4,
        Int_Person_FirstName = 5,
        Int_Person_Gender = 6,
        Int_Person_LastName = 7,
        Int_Person_MaidenName = 8,
        Int_Person_NickName = 9,
        Int_Person_Phones = 10,
        Int_Person_RelationshipNotes = 11,
        Int_Person_Religion = 12,
        Int_Person_SSN = 13,
        Int_Person_Suffix1 = 14,
        Int_Person_Suffix2 = 15,
        Int_Person_Title1 = 16,
        Int_Person_Title2 = 17,
        /// <summary>
        /// Jumps to 31 because 18 through 30 are already used by the other two integration field
        /// enums.
        /// </summary>
        Int_Person_MaritalStatus = 31,
        Int_Person_MiddleName = 32,
    }
    
    /// <summary>
    /// Uses 23 to 30, the span between the app-enroll numbers and the person enum's 31.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("BD93F4D3-5C22-4606-ACF3-1CE35B8CEDFD")]
    public enum eIntegrationPrimaryBusinessFields {
        Int_PrimaryBus_Address = 23,
        Int_PrimaryBus_ContactType = 24,
        Int_PrimaryBus_Contact = 25,
        Int_PrimaryBus_OrgName = 26,
        Int_PrimaryBus_Phones = 27,
        Int_PrimaryBus_Position = 28,
        Int_PrimaryBus_PrintPosition = 29,
        Int_PrimaryBus_RelationshipNotes = 30,
    }
    
    /// <summary>
    /// Two legend entries, 1 and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("87283EF0-5F04-43FD-A503-9936BA9F8F3E")]
    public enum eInvActLegendItems {
        InvActLegendItemsStatus = 1,
        InvActLegendItemsMiscEntries = 2,
    }
    
    /// <summary>
    /// Three legend entries numbered 1 to 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("82609667-23E7-431D-ACAD-B779DB76E9CF")]
    public enum eLILegendItems {
        LILegendItemsType = 1,
        LILegendItemsStatus = 2,
        LILegendItemsMiscEntries = 3,
    }
    
    /// <summary>
    /// Three actions numbered 1 to 3; the default value 0 is none of them.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("86F9FE2A-7A82-43F1-A575-4046F3EE7755")]
    public enum eLunchConflictActions {
        LunchConflictAction_RemoveLunch = 1,
        LunchConflictAction_Schedule = 2,
        LunchConflictAction_Cancel = 3,
    }
    
    /// <summary>
    /// Declaration order does not set the values, because each member has its own number and two
    /// are negative. Enum.GetValues sorts by unsigned magnitude, so it returns Edit 1, Combo 2,
    /// Lookup 6, FilePath -6, Color -1. The negative values come last because they read as very
    /// large unsigned numbers.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("9CD933B4-EEAC-41DF-8F6A-10F7F18E630D")]
    public enum eModPrefsFieldTypes {
        mpctypeCombo = 2,
        mpctypeEdit = 1,
        mpctypeColor = -1,
        mpcTypeLookup = 6,
        mpcTypeFilePath = -6,
    }
    
    /// <summary>
    /// Only one legend entry is defined, and it is numbered 1.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5F9AF1F9-5396-4AD7-95EC-2828C0D04362")]
    public enum ePOActLegendItems {
        POActLegendItemsGeneral = 1,
    }
    
    /// <summary>
    /// Eight property numbers, 1 to 8, with no zero member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E77F98F9-FF15-4F17-9458-BA693F744B51")]
    public enum eParentFormProperties {
        ParentFormProperty_NotesTabExtraFieldNum = 1,
        ParentFormProperty_NotesTabExtraFieldCaption = 2,
        ParentFormProperty_AttribTabNotesFieldNum = 3,
        ParentFormProperty_RefreshFormCaption = 4,
        ParentFormProperty_UIHelper = 5,
        ParentFormProperty_AttributesName = 6,
        ParentFormProperty_AttributesChildNumber = 7,
        ParentFormProperty_DistributionChildNumber = 8,
    }
    
    /// <summary>
    /// Stub fields are numbered 1 to 9 and check fields 10 to 19, so value &lt;= 9 separates stub
    /// fields from check fields.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("438041E3-08EC-4902-9E64-D2E8686CF985")]
    public enum ePrintCheckFields {
        ePrintCheck_fld_Stub_AddressLine1 = 1,
        ePrintCheck_fld_Stub_AddressLine2 = 2,
        ePrintCheck_fld_Stub_AddressLine3 = 3,
        ePrintCheck_fld_Stub_ContactName = 4,
        ePrintCheck_fld_Stub_FaxNumber = 5,
        ePrintCheck_fld_Stub_PhoneNumber = 6,
        ePrintCheck_fld_Stub_VendorID = 7,
        ePrintCheck_fld_Stub_TaxID = 8,
        ePrintCheck_fld_Stub_Email = 9,
        /// <summary>
        /// Check fields start at 10, directly after the nine stub fields.
        /// </summary>
        ePrintCheck_fld_Check_AddressLine1 = 10,
        ePrintCheck_fld_Check_AddressLine2 = 11,
        ePrintCheck_fld_Check_AddressLine3 = 12,
        ePrintCheck_fld_Check_AddressLine4 = 13,
        ePrintCheck_fld_Check_AddressLine5 = 14,
        ePrintCheck_fld_Check_CheckNumber = 15,
        ePrintCheck_fld_Check_CheckDate = 16,
        ePrintCheck_fld_Check_PayeeName = 17,
        ePrintCheck_fld_Check_AmountText = 18,
        ePrintCheck_fld_Check_CheckAmount = 19,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("E57FFBBC-D625-48E0-AB3B-6EF5361A7B6C")]
    public enum ePrintListItems {
        plGeneralPrintOptions = 1,
    }
    
    /// <summary>
    /// Four outcomes numbered 1 to 4. A default-initialized status is 0 and matches none of them,
    /// including Success.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A8CF8BFE-854D-497C-95B5-0AA71CF6441F")]
    public enum eProgressStatus {
        eProgessStatus_Success = 1,
        eProgessStatus_Error = 2,
        eProgessStatus_Warning = 3,
        eProgessStatus_UserCanceled = 4,
    }
}
