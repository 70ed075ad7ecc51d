/*
 * Declares the COM interop surface of the NORLETEC type library for .NET callers. It holds
 * numbered preference keys, tab bit masks, menu option codes and module/version selectors, plus
 * three imported COM classes. Each type carries a fixed Guid so it matches its type-library entry.
 * The enums only supply integer values to pass across the COM boundary and hold no state. The
 * classes have no managed bodies: every extern member is forwarded by the runtime to the
 * underlying COM object, passing IBBSessionContext and IBBDataObject references between caller and
 * object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	/// <summary>
	/// Menu option codes start at 0, unlike the preference enums: AddAll is 0 and UnapplyandHide is
	/// 4. A stored or default value of 0 therefore selects AddAll rather than falling outside the
	/// enum.
	/// </summary>
	[Guid("6D56904A-D49E-4A48-875A-C7BADC9D9693")]
	public enum ARChargeLIAppMenuOptions
	{
		ARChargeLIAppMenuOption_AddAll,
		ARChargeLIAppMenuOption_SelectAdditional,
		ARChargeLIAppMenuOption_SelectOther,
		ARChargeLIAppMenuOption_AssignUnapplied,
		ARChargeLIAppMenuOption_UnapplyandHide
	}

	/// <summary>
	/// Preference keys start at 1 and count up by one, so ShowRowColor is 1 and ColumnOrder is 4.
	/// Because 0 is not a member, default(ARChargeLIAppPrefs) is not a valid key.
	/// ARPaymentCRAppPrefs repeats the same 1-to-4 layout, so the two enums line up member for
	/// member.
	/// </summary>
	[Guid("5ED97E7D-0293-4D4B-8049-2C8F92DDDF14")]
	public enum ARChargeLIAppPrefs
	{
		ARChargeLIAppShowRowColor = 1,
		ARChargeLIAppRowColor,
		ARChargeLIAppMenuOption,
		ARChargeLIAppColumnOrder
	}

	[Guid("C8FAFBC4-1529-48AD-B549-8575FB354692")]
	public enum ARChargePrefs
	{
		ARChargeDefaultTab = 1,
		ARChargeTransactionDate,
		ARChargePostStatus,
		ARChargePostDate,
		ARChargeReversalPostDate,
		ARChargePrintStatus
	}

	/// <summary>
	/// Each tab member is a distinct power of two, so a set of tabs fits in one int by bitwise OR.
	/// For example, Transaction|PaymentCredits is 1|4 = 5, and a tab is present when (value &amp;
	/// bit) != 0. The enum has no [Flags] attribute, so ToString on a combined value such as 5
	/// prints the number rather than the member names.
	/// </summary>
	[Guid("033EF8E0-DDFC-4BC3-A6ED-691AA8DBFD1E")]
	public enum ARChargeTabBits
	{
		ARChargeTab_Transaction = 1,
		ARChargeTab_GLDistribution = 2,
		ARChargeTab_PaymentCredits = 4,
		ARChargeTab_AttributesNotes = 8
	}

	[Guid("FC1B9D6C-59AA-4934-98BD-30F9C1F83E60")]
	public enum ARClientActPrefs
	{
		ARClientAct_ShowDeletedTrans = 1,
		ARClientAct_ShowBalances,
		ARClientAct_ShowBalancesAsOf,
		ARClientAct_Show,
		ARClientAct_Sort,
		ARClientAct_ShowDistTrans,
		ARClientAct_ShowInvRetLIDetail,
		ARClientAct_ShowBalancesDate
	}

	[Guid("569DC608-98A3-4ABA-A6B5-2DCB9A096FB5")]
	public enum ARClientPrefs
	{
		ARClientDefaultTab = 1
	}

	[Guid("B7623BD2-DA4A-433F-A8EF-F90CAB840E99")]
	public enum ARClientSumPrefs
	{
		ARClientSum_View = 1,
		ARClientSum_ShowDatesType,
		ARClientSum_ShowDateFiscalYear1,
		ARClientSum_ShowDateFiscalYear2,
		ARClientSum_ShowDateCalYear1,
		ARClientSum_ShowDateCalYear2,
		ARClientSum_ShowDatePeriod1,
		ARClientSum_ShowDatePeriod2,
		ARClientSum_Aging
	}

	/// <summary>
	/// Sixteen single-bit tabs fill bits 0 through 15 exactly, so all of them together make 0xFFFF.
	/// A new tab needs the next free bit, 0x10000, not the next integer.
	/// </summary>
	[Guid("DDCC941B-00D2-4EA0-A39B-4ADEEDABFE14")]
	public enum ARClientTabBits
	{
		ARClientTab_Client1 = 1,
		ARClientTab_Client2 = 2,
		ARClientTab_Defaults = 4,
		ARClientTab_Addresses = 8,
		ARClientTab_Attributes = 0x10,
		ARClientTab_Notes = 0x20,
		ARClientTab_Media = 0x40,
		ARClientTab_Actions = 0x80,
		ARClientTab_Payers = 0x100,
		ARClientTab_History = 0x200,
		ARClientTab_Statements = 0x400,
		ARClientTab_Activity = 0x800,
		ARClientTab_Relationships = 0x1000,
		ARClientTab_Recurring = 0x2000,
		ARClientTab_EFTBanks = 0x4000,
		ARClientTab_AutoPayments = 0x8000
	}

	/// <summary>
	/// ARCreditPrefs matches ARChargePrefs value for value, from DefaultTab at 1 through
	/// PrintStatus at 6. The same integer therefore names the matching setting in both enums.
	/// </summary>
	[Guid("88C21388-8A33-437E-BC06-E1E2FE74F77C")]
	public enum ARCreditPrefs
	{
		ARCreditDefaultTab = 1,
		ARCreditTransactionDate,
		ARCreditPostStatus,
		ARCreditPostDate,
		ARCreditReversalPostDate,
		ARCreditPrintStatus
	}

	[Guid("307F7C69-461C-495F-8F85-BEB91466235C")]
	public enum ARCreditTabBits
	{
		ARCreditTab_Transaction = 1,
		ARCreditTab_GLDistribution = 2,
		ARCreditTab_AppliedTo = 4,
		ARCreditTab_AttributesNotes = 8
	}

	[Guid("85480516-E10F-4CA7-95E2-F52EAD11F44A")]
	public enum ARDepositPrefs
	{
		ARDepositDefaultBank = 1,
		ARDepositTransactionDate,
		ARDepositEntryDate,
		ARDepositPostStatus,
		ARDepositPostDate
	}

	/// <summary>
	/// Eleven keys are numbered implicitly from 1 to 11. ARDefaultApplicationPostDate breaks the
	/// ARGeneral prefix but still takes 11 from its position, so inserting a member above it would
	/// renumber it and every key after the insert point.
	/// </summary>
	[Guid("8C5955DD-835F-43D8-A333-B6C9C20FCB4F")]
	public enum ARGeneralPrefs
	{
		ARGeneralTransClientID1 = 1,
		ARGeneralTransClientID2,
		ARGeneralTransClientID3,
		ARGeneralReceiptFldID1,
		ARGeneralReceiptFldID2,
		ARGeneralReceiptFldID3,
		ARGeneralReceiptFldID4,
		ARGeneralTransDefaultCategory,
		ARGeneralTransDefaultItem,
		ARGeneralTradeDiscountMode,
		ARDefaultApplicationPostDate
	}

	[Guid("E5BF2C94-AECB-4060-9983-927677B0281F")]
	public enum ARInvoiceLIPrefs
	{
		ARInvoiceLIDefaultTab = 1,
		ARInvoiceLITransactionDate,
		ARInvoiceLIPostStatus,
		ARInvoiceLIPostDate,
		ARInvoiceLIReversalPostDate
	}

	[Guid("05F44CAD-3000-40B5-96B6-8C80933EAE70")]
	public enum ARInvoiceLITabBits
	{
		ARInvoiceLITab_Transaction = 1,
		ARInvoiceLITab_GLDistribution = 2,
		ARInvoiceLITab_PaymentCredits = 4,
		ARInvoiceLITab_Notes = 8
	}

	[Guid("21987044-7CA8-4C67-A8B8-3C3688748197")]
	public enum ARInvoicePrefs
	{
		ARInvoiceDefaultTab = 1,
		ARInvoiceTransactionDate,
		ARInvoiceOrderedOnDate,
		ARInvoiceDueDate,
		ARInvoicePrintStatus
	}

	[Guid("F2290BE8-7522-4C56-8678-E02E5D772638")]
	public enum ARInvoiceTabBits
	{
		ARInvoiceTab_Invoice = 1,
		ARInvoiceTab_LineItems = 2,
		ARInvoiceTab_PaymentsCredits = 4,
		ARInvoiceTab_AttributesNotes = 8
	}

	[Guid("0F1100DE-12F5-4BB8-8976-61DEB2F028DF")]
	public enum ARPaymentCRAppPrefs
	{
		ARPaymentCRAppShowRowColor = 1,
		ARPaymentCRAppRowColor,
		ARPaymentCRAppMenuOption,
		ARPaymentCRAppColumnOrder
	}

	[Guid("68B9A349-7132-4FF1-9322-960263329324")]
	public enum ARPaymentCreditAppMenuOptions
	{
		ARPaymentCreditAppMenuOption_AddAll,
		ARPaymentCreditAppMenuOption_SelectAdditional,
		ARPaymentCreditAppMenuOption_SelectOther,
		ARPaymentCreditAppMenuOption_AssignUnapplied,
		ARPaymentCreditAppMenuOption_UnapplyandHide
	}

	[Guid("D96432DA-D8AF-4FB4-A259-CB0B49856F28")]
	public enum ARPaymentPrefs
	{
		ARPaymentTransactionDate = 1,
		ARDefaultPrintStatus
	}

	[Guid("4F55B56C-7873-4ECD-8111-D1940C3D18C7")]
	public enum ARRecInvPrefs
	{
		ARRecInvDefaultTab = 1
	}

	[Guid("FE1AF69B-8224-4E19-B47C-803317D388D9")]
	public enum ARRecInvTabBits
	{
		ARRecInvTab_RecInv = 1,
		ARRecInvTab_LineItems = 2,
		ARRecInvTab_InvoiceSchedule = 4,
		ARRecInvTab_AttributesNotes = 8
	}

	[Guid("BCE03742-F495-4193-A7CD-C72F2AA923A1")]
	public enum ARRefundPrefs
	{
		ARRefundDefaultTab = 1,
		ARRefundTransactionDate,
		ARRefundPostStatus,
		ARRefundPostDate
	}

	[Guid("41D30C24-694B-416F-AB79-F9BFC268D4E0")]
	public enum ARRefundTabBits
	{
		ARRefundTab_Refund = 1,
		ARRefundTab_GLDistribution = 2,
		ARRefundTab_PaymentsCredits = 4,
		ARRefundTab_AttributesNotes = 8
	}

	[Guid("382C2317-7B4C-41FE-84E6-D89EED38235B")]
	public enum ARReturnLIPrefs
	{
		ARReturnLIDefaultTab = 1,
		ARReturnLITransactionDate,
		ARReturnLIPostStatus,
		ARReturnLIPostDate,
		ARReturnLIReversalPostDate
	}

	[Guid("D47D8B1D-051E-4768-A95C-1C1E8825A2F3")]
	public enum ARReturnLITabBits
	{
		ARReturnLITab_Transaction = 1,
		ARReturnLITab_GLDistribution = 2,
		ARReturnLITab_AppliedTo = 4,
		ARReturnLITab_Notes = 8
	}

	[Guid("09DD3B3E-7601-43D7-A816-92149110B4DA")]
	public enum ARReturnPrefs
	{
		ARReturnDefaultTab = 1,
		ARReturnTransactionDate,
		ARReturnReturnedOnDate,
		ARReturnPrintStatus
	}

	/// <summary>
	/// Unlike the other transaction tab enums, this one has only three bits, so AttributesNotes is
	/// 4 here, not 8. A mask built with another tab enum would read 4 as a different tab; for
	/// example, 4 is PaymentsCredits in ARInvoiceTabBits.
	/// </summary>
	[Guid("9D7C8B13-BF83-4FA8-87CE-D99499D4C13E")]
	public enum ARReturnTabBits
	{
		ARReturnTab_Return = 1,
		ARReturnTab_LineItems = 2,
		ARReturnTab_AttributesNotes = 4
	}

	[Guid("F01A9C03-553A-49B7-803B-16CACEB5B906")]
	public enum AccountBudgetPrefs
	{
		AccountBudgetDefScenario = 1,
		AccountBudgetDefStartFiscalYear,
		AccountBudgetEnterBudgetsUsing
	}

	/// <summary>
	/// Seven single-bit tabs run from 0x1 to 0x40, so the mask with every tab set is 0x7F.
	/// </summary>
	[Guid("9FAC3AD9-8409-4603-9DD4-04100E79F19E")]
	public enum AccountTabBits
	{
		AccountTab_Account = 1,
		AccountTab_Attributes = 2,
		AccountTab_Activity = 4,
		AccountTab_Budgets = 8,
		AccountTab_Notes = 0x10,
		AccountTab_DefaultTransactionAttributes = 0x20,
		AccountTab_HistoryOfChanges = 0x40
	}

	[Guid("F064932E-9A15-4FD7-896E-F37D8CA362ED")]
	public enum AccrueMethods
	{
		AccrueMethods_ByDay = 1,
		AccrueMethods_ByWeek,
		AccrueMethods_ByMonth,
		AccrueMethods_ByPayPeriod,
		AccrueMethods_ByHoursWorked
	}

	[Guid("05848D27-758F-4EB0-98E9-35E3AC49D43F")]
	public enum AcctActivityPrefs
	{
		AcctActDefDisplay = 1,
		AcctActVarianceDefault,
		AcctActDefFiscalYear1,
		AcctActDefFiscalYear2,
		AcctActDefBudgetScenario,
		AcctActDefActivityType,
		AcctActDefBalanceDisplay,
		AcctActActivityTabRefresh,
		AcctActNormalTransDetails,
		AcctActControlTransDetails,
		AcctActLineItemTransSelection
	}

	[Guid("724317C2-7CE7-4F1A-BFA1-0F09E046A29B")]
	public enum AdminPrefs
	{
		adpSaveGlobalChgParams = 1,
		adpSaveImportParams,
		adpShowBeginBalMessage
	}

	[Guid("4C2D8962-C08B-4627-9535-8AE3B2F2FC88")]
	public enum AllocMgmtPrefs
	{
		amConfirmAllocate = 1
	}

	[Guid("7EC757A0-1754-40DF-A75B-6D3B3F756118")]
	public enum AssetActivityPrefs
	{
		AssetActivityShowDeleted = 1,
		AssetActivityDefaultDate
	}

	/// <summary>
	/// AssetListAltRowColor and AssetListMax share the value 1, so a value of 1 cannot tell them
	/// apart, and Enum.GetName or ToString may return either name.
	/// </summary>
	[Guid("76555A23-F41A-4444-BA57-5BC35AE6C3C7")]
	public enum AssetListGeneralItems
	{
		AssetListAltRowColor = 1,
		AssetListMax = 1
	}

	[Guid("EB85FE54-6E91-4C23-B12A-42FB104C05BB")]
	public enum AssetListLegendItems
	{
		AssetListLegendGeneral = 1
	}

	[Guid("12B6EF70-1372-428E-986F-13B85814E548")]
	public enum AssetPrefs
	{
		AssetDescription = 1,
		AssetDefaultTab
	}

	[Guid("41094D40-53D9-422B-A8C8-2BB23EDC5DB0")]
	public enum AssetTabs
	{
		AssetTab_Asset = 1,
		AssetTab_Distribution = 2,
		AssetTab_Activity = 4,
		AssetTab_ProjDep = 8,
		AssetTab_Actions = 0x10,
		AssetTab_Location = 0x20,
		AssetTab_Attributes = 0x40,
		AssetTab_Media = 0x80,
		AssetTab_Notes = 0x100,
		AssetTab_History = 0x200
	}

	/// <summary>
	/// Values run 1 through 10, then BBMOD_API_API is set to 23 and the members after it continue
	/// from 24 to 33, leaving 11 to 22 undefined. Members marked FHidden are hidden only from
	/// type-library browsers. They keep their values (API is 5, API_SERVER is 7, ACADEMY is 8) and
	/// can still be passed.
	/// </summary>
	[Guid("FFCF3631-CF87-11D3-90B4-00C04F37AA48")]
	public enum BBModuleNumber
	{
		BBMOD_AFN_STANDALONE = 1,
		BBMOD_AFN_AUTOMATION,
		BBMOD_Eltelix_Utility,
		BBMOD_WEB,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BBMOD_API,
		BBMOD_UNKNOWN,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BBMOD_API_SERVER,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BBMOD_ACADEMY,
		BBMOD_API_SERVER_NOUI,
		BBMOD_QUEUE,
		BBMOD_API_API = 23,
		BBMOD_API_APISERVER,
		BBMOD_ACADEMY_ACADEMY,
		BBMOD_TIE,
		BBMOD_INTEGRATION,
		BBMOD_BBNC,
		BBMOD_PEFE_INTEGRATION,
		BBMOD_API_LICENSEFREE,
		BBMOD_API_SERVER_LICENSEFREE,
		BBMOD_EE_DEGREEAUDITSPROCESSOR,
		BBMOD_API_VISTA_ADMIN
	}

	[Guid("2624C491-DFFD-11D3-9067-00C04F44F100")]
	public enum BBVersionInfo
	{
		BBVI_API_PRODUCT_VERSION = 1,
		BBVI_API_PRODUCT_BUILD,
		BBVI_OS_PLATFORMID,
		BBVI_OS_MAJOR,
		BBVI_OS_MINOR,
		BBVI_OS_BUILD,
		BBVI_API_PRODUCT_PATCH
	}

	/// <summary>
	/// Each bypass flag is one bit from 0x1 to 0x20000, and every member is FHidden, so
	/// type-library browsers don't list them. BYPASS_ALL is 0x3FEBF rather than the full 0x3FFFF.
	/// The missing 0x140 is BYPASS_LOCKS (0x40) plus BYPASS_REQUIRED_ATTRIBUTES (0x100), so passing
	/// BYPASS_ALL leaves those two bits clear; they must be ORed in separately when wanted.
	/// </summary>
	[Guid("A5EE8B52-D289-11D3-90B6-00C04F37AA48")]
	public enum BYPASS_FLAG
	{
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_CONVERT = 1,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_OBJECT = 2,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_LOCAL_TIMESTAMP_ON_SAVE = 4,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_THROW_AWAY_ON_SAVE = 8,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_LOCAL_IMPORTID_ON_SAVE = 0x10,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_AFN6XACCESS = 0x20,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_LOCKS = 0x40,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_SYSTEMRULES = 0x80,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_REQUIRED_ATTRIBUTES = 0x100,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_USER_REQUIRED_FIELDS = 0x200,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_GLOBAL_CHANGE = 0x400,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_IMPORT = 0x800,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_MERGE = 0x1000,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_INACTIVE_TABLE_ENTRY = 0x2000,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_EEREINTEGRATION = 0x4000,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_DEGREEAUDITS = 0x8000,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_FOR_OUTPUT = 0x10000,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_DATA_SECURITY_MASKING = 0x20000,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		BYPASS_ALL = 0x3FEBF
	}

	[Guid("739CEB9D-831A-4B68-9807-13A75BF4A607")]
	public enum BankPrefs
	{
		BankCheckTabForData = 1,
		BankDefaultTab,
		BankShowSaveDialog,
		BankWarnMultiCashAcctCodes,
		BankWarnCashAcctCodeOnMultiBanks,
		BankWarnNoBBSystemUsed,
		BankWarnNoRevenueForDepositAdj,
		BankWarnNoExpenseForPaymentAdj
	}

	[Guid("D3C05649-FDEF-482E-99C7-DF28B77098F4")]
	public enum BankTabBits
	{
		BankTab_Bank = 1,
		BankTab_Distributions = 2,
		BankTab_PaymentsCredits = 4,
		BankTab_Attributes = 8,
		BankTab_Notes = 0x10,
		BankTab_Deposits = 0x20
	}

	[Guid("215F4490-06E3-48B2-AE02-AF93BD08506E")]
	public enum BudgetMgtPrefs
	{
		bmDefBudgetScenario = 1,
		bmDefFiscalYear,
		bmDefView,
		bmEnterBudgetsUsing,
		bmValidateRowbyRow,
		bmDefProjectId,
		bmDefGrantID
	}
	/// <summary>
	/// Creatable coclass (FCanCreate) with ClassInterfaceType.None, so it exposes only the members
	/// of _CAddTrackForm and CAddTrackForm. Constructing it with new activates the COM object whose
	/// class ID is the Guid attribute. Each extern member below is forwarded by the runtime to that
	/// object.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("02D7CE9D-6B19-497D-A021-2C6B0FA42D4F")]
	[ComImport]
	public class CAddTrackFormClass : _CAddTrackForm, CAddTrackForm
	{
		/// <summary>
		/// The session context goes by ref with [In][Out], so after the call the caller's variable
		/// holds whatever reference the COM side leaves in it.
		/// </summary>
		[DispId(1610809346)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void Init([MarshalAs(UnmanagedType.Interface)][In][Out] ref IBBSessionContext oSC);

		/// <summary>
		/// set_Employee and get_Employee share DispId 1745027072, which makes them the put and get
		/// halves of one Employee property for late-bound callers. The setter takes the object by
		/// ref with [In][Out], so the callee can replace the caller's reference on return.
		/// </summary>
		[DispId(1745027072)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void set_Employee([MarshalAs(UnmanagedType.Interface)][In][Out] ref IBBDataObject __MIDL_4655);

		[DispId(1745027072)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern IBBDataObject get_Employee();

		/// <summary>
		/// oFormToCenterOn is optional and marshalled as IDispatch, so any COM-visible object may
		/// be passed, and C# callers may leave it out.
		/// </summary>
		[DispId(1610809347)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void ShowForm([MarshalAs(UnmanagedType.IDispatch)][In][Out][Optional] ref object oFormToCenterOn);

		[DispId(1610809348)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void CloseDown();
	}

	/// <summary>
	/// Creatable coclass activated the same way as CAddTrackFormClass and reached only through the
	/// members of _CCalculate and CCalculate.
	/// </summary>
	[Guid("B1EB1B76-41DA-46AF-B9FC-19C19C138AA2")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	public class CCalculateClass : _CCalculate, CCalculate
	{
		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void Init([MarshalAs(UnmanagedType.Interface)][In][Out] ref IBBSessionContext oSessionContext);

		[DispId(1610809354)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void CloseDown();

		/// <summary>
		/// CalculateHistoric receives the calculation object as [In] only. Calculate, below, takes
		/// it by ref with [In][Out], so only Calculate can hand a different object reference back
		/// to the caller.
		/// </summary>
		[DispId(1610809366)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void CalculateHistoric([MarshalAs(UnmanagedType.Interface)][In] IBBDataObject oCalculation);

		[DispId(1610809367)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void Calculate([MarshalAs(UnmanagedType.Interface)][In][Out] ref IBBDataObject oCalculation);

		/// <summary>
		/// The employee ID is passed by ref, so the callee may change the caller's int.
		/// </summary>
		[DispId(1610809458)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void LoadEmployeePaytype([In][Out] ref int lEmployeeID);

		/// <summary>
		/// Returns an int. strYear travels as a BSTR in both directions and dSchHrs is an optional
		/// in-out double, so the callee may overwrite both of the caller's variables.
		/// </summary>
		[DispId(1610809459)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern int GetSchedulePeriods(int lScheduleID, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string strYear, [In][Out][Optional] ref double dSchHrs);

		/// <summary>
		/// Takes the session context and a filters object, both by ref, and returns a BSTR that
		/// arrives as a .NET string.
		/// </summary>
		[DispId(1610809461)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ProcessPYConfigCompTypeFilter([MarshalAs(UnmanagedType.Interface)][In][Out] ref IBBSessionContext oSC, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oFilters);

		[DispId(1610809464)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern int GetOrgCompTypeID([In][Out] ref int lComptypeId);

		/// <summary>
		/// The start and end dates cross as BSTR strings, not DateTime, so their text format is
		/// whatever the COM side parses. lBankID and bSeparatePayment are optional, and the bool
		/// marshals by COM interop default as VARIANT_BOOL.
		/// </summary>
		[DispId(1610809487)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void APICalculate(int lEmployeeID, [MarshalAs(UnmanagedType.BStr)][In] string sStartDate, [MarshalAs(UnmanagedType.BStr)][In] string sEndDate, [In][Optional] int lBankID, [In][Optional] bool bSeparatePayment);
	}
	/// <summary>
	/// Event-raising coclass. ComSourceInterfaces names __CCompTypeHelper as its source interface
	/// in a null-separated, double-null-terminated string, and __CCompTypeHelper_Event lets .NET
	/// code attach handlers to those events. It also implements IBBObjectListener. Unlike the two
	/// classes above, it carries no FCanCreate flag.
	/// </summary>
	[Guid("60B5640F-DB41-425A-82AC-9092AE6B2476")]
	[ComSourceInterfaces("NORLETEC.__CCompTypeHelper\0\0")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class CCompTypeHelperClass : _CCompTypeHelper, CCompTypeHelper, __CCompTypeHelper_Event, IBBObjectListener
	{
		/// <summary>
		/// The three Missing members are FRestricted, so type-library browsers and scripting
		/// clients don't see them. PreserveSig stops the runtime from turning a failing HRESULT
		/// from these calls into an exception.
		/// </summary>
		[DispId(1610743808)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing7();

		[DispId(1610743809)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing8();

		[DispId(1610743810)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing9();

		/// <summary>
		/// Cancel is passed by ref, so the callee can change the caller's flag.
		/// </summary>
		[DispId(1610809365)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void Validate([In][Out] ref bool Cancel);

		/// <summary>
		/// ObjectEvent and MetaObjectEvent come from IBBObjectListener and carry no DispId. Each
		/// receives an event code, an object type, the affected object and a by-ref bCancel that
		/// the callee can change. MetaObjectEvent differs only in taking a bbMetaObjects type and
		/// an IBBMetaField in place of a data object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void ObjectEvent([In] bbObjectEvents lObjectEvent, [In] bbDataObjConstants lObjectType, [MarshalAs(UnmanagedType.Interface)][In] IBBDataObject oDataObject, [In][Out] ref bool bCancel);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void MetaObjectEvent([In] bbObjectEvents lObjectEvent, [In] bbMetaObjects lObjectType, [MarshalAs(UnmanagedType.Interface)][In] IBBMetaField oMetaObject, [In][Out] ref bool bCancel);
	}
}
