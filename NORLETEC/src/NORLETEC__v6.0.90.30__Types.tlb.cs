/*
 * Declares enumerations whose numbers name forms, ID kinds, notepad record types, component files,
 * paths, query and search kinds, SQL operators, UI and scripting events, message box codes and
 * macro classes. There are no methods or shared state: each enum only fixes a set of integer
 * constants. Each enum has a GuidAttribute that gives it a fixed identity when it is described to
 * COM. The underlying integers, not the member names, are what code outside .NET sees, so changing
 * a number or the position of an implicitly numbered member changes what an existing caller means.
 */
namespace NORLETEC
{
	using System.Runtime.InteropServices;
	
	/// <summary>
	/// Main Form Dialog Boxes
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("FFCF363F-CF87-11D3-90B4-00C04F37AA48")]
	public enum bbMiscForm
	{
		/// <summary>
		/// Numbering starts at 1, so default(bbMiscForm), which is 0, matches no member.
		/// </summary>
		bbMiscForm_ConnectStats = 1,
		bbMiscForm_LockStats = 2,
		bbMiscForm_DataSets = 3,
	}
	
	[System.Runtime.InteropServices.GuidAttribute("A5EE8B5D-D289-11D3-90B6-00C04F37AA48")]
	public enum bbNextAvailableIdTypes
	{
		/// <summary>
		/// These explicit values run from 1 to 6 with no gaps, so adding a kind at the end as 7
		/// leaves existing numbers unchanged.
		/// </summary>
		bbNextBatchID = 1,
		bbNextFundID = 2,
		bbNextProjectID = 3,
		bbNextTemplateID = 4,
		bbNextPurchaseorderID = 5,
		bbNextVendorID = 6,
	}
	
	/// <summary>
	/// Notepad Record Types
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("A5EE8B5A-D289-11D3-90B6-00C04F37AA48")]
	public enum bbNotepadRecordTypes
	{
		/// <summary>
		/// TypeLibVar 0x0040 is TypeLibVarFlags.FHidden, which hides this member in type library
		/// browsers. Code can still pass the value 1 normally.
		/// </summary>
		[System.Runtime.InteropServices.TypeLibVar(((short)(0x0040)))]
		bbNotepadType_PYEmployee = 1,
		bbNotepadType_GLProject = 2,
		bbNotepadType_GLAccount = 3,
		bbNotepadType_GLFund = 4,
		bbNotepadType_APVendor = 5,
		bbNotepadType_APInvoice = 6,
		bbNotepadType_APCreditMemo = 7,
		bbNotepadType_APRecurringInvoice = 8,
		bbNotepadType_APBankAccount = 9,
		bbNotepadType_APPurchaseOrder = 10,
		bbNotepadType_FAAsset = 11,
		bbNotepadType_FAAssetInventory = 12,
		bbNotepadType_ARClient = 13,
		bbNotepadType_APRequisition = 14,
		bbNotepadType_EAOrganization = 15,
		bbNotepadType_EAFaculty = 16,
		bbNotepadType_EAStudent = 17,
		bbNotepadType_EAApplicant = 18,
		bbNotepadType_EAIndividual = 19,
		bbNotepadType_EAEducation = 20,
		bbNotepadType_PYBenefit = 21,
		bbNotepadType_PYDeduction = 22,
		bbNotepadType_PYPosition = 23,
		bbNotepadType_SBStudent = 24,
		bbNotepadType_SBIndividual = 25,
		bbNotepadType_SBOrganization = 26,
		bbNotepadType_EAClass = 27,
		/// <summary>
		/// The numbering jumps from 27 to 301, so the values 28 to 300 belong to no member. Casting
		/// one of those numbers gives an unnamed value.
		/// </summary>
		bbNotepadType_PY7Benefit = 301,
		bbNotepadType_PY7Deduction = 302,
		bbNotepadType_PY7Position = 303,
		bbNotepadType_PY7PayType = 304,
		bbNotepadType_PY7Employee = 305,
		bbNotepadType_PY7Flex = 306,
		bbNotepadType_GLGrant = 307,
	}
	
	/// <summary>
	/// File Designators
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("29884DBD-EB59-4A80-BBA9-73764D909064")]
	public enum bbOLEDlls
	{
		/// <summary>
		/// No initializer is given, so numbering starts at 0 and each later member is one more than
		/// the one before. Inserting or removing a member anywhere before the 1110 block shifts the
		/// numbers of every member after it.
		/// </summary>
		bboleSuperControls,
		bboleBBTGroup,
		bboleVisualBasic,
		bboleMSCommonControls,
		bboleSuperData,
		bboleBBCor,
		bboleGartaDex,
		bboleLibA,
		bboleLibB,
		bboleQuex,
		bbOLERevisions,
		bboleLoginManager,
		bboleLibUI,
		bboleSecurityData,
		bboleSecurityUI,
		bboleConfigData,
		bboleConfigUI,
		bbOleUserPrefsData,
		bbOleUserPrefsUI,
		bboleFieldDefaultsData,
		bboleFieldDefaultsUI,
		bboleReportCore,
		bbOleCrystalUFL,
		bboleAdminData,
		bboleAdminUI,
		bboleShellDocs,
		bboleVBAMT,
		bboleExportData,
		bboleExportUI,
		bboleGLProjectUI,
		bboleGLProjectData,
		bboleGLAccountData,
		bboleGLAccountUI,
		bboleGLReportUI,
		bboleGLReportBO,
		bboleGLFiscalYearUI,
		bboleGLFiscalYearData,
		bboleGLAllocMngtUI,
		bboleGLAllocMngtData,
		bboleGlobalChange,
		bboleGLBudgetData,
		bboleGLBudgetUI,
		bboleGLTransactionData,
		bboleGLTransactionUI,
		bboleGLDefTranDistData,
		bboleGLDefTranDistUI,
		bboleProductUI,
		bboleProductData,
		bboleAPInvoiceData,
		bboleAPInvoiceUI,
		bboleAPPurchaseOrderUI,
		bboleAPPurchaseOrderData,
		bboleAPVendorData,
		bboleAPVendorUI,
		bboleAPTermData,
		bboleAPTermUI,
		bboleAPReportUI,
		bboleAPReportBO,
		/// <summary>
		/// The implicit run counts up from bboleSuperControls = 0, so this member is 58 and the
		/// last one in the run, bboleEAResLifeUI, is 135.
		/// </summary>
		bboleBankData,
		bboleBankUI,
		bboleGLConvert,
		bboleAPMailBO,
		bbolebbreportUI,
		bboleBBReportBO,
		bboleAPPOLineItemUI,
		bboleAPPOLineItemData,
		bboleDefaultDistUI,
		bboleDefaultDistData,
		bboleImport,
		bboleAPConvert,
		bboleFAReportUI,
		bboleFAReportBO,
		bboleFAAssetData,
		bboleFAAssetUI,
		bboleFAConfigData,
		bboleFAConfigUI,
		bboleFAMailBO,
		bboleFAAssetInventoryUI,
		bboleFAAssetInventoryData,
		bboleQueueData,
		bboleQueueUI,
		bboleFAConvert,
		bboleARClientData,
		bboleARClientUI,
		bboleARTranData,
		bboleARTranUI,
		bboleBillingItemData,
		bboleBillingItemUI,
		bboleARReportUI,
		bboleARReportBO,
		bboleSalutationData,
		bboleSalutationUI,
		bboleARTermData,
		bboleARTermUI,
		bboleCustomLayoutData,
		bboleCustomLayoutUI,
		bboleGSTSalesTaxData,
		bboleDepositData,
		bboleDepositUI,
		bboleARMailBO,
		bboleGLConsMngtData,
		bboleGLConsMngtUI,
		bboleGSTSalesTaxUI,
		bboleCRReportUI,
		bboleCRReportBO,
		bboleCRMailBO,
		bboleEACommunityData,
		bboleEACommunityUI,
		bboleEAConfigData,
		bboleEAConfigUI,
		bboleEARoomUI,
		bboleEARoomData,
		bboleEAReportUI,
		bboleEAReportBO,
		bboleEACourseData,
		bboleEACourseUI,
		bboleFAWeb7Data,
		bboleEASchedulingData,
		bboleEASchedulingUI,
		bboleEAMailBO,
		bboleEAGradebookData,
		bboleEAGradesUI,
		bboleEAGradesData,
		bboleEAAttendanceData,
		bboleEAAttendanceUI,
		bboleREQuex,
		bboleMergeWizUI,
		bboleMergeWizData,
		bboleFastData,
		bboleFastUI,
		bboleGLGrantData,
		bboleGLGrantUI,
		bboleFastSupport,
		bboleFastExtHandlers,
		bboleEAResLifeData,
		bboleEAResLifeUI,
		
		/// <summary>
		/// NOTE: All PY files are Payroll v7.x
		/// </summary>
		bbolePY7ConfigData = 1110,
		bbolePYConfigUI7 = 1111,
		bbolePY7DeptsData = 1122,
		bbolePYDeptsUI7 = 1129,
		bbolePY7EmployeesData = 1130,
		bbolePY7PositionsData = 1131,
		bbolePYEmployeesUI7 = 1133,
		bbolePYReportBO = 1151,
		bbolePYAttendanceplanUI7 = 1152,
		bbolePYReportUI = 1157,
		bbolePY7TimeBatchData = 1158,
		bbolePYTimeBatchUI7 = 1159,
		bbolePY7FederalTaxData = 1160,
		bbolePYFederalTaxUI7 = 1161,
		bbolePYCalculationsUI7 = 1162,
		bbolePYCalculationsData = 1163,
		bbolePYGroupAsgnmntUI7 = 1164,
		bbolePYAccrueAttendance = 1165,
		bbolePY7StateTaxData = 1166,
		bbolePYStateTaxUI7 = 1167,
		bbolePY7LocalTaxData = 1168,
		bbolePYLocalTaxUI7 = 1169,
		bbolePYAdjustmentData = 1170,
		bbolePYAdjustmentUI = 1171,
		bbolePY7LiabilityData = 1172,
		bbolePYLiabilityUI7 = 1173,
		bbolePY7MailBO = 1174,
		bbolePY7DistributionData = 1175,
		/// <summary>
		/// Values are grouped by thousands: 1110 to 1175 for the block marked as payroll, 2001 to
		/// 2010 for the SB members, and 3001 upward after that. A new member should go into the
		/// range of its group.
		/// </summary>
		bboleSBReportBO = 2001,
		bboleSBMailBO = 2002,
		bboleSBReportUI = 2003,
		bboleSBCommunityData = 2004,
		bboleSBCommunityUI = 2005,
		bboleSBConversionUI = 2006,
		bboleSBSSMData = 2007,
		bboleSBSSMUI = 2008,
		bboleSBConfigData = 2009,
		bboleSBConfigUI = 2010,
		bboleIntegrationData = 3001,
		bboleIntegrationUI = 3002,
		bboleNetSolutionsPlugin = 3101,
	}
	
	/// <summary>
	/// Class Event Object Event codes passed to event handlers for BBCorObject
	/// (and derivates) events
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("E5A4B163-D001-11D3-90B5-00C04F37AA48")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(16)))]
	public enum bbObjectEvents
	{
		/// <summary>
		/// Saved and deleted events use small positive codes. Cache invalidation uses -500, which
		/// keeps it apart from any positive code that might be added later.
		/// </summary>
		bbOE_ObjectSaved = 1,
		bbOE_ObjectDeleted = 2,
		bbOE_InvalidateObjectCache = -500,
	}
	
	/// <summary>
	/// Other Tax Types
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("59004D9E-5F74-45A0-A183-925CCFF979EF")]
	public enum bbOtherTaxTypes
	{
		/// <summary>
		/// These values run 1 to 18 in order, with no gaps or repeated numbers.
		/// </summary>
		bbOtherTaxTypes_PYWHStatus = 1,
		bbOtherTaxTypes_PYTaxTable = 2,
		bbOtherTaxTypes_PYExemptions = 3,
		bbOtherTaxTypes_PYSUTA = 4,
		bbOtherTaxTypes_PYSDI = 5,
		bbOtherTaxTypes_PYTaxCredits = 6,
		bbOtherTaxTypes_PYOFLT = 7,
		bbOtherTaxTypes_PYUHIC = 8,
		bbOtherTaxTypes_PYMSC = 9,
		bbOtherTaxTypes_PYIndustrialInsurance = 10,
		bbOtherTaxTypes_PYWorkersComp = 11,
		bbOtherTaxTypes_PYFamilyExemptions = 12,
		bbOtherTaxTypes_PYTaxRates = 13,
		bbOtherTaxTypes_PYExemptionCollection = 14,
		bbOtherTaxTypes_PYWHAllowances = 15,
		bbOtherTaxTypes_PYPercentOfFedOnly = 16,
		bbOtherTaxTypes_PYIndustrialInsuranceEmployerOnly = 17,
		bbOtherTaxTypes_PYFLI = 18,
	}
	
	[System.Runtime.InteropServices.GuidAttribute("84547E2A-78C7-4251-91BD-FD534DBD8ED0")]
	public enum draveRix7CompensationRecordType
	{
		/// <summary>
		/// The values 1 to 3 match draveRix7EmpCompensationRecordType one to one, so converting between
		/// the two enums by number keeps the meaning.
		/// </summary>
		draveRix7CompensationRecordType_Benefits = 1,
		/// <summary>
		/// The existing summary on the Benefits member means PayTypes is 2 and Deductions is 3 in
		/// both enums. A plain cast such as (draveRix7EmpCompensationRecordType)2 therefore lands
		/// on PayTypes.
		/// </summary>
		draveRix7CompensationRecordType_PayTypes = 2,
		draveRix7CompensationRecordType_Deductions = 3,
	}
	
	/// <summary>
	/// TypeLibTypeAttribute 16 is TypeLibTypeFlags.FHidden, so the whole type is hidden in type
	/// library browsers. Each member below is also marked hidden with 0x0040.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(16)))]
	[System.Runtime.InteropServices.GuidAttribute("E0975672-FA7E-46BB-93B3-36B426B3E2AE")]
	public enum draveRix7EmpCompensationRecordType
	{
		[System.Runtime.InteropServices.TypeLibVar(((System.Int16)(0x0040)))]
		draveRix7EmpCompensationRecordType_Benefits = 1,
		[System.Runtime.InteropServices.TypeLibVar(((System.Int16)(0x0040)))]
		draveRix7EmpCompensationRecordType_PayTypes = 2,
		[System.Runtime.InteropServices.TypeLibVar(((System.Int16)(0x0040)))]
		draveRix7EmpCompensationRecordType_Deductions = 3,
	}
	
	/// <summary>
	/// Paths
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("2FAF6705-DFDC-4ADD-8AB7-E2485E110F75")]
	public enum bbPaths
	{
		/// <summary>
		/// These members are numbered implicitly from 0, so bbpathDLL is 0 and
		/// bbpathDownloadableDocs is 18. Inserting a member in the middle renumbers every member
		/// after it.
		/// </summary>
		bbpathDLL,
		bbpathEXE,
		bbpathHELPFILES,
		bbpathROOT,
		bbpathRPT,
		bbpathRPTDB,
		bbpathSYSDB,
		bbPathHTML,
		bbPathShellDocs,
		bbPathConfigDocs,
		bbPathAdminDocs,
		bbPathTransactionDocs,
		bbPathPlugIns,
		bbPathTLB,
		bbPathOCX,
		bbPathEFTDLL,
		bbPathCustom,
		bbPathHELPFILES_URL,
		bbpathDownloadableDocs,
	}
	
	/// <summary>
	/// QueryDefs
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("A5EE8B51-D289-11D3-90B6-00C04F37AA48")]
	public enum bbQueryTypes
	{
		/// <summary>
		/// -1 is used for no query type and 0 for all types. Every other member has an explicit
		/// positive code, so the order of the members does not matter, only their numbers.
		/// </summary>
		QTYPE_NONE = -1,
		QTYPE_ALL = 0,
		QTYPE_GLACCOUNTS = 1,
		QTYPE_GLPROJECTS = 2,
		QTYPE_GLTRANSACTIONS = 3,
		QTYPE_GLRECURRINGBATCHS = 20,
		QTYPE_PRODUCTS = 33,
		QTYPE_APVENDORS = 36,
		QTYPE_APINVOICES = 38,
		QTYPE_APRECINVOICES = 39,
		QTYPE_APCREDITMEMO = 40,
		QTYPE_APPURCHASEORDER = 41,
		QTYPE_APPAYMENT = 46,
		QTYPE_BANK = 54,
		QTYPE_BANKADJUSTMENT = 55,
		QTYPE_APRECEIPT = 56,
		QTYPE_FAASSET = 102,
		QTYPE_FAACTION = 109,
		QTYPE_FATRANSACTION = 110,
		QTYPE_ARCLIENT = 117,
		QTYPE_ARCHARGE = 119,
		QTYPE_ARBILLINGITEMS = 121,
		QTYPE_ARCREDIT = 134,
		QTYPE_ARINVOICE = 135,
		QTYPE_DEPOSIT = 137,
		QTYPE_ARRETURN = 151,
		QTYPE_ARREFUND = 152,
		QTYPE_ARPAYMENT = 158,
		QTYPE_ARRECINVOICE = 164,
		QTYPE_APREQUISITION = 182,
		QTYPE_ROROOM = 186,
		QTYPE_EAFACULTY = 187,
		QTYPE_EAPERSON = 188,
		QTYPE_ROCOURSE = 189,
		QTYPE_EAORGANIZATION = 191,
		QTYPE_ROSTUDENT = 192,
		QTYPE_AOAPPLICANT = 193,
		QTYPE_EAINDIVIDUAL = 194,
		QTYPE_EACLASS = 252,
		QTYPE_EARECORD = 261,
		QTYPE_EARESIDENCEHALL = 262,
		QTYPE_CATEGORIES = 263,
		/// <summary>
		/// QTYPE_QUERIES is placed after 263 but has the value 8. Values are explicit, so this
		/// placement gives it no other number. It is hidden from type library browsers by the
		/// 0x0040 flag.
		/// </summary>
		[System.Runtime.InteropServices.TypeLibVar(((System.Int16)(0x0040)))]
		QTYPE_QUERIES = 8,
		QTYPE_PY7EMPLOYEE = 500,
		QTYPE_PY7LINKTODEDUCTION = 501,
		QTYPE_PY7SCHEDULE = 502,
		QTYPE_PY7EMPLOYEEBENEFIT = 503,
		QTYPE_PY7DEPARTMENT = 504,
		QTYPE_PY7POSITION = 505,
		QTYPE_PY7BENEFIT = 506,
		QTYPE_PY7PAYTYPES = 507,
		QTYPE_PY7EMPLOYEEDEDUCTION = 508,
		QTYPE_PY7EMPLOYEEPAYTYPE = 509,
		QTYPE_PY7FLEXDISBS = 510,
		QTYPE_PY7CALCULATIONS = 511,
		QTYPE_PY7EMPATTENDANCEPLANS = 512,
		QTYPE_PY7EMPATTENDANCERECORDS = 513,
		QTYPE_PY7EVENT = 514,
		QTYPE_PY7HISTORICALENTRY = 515,
		QTYPE_PY7TIMEANDATTENDANCE = 516,
		QTYPE_PY7PAYMENT = 517,
		QTYPE_PY7EMPLOYEESEFTBANKS = 518,
		QTYPE_PY7EMPLOYEESEFTBANKSPHONE = 519,
		/// <summary>
		/// The values jump from 519 to 626 and then to 1004, so the numbers in those gaps are not
		/// members.
		/// </summary>
		QTYPE_GLGRANTS = 626,
		QTYPE_SBCHARGE = 1004,
		QTYPE_SBRECORD = 1005,
		QTYPE_SBDEPOSIT = 1006,
		QTYPE_SBADVANCEDEPOSIT = 1007,
		QTYPE_SBCREDIT = 1008,
		QTYPE_SBBILLINGITEM = 1009,
		QTYPE_SBPAYMENT = 1010,
		QTYPE_SBREFUND = 1011,
		QTYPE_SBFINANCIALAID = 1012,
		QTYPE_SBBILLINGSCHEDULE = 1023,
		QTYPE_SBTRANSACTION = 1024,
		QTYPE_ARTRANSACTION = 1025,
		QTYPE_SBINVOICE = 1026,
		QTYPE_SBRETURN = 1027,
	}
	
	/// <summary>
	/// SQLOperator Enumeration Type
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("FFCF363B-CF87-11D3-90B4-00C04F37AA48")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(16)))]
	public enum bbSQLOperators
	{
		/// <summary>
		/// The operators come in pairs: an odd value is a test and the next even value is its
		/// negation, for example 7 ONEOF and 8 NOTONEOF, through 17 BLANK and 18 NOTBLANK. Value 19
		/// breaks the pattern.
		/// </summary>
		bbSQL_OP_EQUALS = 1,
		bbSQL_OP_NOTEQUAL = 2,
		bbSQL_OP_GREATER = 3,
		bbSQL_OP_GREATEREQUAL = 4,
		bbSQL_OP_LESS = 5,
		bbSQL_OP_LESSEQUAL = 6,
		bbSQL_OP_ONEOF = 7,
		bbSQL_OP_NOTONEOF = 8,
		bbSQL_OP_BETWEEN = 9,
		bbSQL_OP_NOTBETWEEN = 10,
		bbSQL_OP_BEGINSWITH = 11,
		bbSQL_OP_NOTBEGINSWITH = 12,
		bbSQL_OP_CONTAINS = 13,
		bbSQL_OP_NOTCONTAINS = 14,
		bbSQL_OP_LIKE = 15,
		bbSQL_OP_NOTLIKE = 16,
		bbSQL_OP_BLANK = 17,
		bbSQL_OP_NOTBLANK = 18,
		bbSQL_OP_ASK = 19,
		
		/// <summary>
		/// matches words sounding like the input string
		/// </summary>
		bbSQL_OP_SOUNDEX = 20,
		/// <summary>
		/// ANYVALUE is given 21 explicitly.
		/// </summary>
		bbSQL_OP_ANYVALUE = 21,
		
		/// <summary>
		/// New operators to facilitate 'matching all delimited values'
		/// </summary>
		bbSQL_OP_ONEOF_EACH,
		/// <summary>
		/// This member has no initializer and follows bbSQL_OP_ONEOF_EACH, which is implicitly 22,
		/// so this one is 23.
		/// </summary>
		bbSQL_OP_NOTONEOF_EACH,
	}
	
	/// <summary>
	/// Search Form Return Codes
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("FFCF3634-CF87-11D3-90B4-00C04F37AA48")]
	public enum bbSearchScreenOption
	{
		/// <summary>
		/// Cancelled is 0, which is also default(bbSearchScreenOption). An option that was never
		/// assigned therefore reads as cancelled.
		/// </summary>
		SRCH_FRM_CANCELLED = 0,
		SRCH_FRM_OPEN = 1,
		SRCH_FRM_ADDNEW = 2,
		SRCH_FRM_OPENASLIST = 3,
		SRCH_FRM_CUSTOM = 4,
	}
	
	/// <summary>
	/// Search Enumeration Type
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("A5EE8B58-D289-11D3-90B6-00C04F37AA48")]
	public enum bbSearchTypes
	{
		/// <summary>
		/// SEARCH_ALL is 0, so default(bbSearchTypes) means all. The other values are explicit, so
		/// reordering members does not change them.
		/// </summary>
		SEARCH_ALL = 0,
		SEARCH_GLACCOUNT = 1,
		SEARCH_GLPROJECT = 2,
		SEARCH_QUERY = 3,
		/// <summary>
		/// Export search is hidden from type library browsers with 0x0040, but its value 4 is still
		/// valid.
		/// </summary>
		[System.Runtime.InteropServices.TypeLibVar(((System.Int16)(0x0040)))]
		SEARCH_EXPORT = 4,
		SEARCH_GLBUDGET = 5,
		SEARCH_GLFUND = 6,
		SEARCH_GLBATCH = 7,
		SEARCH_GLDEFTRANDIST = 8,
		SEARCH_GLRECURRINGBATCH = 9,
		SEARCH_GLTRANSACTION = 10,
		SEARCH_GLACCOUNTCODE = 11,
		SEARCH_PRODUCT = 12,
		SEARCH_VENDOR = 13,
		SEARCH_APPURCHASEORDER = 14,
		SEARCH_APINVOICE = 15,
		SEARCH_APCREDITMEMO = 16,
		SEARCH_APRECURRINGINVOICE = 17,
		SEARCH_APRECEIPT = 18,
		SEARCH_BANK = 19,
		SEARCH_PAYMENT = 20,
		SEARCH_APMISCLINEITEMS = 21,
		SEARCH_BANKADJUSTMENT = 22,
		SEARCH_FAASSETS = 23,
		SEARCH_FATRANSACTIONS = 24,
		SEARCH_FAASSETCLASSES = 25,
		SEARCH_ARCLIENT = 26,
		SEARCH_EXPORTSEARCH = 27,
		SEARCH_ARBILLINGITEM = 28,
		SEARCH_ARINVOICE = 29,
		SEARCH_GLSUBSIDIARYFUND = 30,
		SEARCH_ARCHARGE = 31,
		SEARCH_GLSUBSIDIARYACCOUNTCODE = 32,
		SEARCH_GLSUBSIDIARYPROJECT = 33,
		SEARCH_ARCREDIT = 34,
		SEARCH_DEPOSIT = 35,
		SEARCH_GLSUBSIDIARYVALUE = 36,
		SEARCH_ARRETURN = 37,
		SEARCH_ARREFUND = 38,
		SEARCH_ARPAYMENT = 39,
		SEARCH_ARRECINVOICE = 40,
		SEARCH_EAORGANIZATION = 41,
		SEARCH_APREQUISITION = 42,
		SEARCH_EASTUDENT = 43,
		SEARCH_EAAPPLICANT = 44,
		SEARCH_EAINDIVIDUAL = 45,
		SEARCH_EACOURSE = 46,
		SEARCH_EAROOM = 47,
		SEARCH_EAFACULTY = 48,
		SEARCH_EACLASS = 49,
		SEARCH_EAPERSON = 50,
		SEARCH_EARECORD = 51,
		
		/// <summary>
		/// Payroll searches
		/// </summary>
		SEARCH_PYEMPLOYEE = 52,
		SEARCH_EATEACHER = 53,
		SEARCH_EAPERIOD = 54,
		SEARCH_PYLINKTODEDUCTIONS = 55,
		SEARCH_PYEMPLOYEEATTRIBUTE = 56,
		SEARCH_PYSCHEDULE = 57,
		SEARCH_PYEMPLOYEEBENEFITS = 58,
		SEARCH_PYDEPARTMENT = 59,
		SEARCH_PYPOSITION = 60,
		SEARCH_PYBENEFIT = 61,
		SEARCH_PYPAYTYPES = 62,
		/// <summary>
		/// No member has the value 63, because 62 is followed by 64. Casting 63 gives an unnamed
		/// value, and Enum.IsDefined returns false for it.
		/// </summary>
		SEARCH_EACLASSGENERIC = 64,
		SEARCH_PYEMPLOYEEDEDUCTION = 65,
		SEARCH_PYEMPLOYEEPAYTYPE = 66,
		SEARCH_PYFLEXDISBS = 67,
		
		/// <summary>
		/// Student Billing
		/// </summary>
		SEARCH_SBSTUDENT = 68,
		SEARCH_SBINDIVIDUAL = 69,
		SEARCH_SBORGANIZATION = 70,
		SEARCH_SBCHARGE = 71,
		SEARCH_PYCALCULATIONS = 72,
		SEARCH_SBRECORD = 73,
		SEARCH_SBFINANCIALAID = 74,
		SEARCH_SBADVANCEDEPOSIT = 75,
		SEARCH_SBCREDIT = 76,
		SEARCH_SBBILLINGITEM = 77,
		SEARCH_SBPAYMENT = 78,
		SEARCH_SBREFUND = 79,
		SEARCH_PYTIMEENTRYBATCH = 80,
		SEARCH_SBBILLINGSCHEDULE = 81,
		SEARCH_SBDEPOSIT = 82,
		SEARCH_PYPAYMENT = 83,
		SEARCH_RERECORD = 84,
		SEARCH_SCHOOLS = 85,
		SEARCH_EACOURSEWEB = 86,
		SEARCH_GLGRANT = 87,
		SEARCH_SBINVOICE = 88,
		SEARCH_SBRETURN = 89,
		/// <summary>
		/// Searches by other keys for the same record kind get their own new numbers, 90 to 92,
		/// rather than reusing SEARCH_SBRECORD or SEARCH_VENDOR.
		/// </summary>
		SEARCH_SBRECORD_BY_UID = 90,
		SEARCH_SBRECORD_BY_SSN = 91,
		SEARCH_VENDOR_BY_UID = 92,
		SEARCH_RORESIDENCE = 93,
		SEARCH_AORESIDENCE = 94,
	}
	
	/// <summary>
	/// SortOrder Enumeration Type
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("29C43C52-3EA8-11D2-BCB1-00E0290E1347")]
	public enum bbSortOrders
	{
		/// <summary>
		/// There is no zero member, so default(bbSortOrders) is neither ascending nor descending.
		/// </summary>
		Ascending = 1,
		Descending = 2,
	}
	
	/// <summary>
	/// Boolean Tristate Enumeration
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("FFCF3633-CF87-11D3-90B4-00C04F37AA48")]
	public enum bbTF
	{
		/// <summary>
		/// True is -1 and false is 0, the same pair COM uses for VARIANT_BOOL. Only these two named
		/// values exist.
		/// </summary>
		bbTrue = -1,
		bbFalse = 0,
	}
	
	/// <summary>
	/// UI Event codes passed to event handlers for BBCorMiscUIObject BBCorObjectUI
	/// (and derivates) events
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("E5A4B161-D001-11D3-90B5-00C04F37AA48")]
	public enum bbUIEvents
	{
		/// <summary>
		/// Only this first member has a value, and the rest count up from it. BeforeSave is 1,
		/// AfterSave is 2, and so on up to bbUI_RefreshUserFavorites at 11. Adding a member
		/// anywhere but the end renumbers the ones after it.
		/// </summary>
		bbUI_BeforeSave = 1,
		bbUI_AfterSave,
		bbUI_OpenObject,
		bbUI_CloseObject,
		bbUI_BeforeDelete,
		bbUI_AfterDelete,
		bbUI_Refresh,
		bbUI_RefreshUserPrefs,
		bbUI_RefreshMRU,
		/// <summary>
		/// bbui_DeleteObject keeps its lowercase prefix. Its value is 10 because of its position,
		/// not because of its name.
		/// </summary>
		bbui_DeleteObject,
		bbUI_RefreshUserFavorites,
	}
	
	/// <summary>
	/// Type of Object instantiated from the Utility Service Provider
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("1ED921A9-6437-4BAD-871E-A2C2E43175AA")]
	public enum bbUtilityServiceObjects
	{
		/// <summary>
		/// Members after this one are numbered implicitly, 1 up to bbUtilObjBusinessRuleMsgs at 18.
		/// </summary>
		bbUtilObjStandardCollection = 1,
		bbUtilObjSortedCollection,
		bbUtilObjMiscUI,
		bbUtilObjPropertyViewer,
		bbUtilObjSearchScreen,
		bbUtilObjRecordFinder,
		bbUtilObjReportCategories,
		bbUtilObjReportCategory,
		bbUtilObjReportTypes,
		bbUtilObjReportType,
		bbUtilObjReportInstances,
		bbUtilObjCodeTablesServer,
		bbUtilObjTableLookupServer,
		bbUtilObjAttributeTypeServer,
		bbUtilObjAnnotationForm,
		bbUtilObjNotepadForm,
		bbUtilObjMediaForm,
		bbUtilObjBusinessRuleMsgs,
		/// <summary>
		/// Instantiate the Front-End Based Report Viewer
		/// </summary>
		bbUtilObjFEOpenReport,
		/// <summary>
		/// Following the implicit count, bbUtilObjFEOpenReport is 19 and bbUtilObjQueryServer is
		/// 20.
		/// </summary>
		bbUtilObjQueryServer,
	}
	
	/// <summary>
	/// Type of 'Specific Event'
	/// </summary>
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(16)))]
	[System.Runtime.InteropServices.GuidAttribute("E5A4B162-D001-11D3-90B5-00C04F37AA48")]
	public enum bbVBASpecificEvents
	{
		/// <summary>
		/// Numbering starts at 1 and counts up by position, so the last member,
		/// bbVBA_ClientSpecific_ApplicantOrActionSaved, is 16.
		/// </summary>
		bbVBA_Import_BeforeImport = 1,
		bbVBA_Import_AfterImport,
		bbVBA_Import_BeforeImportRecord,
		bbVBA_Import_ImportException,
		bbVBA_Reports_BeforeProcess,
		bbVBA_Reports_AfterProcess,
		bbVBA_Mail_BeforeProcess,
		bbVBA_Mail_AfterProcess,
		bbVBA_Batch_BeforePost,
		bbVBA_Batch_BeforePostRecord,
		bbVBA_Batch_AfterPost,
		bbVBA_Batch_BatchException,
		bbVBA_Fast_BeforeCommitRecords,
		bbVBA_Fast_AfterCommitRecords,
		bbVBA_Fast_EnterRow,
		bbVBA_ClientSpecific_ApplicantOrActionSaved,
	}
	
	/// <summary>
	/// MsgBox Enumeration
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("FFCF364A-CF87-11D3-90B4-00C04F37AA48")]
	public enum bbVbMsgBoxResult
	{
		/// <summary>
		/// The numbers 1 to 7 follow by position: vbOK 1, vbCancel 2, vbAbort 3, vbRetry 4,
		/// vbIgnore 5, vbYes 6, vbNo 7. These are the same numbers Visual Basic's MsgBoxResult
		/// uses.
		/// </summary>
		vbOK = 1,
		vbCancel,
		vbAbort,
		vbRetry,
		vbIgnore,
		vbYes,
		vbNo,
	}
	
	/// <summary>
	/// MsgBox Styles Enumeration
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("FFCF3648-CF87-11D3-90B4-00C04F37AA48")]
	public enum bbVbMsgBoxStyle
	{
		/// <summary>
		/// Values are added together from separate groups: buttons 0 to 5, icons 16 to 64, default
		/// button 0 to 768, modality 0 or 4096, and single flags above that. For example, vbYesNo +
		/// vbQuestion + vbDefaultButton2 gives 4 + 32 + 256 = 292. The enum has no Flags attribute,
		/// so a combined value such as 292 has no member name of its own.
		/// </summary>
		vbOKOnly = 0,
		vbOKCancel = 1,
		vbAbortRetryIgnore = 2,
		vbYesNoCancel = 3,
		vbYesNo = 4,
		vbRetryCancel = 5,
		vbCritical = 16,
		vbQuestion = 32,
		vbExclamation = 48,
		vbInformation = 64,
		/// <summary>
		/// vbOKOnly, vbDefaultButton1 and vbApplicationModal all share the value 0. Because of
		/// this, ToString on 0 may return any one of those three names, and testing for any of them
		/// with a bitwise AND is always false.
		/// </summary>
		vbDefaultButton1 = 0,
		vbDefaultButton2 = 256,
		vbDefaultButton3 = 512,
		vbDefaultButton4 = 768,
		vbApplicationModal = 0,
		vbSystemModal = 4096,
		vbMsgBoxHelpButton = 16384,
		/// <summary>
		/// The values 524288, 1048576 and 65536 are single bits, separate from every group above.
		/// They can be added to any combination without overlapping it.
		/// </summary>
		vbMsgBoxRight = 524288,
		vbMsgBoxRtlReading = 1048576,
		vbMsgBoxSetForeground = 65536,
	}
	
	/// <summary>
	/// Report Rules Types to be used by Toolkit Design programs
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("87F833F1-0800-11D4-9055-00C04F6501E7")]
	public enum gartadex_ReportRules
	{
		/// <summary>
		/// Only the first rule has a value, and the rest follow as 2, 3 and 4.
		/// </summary>
		gartadex_ReportRules_NameExistsPrompt = 1,
		gartadex_ReportRules_NameExistsCannotOverWrite,
		gartadex_ReportRules_SupportsDoubleSpace,
		gartadex_ReportRules_SupportsSelectedOrientation,
	}
	
	/// <summary>
	/// Type of project
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("E5A4B164-D001-11D3-90B5-00C04F37AA48")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(16)))]
	public enum bbvbProjectTypes
	{
		/// <summary>
		/// The values are the distinct bits 1, 2 and 4, so several project types can be combined in
		/// one integer with a bitwise OR.
		/// </summary>
		bbvbPROJECT_SYSTEM = 1,
		bbvbPROJECT_USER = 2,
		bbvbPROJECT_MTDLL = 4,
	}
	
	/// <summary>
	/// Type of macrolet
	/// </summary>
	[System.Runtime.InteropServices.GuidAttribute("E5A4B165-D001-11D3-90B5-00C04F37AA48")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(16)))]
	public enum bbvbaMacroClasses
	{
		/// <summary>
		/// The three NOARGS bits use the same 1, 2 and 4 as bbvbProjectTypes.
		/// </summary>
		bbvbMACRO_SYSTEM_NOARGS = 1,
		bbvbMACRO_USER_NOARGS = 2,
		bbvbMACRO_MTDLL_NOARGS = 4,
		/// <summary>
		/// 7 is 1 | 2 | 4, so masking a value with it tests whether any of the three NOARGS classes
		/// is present.
		/// </summary>
		bbvbMACRO_ALL_NOARGS = 7,
		/// <summary>
		/// The values 8 to 64 are each a single new bit, so none of them overlaps the NOARGS bits
		/// or bbvbMACRO_ALL_NOARGS.
		/// </summary>
		bbvbMACRO_QUERYPROCESSOR = 8,
		bbvbMACRO_DATAOBJECT = 16,
		bbvbMACRO_EXPORTPROCESSOR = 32,
		bbvbMACRO_DLL_DATAOBJECT = 64,
	}
}
