namespace NORLETEC
{
    using System;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    
    
    /// <summary>Enumerated constants for LanteVoDefaults</summary>
    [System.Runtime.InteropServices.GuidAttribute("EFC025A7-CF06-11D5-909C-00C04F597E91")]
    public enum optionDefaultSelections
    {
        
        /// <summary>General Ledger Records - General</summary>
        dsl_GLRECS_General = 0,

        /// <summary>General Ledger Records - Account</summary>
        dsl_GLRECS_ACCOUNT = 1,

        /// <summary>General Ledger Records - Account Activity</summary>
        dsl_GLRECS_ACCOUNT_ACTIVITY = 2,

        /// <summary>General Ledger Records - Project</summary>
        dsl_GLRECS_PROJECT = 3,

        /// <summary>General Ledger Records - Project Activity</summary>
        dsl_GLRECS_PROJECT_ACTIVITY = 4,

        /// <summary>General Ledger Records - Transaction</summary>
        dsl_GLRECS_TRANSACTION = 5,

        /// <summary>General Ledger Records - Visual Chart Organizer</summary>
        dsl_GLRECS_VISUALCHARTORGANIZER = 6,

        /// <summary>General Ledger Records - Journal Entry</summary>
        dsl_GLRECS_JOURNALENTRY = 7,

        /// <summary>General Ledger Records - Journal Entry Process</summary>
        dsl_GLRECS_JOURNALENTRY_PROCESSES = 8,

        /// <summary>General Ledger Records - Journal Entry Post Options</summary>
        dsl_GLRECS_JOURNALENTRY_POSTOPTIONS = 9,

        /// <summary>General Ledger Records - Journal Entry Batch Reports</summary>
        dsl_GLRECS_JOURNALENTRY_BATCHREPORTS = 10,

        /// <summary>General Ledger Records - Budget Management</summary>
        dsl_GLRECS_BUDGETMANAGEMENT = 11,

        /// <summary>Accounts Payable Records - General</summary>
        dsl_APRECS_General = 12,

        /// <summary>Accounts Payable Records - Vendor</summary>
        dsl_APRECS_Vendor = 13,

        /// <summary>Accounts Payable Records - Vendor Activity</summary>
        dsl_APRECS_Vendor_Activity = 14,

        /// <summary>Accounts Payable Records - Vendor Summary</summary>
        dsl_APRECS_Vendor_Summary = 15,

        /// <summary>Accounts Payable Records - Invoice</summary>
        dsl_APRECS_Invoice = 16,

        /// <summary>Accounts Payable Records - Invoice Activity</summary>
        dsl_APRECS_Invoice_Activity = 17,

        /// <summary>Accounts Payable Records - Recurring Invoice</summary>
        dsl_APRECS_RecurringInvoice = 18,

        /// <summary>Accounts Payable Records - Credit Memo</summary>
        dsl_APRECS_CreditMemo = 19,

        /// <summary>Accounts Payable Records - Credit Memo Activity</summary>
        dsl_APRECS_CreditMemo_Activity = 20,

        /// <summary>Accounts Payable Records - Purchase Order</summary>
        dsl_APRECS_PurchaseOrder = 21,

        /// <summary>Accounts Payable Records - Purchase Order Activity</summary>
        dsl_APRECS_PurchaseOrder_Activity = 22,

        /// <summary>Accounts Payable Records - Payment - Create Payment</summary>
        dsl_APRECS_Payment_CreatePayment = 23,

        /// <summary>Accounts Payable Records - Bank</summary>
        dsl_APRECS_Bank = 24,

        /// <summary>Accounts Payable Colors - General</summary>
        dsl_APCOLORS_General = 25,

        /// <summary>Accounts Payable Colors - Invoice Activity</summary>
        dsl_APCOLORS_InvoiceActivity = 26,

        /// <summary>Accounts Payable Colors - Credit Memo Activity</summary>
        dsl_APCOLORS_CreditMemoActivity = 27,

        /// <summary>Accounts Payable Colors - Purchase Order Activity</summary>
        dsl_APCOLORS_PurchaseOrderActivity = 28,

        /// <summary>Accounts Payable Colors - Bank</summary>
        dsl_APCOLORS_Bank = 29,

        /// <summary>Accounts Payable Colors - Receipt Line Items</summary>
        dsl_APCOLORS_ReceiptLineItems = 30,

        /// <summary>Accounts Payable Colors - Line Items</summary>
        dsl_APCOLORS_LineItems = 31,

        /// <summary>Accounts Payable Colors - Vendor Addresses</summary>
        dsl_APCOLORS_VendorAddresses = 32,

        /// <summary>Accounts Payable Colors - Recur Activity</summary>
        dsl_APCOLORS_RecurActivity = 33,

        /// <summary>Accounts Payable Colors - Bank Register</summary>
        dsl_APCOLORS_BankRegister = 34,

        /// <summary>Accounts Payable Colors - Record Manual Check</summary>
        dsl_APCOLORS_RecordManualCheck = 35,

        /// <summary>Accounts Payable Colors - Create Payments</summary>
        dsl_APCOLORS_CreatePayments = 36,

        /// <summary>Accounts Payable Colors - AP Transactions</summary>
        dsl_APCOLORS_APTransactions = 37,

        /// <summary>General Ledger Colors - General</summary>
        dsl_GLCOLORS_General = 38,

        /// <summary>General Ledger Colors - Budget Management</summary>
        dsl_GLCOLORS_BudgetManagement = 39,

        /// <summary>General Ledger Colors - Journal Entry</summary>
        dsl_GLCOLORS_JournalEntry = 40,

        /// <summary>General Ledger Colors - Visual Chart Organizer</summary>
        dsl_GLCOLORS_VisualChartOrganizer = 41,

        /// <summary>Accounts Payable Records - Line Item</summary>
        dsl_APRECS_LineItem = 42,

        /// <summary>Accounts Payable Records - Receipt Line Item</summary>
        dsl_APRECS_ReceiptLI = 43,

        /// <summary>Fixed Assets Records - General</summary>
        dsl_FARECS_General = 44,

        /// <summary>Fixed Assets Records - Asset</summary>
        dsl_FARECS_Asset = 45,

        /// <summary>Fixed Assets Records - Asset Activity</summary>
        dsl_FARECS_AssetActivity = 46,

        /// <summary>Fixed Assets Records - Transaction</summary>
        dsl_FARECS_Transaction = 47,

        /// <summary>Fixed Assets Records - Transaction Activity</summary>
        dsl_FARECS_TransactionActivity = 48,

        /// <summary>Fixed Assets Colors - General</summary>
        dsl_FACOLORS_General = 49,

        /// <summary>Fixed Assets Colors - Transactions</summary>
        dsl_FACOLORS_Transactions = 50,

        /// <summary>Fixed Assets Colors - Asset List</summary>
        dsl_FACOLORS_AssetList = 51,

        /// <summary>Fixed Assets Colors - Projected Depreciation</summary>
        dsl_FACOLORS_ProjectedDepreciation = 52,

        /// <summary>Queue Colors</summary>
        dsl_COLORS_QUEUE = 53,

        /// <summary>Accounts Receivable Records - General</summary>
        dsl_ARRECS_General = 54,

        /// <summary>Accounts Receivable Records - Billing Item</summary>
        dsl_ARRECS_BillingItem = 55,

        /// <summary>Accounts Receivable Records - Charge</summary>
        dsl_ARRECS_Charge = 56,

        /// <summary>Accounts Receivable Records - Credit</summary>
        dsl_ARRECS_Credit = 57,

        /// <summary>Accounts Receivable Records - Invoice LI</summary>
        dsl_ARRECS_InvoiceLI = 58,

        /// <summary>Accounts Receivable Records - Return LI</summary>
        dsl_ARRECS_ReturnLI = 59,

        /// <summary>Accounts Receivable Records - Refund</summary>
        dsl_ARRECS_Refund = 60,

        /// <summary>Accounts Receivable Records - Client</summary>
        dsl_ARRECS_Client = 61,

        /// <summary>Accounts Receivable Records - Invoice</summary>
        dsl_ARRECS_Invoice = 62,

        /// <summary>Accounts Receivable Records - Return</summary>
        dsl_ARRECS_Return = 63,

        /// <summary>Accounts Receivable Records - Deposit</summary>
        dsl_ARRECS_Deposit = 64,

        /// <summary>Accounts Receivable Records - Payment</summary>
        dsl_ARRECS_Payment = 65,

        /// <summary>Accounts Receivable Records - Recurring Invoice</summary>
        dsl_ARRECS_RecInv = 66,

        /// <summary>Accounts Receivable Colors - Recurring Invoice Activity</summary>
        dsl_ARCOLORS_RecInvActivity = 67,

        /// <summary>Accounts Receivable Records - Client Activity</summary>
        dsl_ARRECS_ClientAct = 68,

        /// <summary>Accounts Receivable Records - Client Summary</summary>
        dsl_ARRECS_ClientSum = 69,

        /// <summary>Accounts Receivable Colors - Charge Activity</summary>
        dsl_ARCOLORS_ChargeAct = 70,

        /// <summary>Accounts Receivable Colors - Credit Activity</summary>
        dsl_ARCOLORS_CreditAct = 71,

        /// <summary>Accounts Receivable Colors - Invoice Activity</summary>
        dsl_ARCOLORS_InvoiceAct = 72,

        /// <summary>Accounts Receivable Colors - Return Activity</summary>
        dsl_ARCOLORS_ReturnAct = 73,

        /// <summary>Accounts Receivable Colors - Refund Activity</summary>
        dsl_ARCOLORS_RefundAct = 74,

        /// <summary>Accounts Receivable Colors - Payment Activity</summary>
        dsl_ARCOLORS_PaymentAct = 75,

        /// <summary>Accounts Receivable Colors - Address</summary>
        dsl_ARCOLORS_Address = 76,

        /// <summary>Accounts Receivable Records - Charge/LI Application</summary>
        dsl_ARRECS_ChargeLIApp = 77,

        /// <summary>Accounts Receivable Records - Payment/Credit Application</summary>
        dsl_ARRECS_PaymentCreditApp = 78,

        /// <summary>Education Advancement Records - General</summary>
        dsl_EARECS_General = 79,

        /// <summary>Education Advancement Records - Room</summary>
        dsl_EARECS_Room = 80,

        /// <summary>Education Advancement Records - Applicant</summary>
        dsl_EARECS_Applicant = 81,

        /// <summary>Education Advancement Records - Student</summary>
        dsl_EARECS_Student = 82,

        /// <summary>Education Advancement Records - Faculty</summary>
        dsl_EARECS_Faculty = 83,

        /// <summary>Education Advancement Records - Course</summary>
        dsl_EARECS_Course = 84,

        /// <summary>Education Advancement Records - Organization</summary>
        dsl_EARECS_Organization = 85,

        /// <summary>Education Advancement Colors - General</summary>
        dsl_EACOLORS_General = 86,

        /// <summary>Education Advancement Colors - Event</summary>
        dsl_EACOLORS_Event = 87,

        /// <summary>Education Advancement Colors - Applicant</summary>
        dsl_EACOLORS_Applicant = 88,

        /// <summary>Education Advancement Colors - Student</summary>
        dsl_EACOLORS_Student = 89,

        /// <summary>Education Advancement Colors - Room</summary>
        dsl_EACOLORS_Room = 90,

        /// <summary>Education Advancement Records - Academic Year</summary>
        dsl_EARECS_AcademicYear = 91,

        /// <summary>Education Advancement Colors - Course</summary>
        dsl_EACOLORS_Course = 93,

        /// <summary>Education Advancement Records - Course Limits</summary>
        dsl_EARECS_CourseLimits = 94,

        /// <summary>Education Advancement Records - Attendance</summary>
        dsl_EARECS_Attendance = 95,

        /// <summary>Education Advancement Records - Individual</summary>
        dsl_EARECS_Individual = 96,

        /// <summary>Education Advancement Records - Course Requests</summary>
        dsl_EARECS_CourseRequests = 97,

        /// <summary>Education Advancement Records - Scheduling</summary>
        dsl_EARECS_Scheduling = 98,

        /// <summary>Education Advancement Colors - Master Schedule</summary>
        dsl_EACOLORS_MasterSchedule = 99,

        /// <summary>Education Advancement Colors - Student Schedule</summary>
        dsl_EACOLORS_StudentSchedule = 100,

        /// <summary>Education Advancement Colors - Attendance</summary>
        dsl_EACOLORS_Attendance = 101,

        /// <summary>Education Advancement Colors - Course Requests</summary>
        dsl_EACOLORS_CourseRequests = 102,

        /// <summary>Education Advancement Records - Grades</summary>
        dsl_EARECS_GRADES = 103,

        /// <summary>Education Advancement Colors - Grades</summary>
        dsl_EACOLORS_Grades = 104,

        /// <summary>Education Advancement Colors - Address</summary>
        dsl_EACOLORS_Address = 105,

        /// <summary>Education Advancement Colors - Actions</summary>
        dsl_EACOLORS_Actions = 106,

        /// <summary>Education Advancement Records - Course Grades</summary>
        dsl_EARECS_CourseGrades = 107,

        /// <summary>Education Advancement Colors - Organization</summary>
        dsl_EACOLORS_Organization = 108,

        /// <summary>Education Advancement Colors - Individual</summary>
        dsl_EACOLORS_Individual = 109,

        /// <summary>Admin - Global Change</summary>
        dsl_ADMIN_GlobalChange = 110,

        /// <summary>Admin - Import</summary>
        dsl_ADMIN_Import = 111,

        /// <summary>Admin - Queue</summary>
        dsl_ADMIN_Queue = 112,

        /// <summary>Payroll Records - Employee</summary>
        dsl_PYRECS_Employee = 113,

        /// <summary>Education Advancement Records - EA Address</summary>
        dsl_EARECS_EAAddress = 114,

        /// <summary>Payroll Records - General</summary>
        dsl_PYRECS_General = 115,

        /// <summary>Payroll Records - Employee Summary</summary>
        dsl_PYRECS_Employee_EmployeeSummary = 116,

        /// <summary>Payroll Records - Employee &gt; Employee Activity</summary>
        dsl_PYRECS_Employee_EmployeeActicity = 117,

        /// <summary>Payroll Records - Time And Attendance Entry</summary>
        dsl_PYRECS_TimeAndAttendanceEntry = 118,

        /// <summary>Payroll Records - Payment</summary>
        dsl_PYRECS_Payment = 119,

        /// <summary>Payroll Records - Payment &gt; Create Payment</summary>
        dsl_PYRECS_Payment_CreatePayment = 120,

        /// <summary>Payroll Colors - General</summary>
        dsl_PYCOLORS_General = 121,

        /// <summary>Payroll Colors - Employee Comp/Ded</summary>
        dsl_PYCOLORS_EmployeeCompDed = 122,

        /// <summary>Payroll Colors - Employee Activity</summary>
        dsl_PYCOLORS_EmployeeActivity = 123,

        /// <summary>Payroll Colors - Attendance Activity</summary>
        dsl_PYCOLORS_AttSumm = 124,

        /// <summary>Payroll Colors - Time Entry</summary>
        dsl_PYCOLORS_TimeEntry = 125,

        /// <summary>Payroll Colors - Attendance Entry</summary>
        dsl_PYCOLORS_AttEntry = 126,

        /// <summary>Payroll Colors - Create Payment</summary>
        dsl_PYCOLORS_CreatePayment = 127,

        /// <summary>Payroll Colors - Bank</summary>
        dsl_PYCOLORS_Bank = 128,

        /// <summary>Payroll Colors - Bank Register</summary>
        dsl_PYCOLORS_BankRegister = 129,

        /// <summary>Payroll Colors - Record Manual Check</summary>
        dsl_PYCOLORS_RecManCheck = 130,

        /// <summary>Education Advancement Colors - Faculty</summary>
        dsl_EACOLORS_Faculty = 131,

        /// <summary>Student Billing Records - General</summary>
        dsl_SBRECS_General = 132,

        /// <summary>Student Billing Records - Billing Item</summary>
        dsl_SBRECS_BillingItem = 133,

        /// <summary>Student Billing Records - Charge</summary>
        dsl_SBRECS_Charge = 134,

        /// <summary>Student Billing Records - Credit</summary>
        dsl_SBRECS_Credit = 135,

        /// <summary>Student Billing Records - Refund</summary>
        dsl_SBRECS_Refund = 136,

        /// <summary>Student Billing Records - Return</summary>
        dsl_SBRECS_Return = 137,

        /// <summary>Student Billing Records - Deposit</summary>
        dsl_SBRECS_Deposit = 138,

        /// <summary>Student Billing Records - Payment</summary>
        dsl_SBRECS_Payment = 139,

        /// <summary>Student Billing Records - Activity</summary>
        dsl_SBRECS_Activity = 140,

        /// <summary>Student Billing Records - Activity Summary</summary>
        dsl_SBRECS_ActivitySummary = 141,

        /// <summary>Student Billing Colors - Charge Activity</summary>
        dsl_SBCOLORS_ChargeAct = 142,

        /// <summary>Student Billing Colors - Credit Activity</summary>
        dsl_SBCOLORS_CreditAct = 143,

        /// <summary>Student Billing Colors - Refund Activity</summary>
        dsl_SBCOLORS_RefundAct = 144,

        /// <summary>Student Billing Colors - Payment Activity</summary>
        dsl_SBCOLORS_PaymentAct = 145,

        /// <summary>Student Billing Colors - Address</summary>
        dsl_SBCOLORS_Address = 146,

        /// <summary>Student Billing Records - Advance Deposit</summary>
        dsl_SBRECS_AdvanceDeposit = 147,

        /// <summary>Student Billing Records - Student</summary>
        dsl_SBRECS_Student = 148,

        /// <summary>Student Billing Records - Individual</summary>
        dsl_SBRECS_Individual = 149,

        /// <summary>Student Billing Records - Organization</summary>
        dsl_SBRECS_Organization = 150,

        /// <summary>Student Billing Colors - Student</summary>
        dsl_SBCOLORS_Student = 151,

        /// <summary>Student Billing Colors - Individual</summary>
        dsl_SBCOLORS_Individual = 152,

        /// <summary>Student Billing Colors - Organization</summary>
        dsl_SBCOLORS_Organization = 153,

        /// <summary>Student Billing Records - Financial Aid</summary>
        dsl_SBRECS_FinancialAid = 154,

        /// <summary>Student Billing Records - Auto-Payments</summary>
        dsl_SBRECS_AutoPayments = 155,

        /// <summary>Student Billing Colors - Billing Items Schedule</summary>
        dsl_SBCOLORS_BillingItemsSched = 156,

        /// <summary>Student Billing Colors - Advance Deposits Schedule</summary>
        dsl_SBCOLORS_AdvDepositsSched = 157,

        /// <summary>Student Billing Colors - Financial Aid Schedule</summary>
        dsl_SBCOLORS_FinAidSched = 158,

        /// <summary>Student Billing Records - Charge Application</summary>
        dsl_SBRECS_ChargeApp = 159,

        /// <summary>Student Billing Records - Payment/Credit Application</summary>
        dsl_SBRECS_PaymentCreditApp = 160,

        /// <summary>Student Billing Records - Billing Schedule</summary>
        dsl_SBRECS_BillingSchedule = 161,

        /// <summary>Accounts Receivable - AR Autopayments</summary>
        dsl_ARRECS_AutoPayments = 162,

        /// <summary>Cash Receipts Records - Deposit</summary>
        dsl_CRRECS_Deposit = 163,

        /// <summary>Cash Receipt Records - Payment</summary>
        dsl_CRRECS_Payment = 164,

        /// <summary>Student Billing Records - Address</summary>
        dsl_SBRECS_SBAddress = 165,

        /// <summary>General Ledger Records - Grant</summary>
        dsl_GLRECS_GRANT = 166,

        /// <summary>General Ledger Records - Grant Activity</summary>
        dsl_GLRECS_GRANT_ACTIVITY = 167,

        /// <summary>General Ledger Records - Project Budget</summary>
        dsl_GLRECS_PROJECT_BUDGET = 168,

        /// <summary>Student Billing Records - Invoice</summary>
        dsl_SBRECS_Invoice = 169,

        /// <summary>Student Billing Records - Invoice LI</summary>
        dsl_SBRECS_InvoiceLI = 170,

        /// <summary>Student Billing Records - Return LI</summary>
        dsl_SBRECS_ReturnLI = 171,

        /// <summary>Student Billing Colors - Invoice Activity</summary>
        dsl_SBCOLORS_InvoiceActivity = 172,

        /// <summary>Student Billing Colors - Return Activity</summary>
        dsl_SBCOLORS_ReturnActivity = 173,

        /// <summary>General Ledger Colors - GenAR Transaction</summary>
        dsl_GLCOLORS_GenARTransaction = 174,

        /// <summary>Education Advancement Records - Residence Life</summary>
        dsl_EARECS_ResidenceLife = 175,

        /// <summary>Education Advancement Records - Residence Hall</summary>
        dsl_EARECS_ResidenceHall = 176,
    }
    
    /// <summary>Enumerated constants for LanteVoEnums</summary>
    [System.Runtime.InteropServices.GuidAttribute("EFC025A6-CF06-11D5-909C-00C04F597E91")]
    public enum optionMasks
    {
        
        /// <summary>General</summary>
        oms_General = 1,

        /// <summary>Home</summary>
        oms_Home = 2,

        /// <summary>Records</summary>
        oms_Records = 4,

        /// <summary>Query</summary>
        oms_Query = 8,

        /// <summary>Export</summary>
        oms_Export = 16,

        /// <summary>Reporting</summary>
        oms_Reporting = 32,

        /// <summary>Mail</summary>
        oms_Mail = 64,

        /// <summary>Batch</summary>
        oms_Batch = 128,

        /// <summary>Admin</summary>
        oms_Admin = 256,

        /// <summary>Color</summary>
        oms_Color = 1024,

        /// <summary>Printing</summary>
        oms_Printing = 2048,

        /// <summary>File Locations</summary>
        oms_FileLocations = 4096,

        /// <summary>Fast</summary>
        oms_Fast = 8192,
    }
    
    /// <summary>Enumerated constants for PrintPreferencesSetting</summary>
    [System.Runtime.InteropServices.GuidAttribute("9DBBD8B8-6C82-4BC0-95D7-F0F0C3B9A572")]
    public enum printPrefs
    {
        
        /// <summary>General - Account Profile Report</summary>
        ppfGenAccountProfile = 1,

        /// <summary>General - Chart of Accounts List</summary>
        ppfGenChartOfAccounts = 2,

        /// <summary>General - Fund Profile Report</summary>
        ppfGenFundProfile = 3,

        /// <summary>General - Project Profile Report</summary>
        ppfGenProjectProfile = 4,

        /// <summary>General - Fee Schedule Profile Report</summary>
        ppfGenFeeScheduleProfile = 5,

        /// <summary>General - Pool Profile Report</summary>
        ppfGenPoolProfile = 6,

        /// <summary>Accounts Payable - Vendor Profile Report</summary>
        ppfAPVendorProfile = 7,

        /// <summary>Accounts Payable - Purchase Order Forms</summary>
        ppfAPPOForms = 8,

        /// <summary>Accounts Payable - Prepayment Control Report</summary>
        ppfAPPrePaymentReport = 9,

        /// <summary>Fixed Asset - Asset Profile Report</summary>
        ppfFAAssetProfile = 10,

        /// <summary>Fixed Asset - Asset Tag Labels</summary>
        ppfFAAssetLabels = 11,

        /// <summary>Accounts Receivable - Recurring Invoice</summary>
        ppfARRecurringInvoice = 12,

        /// <summary>Accounts Receivable - Client Profile</summary>
        ppfARClientProfile = 13,

        /// <summary>Accounts Receivable - Invoice(s)</summary>
        ppfARInvoices = 14,

        /// <summary>Accounts Receivable - Receipt(s)</summary>
        ppfARReceipts = 15,

        /// <summary>Accounts Receivable - Credit Memo(s)</summary>
        ppfCreditMemos = 16,

        /// <summary>Accounts Receivable - Debit Memo</summary>
        ppfDebitMemos = 17,

        /// <summary>Education Advancement - Student Status List</summary>
        ppfEAStudentStatus = 18,

        /// <summary>Payroll - Employee Profile Report</summary>
        ppfPYEmployeeProfile = 19,

        /// <summary>Education Advancement - Applicant Status List</summary>
        ppfEAApplicantStatus = 20,

        /// <summary>Education Advancement - Course Requests</summary>
        ppfEAStudentRequest = 21,

        /// <summary>Education Advancement - Schedule Report</summary>
        ppfEASchedule = 22,

        /// <summary>Education Advancement - Schedule List</summary>
        ppfEAScheduleList = 23,

        /// <summary>Payroll - Employees Profile</summary>
        ppfPYEmployeesProfile = 24,

        /// <summary>Payroll - Deduction Profile</summary>
        ppfPYDeductionProfile = 25,

        /// <summary>Payroll - Benefit Profile</summary>
        ppfPYBenefitProfile = 26,

        /// <summary>Payroll - Pay Type Profile</summary>
        ppfPYPayTypeProfile = 27,

        /// <summary>Payroll - Position Profile</summary>
        ppfPYPositionProfile = 28,

        /// <summary>Student Billing - Student Profile Report</summary>
        ppfSBStudentProfile = 29,

        /// <summary>Student Billing - Individual Profile Report</summary>
        ppfSBIndividualProfile = 30,

        /// <summary>Student Billing - Organization Profile Report</summary>
        ppfSBOrganizationProfile = 31,

        /// <summary>Student Billing - Receipt(s)</summary>
        ppfSBReceipts = 32,

        /// <summary>Student Billing - Credit Memo(s)</summary>
        ppfSBCreditMemos = 33,

        /// <summary>Student Billing - Debit Memo(s)</summary>
        ppfSBDebitMemos = 34,

        /// <summary>Student Billing - Product By Item Profile Report</summary>
        ppfSBProductBIProfile = 35,

        /// <summary>Integration Activity Report</summary>
        ppfINTIntegrationActivityReport = 36,

        /// <summary>Matched Records Report</summary>
        ppfINTMatchedRecordsReport = 37,

        /// <summary>Payroll - Payroll Register</summary>
        ppfPYPayrollRegister = 38,

        /// <summary>Payroll - Time Entry Batch Report</summary>
        ppfPYTimeEntryBatch = 39,
    }
    
    /// <summary>Enumerated constants for LanteVoProjectPreferences</summary>
    [System.Runtime.InteropServices.GuidAttribute("B0B1C7A9-3FC0-4CC9-9F4F-0424CC38BF8A")]
    public enum projectPrefs
    {
        
        /// <summary>Check Tabs for Data</summary>
        projectCheckTabForData = 1,

        /// <summary>Default Tab</summary>
        projectDefaultTab = 2,
    }
    
    /// <summary>Enumerated constants for Payroll Employee Activity Filters</summary>
    [System.Runtime.InteropServices.GuidAttribute("1B7AFA23-EC7F-4311-87BB-57ACF03981B5")]
    public enum pyEmpActivityFilterTypes
    {
        
        /// <summary>First Pair for PeriodEnd Date</summary>
        pyFiltvalue_EmpActivity_PeriodEndFromDt1 = 1,

        /// <summary>Second Pair for PeriodEnd Date</summary>
        pyFiltvalue_EmpActivity_PeriodEndFromDt2 = 2,

        /// <summary>First Pair for Pay Date</summary>
        pyFiltvalue_EmpActivity_PayDateToDt1 = 3,

        /// <summary>Second Pair for Pay Date</summary>
        pyFiltvalue_EmpActivity_PayDateToDt2 = 4,
        /// <summary>
        /// Status filter code. The numbers in this enum are what the COM component receives, so 5
        /// must stay fixed: renumbering or inserting a member ahead of it would make existing
        /// callers select a different filter. Codes 1 to 4 are two date pairs (period end date,
        /// then pay date), so status is the first code that is not a date. It is a separate code
        /// from pyFiltvalue_EmpActivity_StatusChanged at 17.
        /// </summary>
        pyFiltvalue_EmpActivity_Status = 5,

        /// <summary>Include Tax</summary>
        pyFiltvalue_EmpActivity_IncludeTax = 6,

        /// <summary>Benefit Filter</summary>
        pyFiltvalue_EmpActivity_BenefitFilter = 7,

        /// <summary>Benefit Option Filter</summary>
        pyFiltvalue_EmpActivity_BenefitOptionFilter = 8,

        /// <summary>Deduction Filter</summary>
        pyFiltvalue_EmpActivity_DeductionFilter = 9,

        /// <summary>Deduction Option Filter</summary>
        pyFiltvalue_EmpActivity_DeductionOptionFilter = 10,

        /// <summary>Pay Filter</summary>
        pyFiltvalue_EmpActivity_PayFilter = 11,

        /// <summary>Pay Option Filter</summary>
        pyFiltvalue_EmpActivity_PayOptionFilter = 12,

        /// <summary>Tax Filter</summary>
        pyFiltvalue_EmpActivity_TaxFilter = 13,

        /// <summary>Period End Date Option</summary>
        pyFiltvalue_EmpActivity_PeriodEndDateOption = 14,

        /// <summary>Pay Date Option</summary>
        pyFiltvalue_EmpActivity_PayDateOption = 15,

        /// <summary>Tax Option Filter</summary>
        pyFiltvalue_EmpActivity_TaxOptionFilter = 16,

        /// <summary>Status Changed</summary>
        pyFiltvalue_EmpActivity_StatusChanged = 17,
    }
    
    /// <summary>Enumerated constants for Payroll Employee Attendance Filters</summary>
    [System.Runtime.InteropServices.GuidAttribute("D7603CDB-8801-49F8-8290-5E6A68CE5686")]
    public enum pyEmpAttendanceFilterTypes
    {
        
        /// <summary>Start From Date</summary>
        pyFiltvalue_EmpAtt_StartFromDt = 1,

        /// <summary>Start To Date</summary>
        pyFiltvalue_EmpAtt_StartToDt = 2,

        /// <summary>End From Date</summary>
        pyFiltvalue_EmpAtt_EndFromDt = 3,

        /// <summary>End To Date</summary>
        pyFiltvalue_EmpAtt_EndToDt = 4,

        /// <summary>From Days</summary>
        pyFiltvalue_EmpAtt_FromDays = 5,

        /// <summary>To Days</summary>
        pyFiltvalue_EmpAtt_ToDays = 6,

        /// <summary>Attendance Records</summary>
        pyFiltvalue_EmpAtt_Records = 7,
        /// <summary>
        /// Attendance ID filter code, numbered right after the Records code at 7. Codes only mean
        /// something within their own enum: 8 here is not the same filter as 8 in
        /// pyFlexDisbFilterTypes, so pass each value with the enum type it belongs to. Keep the
        /// value fixed, because the COM component reads the number and not the name.
        /// </summary>
        pyFiltvalue_EmpAtt_AttendanceID = 8,
    }
    
    /// <summary>Enumerated constants for Payroll Event Filters</summary>
    [System.Runtime.InteropServices.GuidAttribute("BAB8650A-995B-476C-AAF0-295DE0EB548E")]
    public enum pyFilterEventTypes
    {
        
        /// <summary>Scheduled From Date</summary>
        pyFiltvalue_Event_ScheduledFromDt = 1,

        /// <summary>Scheduled To Date</summary>
        pyFiltvalue_Event_ScheduledToDt = 2,

        /// <summary>Actual From Date</summary>
        pyFiltvalue_Event_ActualFromDt = 3,

        /// <summary>Actual To Date</summary>
        pyFiltvalue_Event_ActualToDt = 4,

        /// <summary>Approved By(Supervisor)</summary>
        pyFiltvalue_Event_ApprovedBy = 5,

        /// <summary>Records</summary>
        pyFiltvalue_Event_Records = 6,
        /// <summary>
        /// Event ID filter code, numbered right after the Records code at 6. It is 7 here but 8 for
        /// the matching attendance code, so the two enums cannot share one numeric constant. As
        /// with the other filter enums, changing the value would make existing callers select a
        /// different filter.
        /// </summary>
        pyFiltvalue_Event_EventID = 7,
    }
    
    /// <summary>Enumerated constants for Timebatch Filters</summary>
    [System.Runtime.InteropServices.GuidAttribute("F3DC8B28-D35F-44B2-BFE0-328AD152010C")]
    public enum pyFilterTimebatchTypes
    {
        
        /// <summary>Start From Date</summary>
        pyFiltvalue_Timebatch_BatchStartFromDt = 1,

        /// <summary>Start To Date</summary>
        pyFiltvalue_Timebatch_BatchStartToDt = 2,

        /// <summary>End From Date</summary>
        pyFiltvalue_Timebatch_BatchEndFromDt = 3,

        /// <summary>End To Date</summary>
        pyFiltvalue_Timebatch_BatchEndToDt = 4,

        /// <summary>From Batch Numbers</summary>
        pyFiltvalue_Timebatch_BatchNumbersFrom = 5,

        /// <summary>To Batch Numbers</summary>
        pyFiltvalue_Timebatch_BatchNumbersTo = 6,

        /// <summary>Include Posted Records</summary>
        pyFiltvalue_Timebatch_BatchStatus = 7,
    }
    
    /// <summary>Enumerated constants for Payroll Flex Disbursement Filters</summary>
    [System.Runtime.InteropServices.GuidAttribute("474AD1A1-05A0-4C9B-B252-B250EDB6FD31")]
    public enum pyFlexDisbFilterTypes
    {
        
        /// <summary>Pay From Date</summary>
        pyFiltvalue_Flex_PayFromDt = 1,

        /// <summary>Pay To Date</summary>
        pyFiltvalue_Flex_PayToDt = 2,

        /// <summary>Disbursement From Date</summary>
        pyFiltvalue_Flex_DisbursementFromDt = 3,

        /// <summary>Disbursement To Date</summary>
        pyFiltvalue_Flex_DisbursementToDt = 4,

        /// <summary>Disbursement From Amount</summary>
        pyFiltvalue_Flex_DisbursementFromAmt = 5,

        /// <summary>Disbursement To Amount</summary>
        pyFiltvalue_Flex_DisbursementToAmt = 6,

        /// <summary>Flex</summary>
        pyFiltvalue_Flex_FlexID = 7,

        /// <summary>Records</summary>
        pyFiltvalue_Flex_Record = 8,
    }
    
    /// <summary>Enumerated constants for LanteVoSummaryQueryMethods</summary>
    [System.Runtime.InteropServices.GuidAttribute("E059D9AD-3A90-4C92-BF41-765EA5FD9367")]
    public enum qrySummaryMethods
    {
        
        /// <summary>Automatically apply all filter criteria</summary>
        qsmAutoApplyAllCriteria = 0,

        /// <summary>Run query with no criteria</summary>
        qsmNoCriteria = 1,

        /// <summary>Ask for summary criteria</summary>
        qsmAskForSummaryCriteria = 2,
    }
    
    /// <summary>Enumerated constants for LanteVoQueryPreferences</summary>
    [System.Runtime.InteropServices.GuidAttribute("82D1A9E9-8EC6-4234-8C07-5C2DA58E1CCE")]
    public enum queryPrefs
    {
        
        /// <summary>Default Query Format</summary>
        qpfDefaultQueryFormat = 2,

        /// <summary>Query Tabs to be Included</summary>
        qpfIncludeIn = 3,

        /// <summary>Default Tab</summary>
        qpfDefaultTab = 4,

        /// <summary>Autosave Query Parameter Forms</summary>
        qpfAutoSaveQParamForms = 5,

        /// <summary>Display the Number of Records Found</summary>
        qpfDisplayNumRecsFound = 6,

        /// <summary>Automatically Run Queries when Opened</summary>
        qpfAutoRunQueriesWhenOpened = 7,

        /// <summary>Display Selected Fields Alphabetically</summary>
        qpfDisplaySelFieldsAlphabetically = 8,

        /// <summary>Set Yes/No Format</summary>
        qpfYesNoFormat = 9,

        /// <summary>Automatically Apply Filter Criteria</summary>
        qpfAutoApplyFilterCriteria = 10,

        /// <summary>Automatically Add Filter(Criteria) as Output Fields</summary>
        qpfAutoAddCritFieldsAsOutputFields = 11,

        /// <summary>Automatically Add Sorted Fields as Output Fields</summary>
        qpfAutoAddSortFieldsAsOutputFields = 12,

        /// <summary>Round Adjusted Amounts for AP/AR transactions</summary>
        qpfRoundAdjustedAmounts = 13,

        /// <summary>Rounding Decimal Places</summary>
        qpfRoundDecimalPlaces = 14,

        /// <summary>Code Table Description Format</summary>
        qpfCodeTableDescriptionFormat = 15,

        /// <summary>Default Code Table Sort Order</summary>
        qpfDefaultCodeTableSortOrder = 16,
    }
    
    /// <summary>Enumerated constants for CrystalPrefs</summary>
    [System.Runtime.InteropServices.GuidAttribute("E1F2CBD6-5AA5-4DD4-89A9-0F763EB6CBAA")]
    public enum reportPrefs
    {
        
        /// <summary>Report Autosave</summary>
        rpfAutoSave = 1,

        /// <summary>Automatically Maximize a Crystal Report Window</summary>
        rpfAutoMaximize = 2,

        /// <summary>Use Print Setup Orientation</summary>
        rpfUsePrintSetupOrientation = 3,

        /// <summary>Display My Reports Only</summary>
        rpfShowOnlyMyReports = 4,
    }
    
    /// <summary>Enumerated constants for LanteVoOutputMethod</summary>
    [System.Runtime.InteropServices.GuidAttribute("A5EE8B63-D289-11D3-90B6-00C04F37AA48")]
    public enum reportingActions
    {
        
        /// <summary>Preview (Crystal Report)</summary>
        repAction_Preview = 1,

        /// <summary>Print (Crystal Reports)</summary>
        repAction_Print = 2,

        /// <summary>Export (Crystal Reports)</summary>
        repAction_Export = 4,

        /// <summary>Email as Excel Attachment (Crystal Reports)</summary>
        repAction_Mail = 8,
    }
    
    /// <summary>Enumerated constants for LanteVoTransactionPreferences</summary>
    [System.Runtime.InteropServices.GuidAttribute("958CC7FD-034B-4F6D-845E-B3F386FCF442")]
    public enum transactionPrefs
    {
        
        /// <summary>Check Tabs for Data</summary>
        TransactionCheckTabForData = 1,

        /// <summary>Default Tab</summary>
        TransactionDefaultTab = 2,
    }
    
    /// <summary>Enumerated constants for LanteVoTransactionTabs</summary>
    [System.Runtime.InteropServices.GuidAttribute("DD12313F-6AFC-4FF2-BAB7-B10E682C9C3B")]
    public enum transactionTabBits
    {
        
        /// <summary>Distribution</summary>
        transactionTab_Distribution = 1,

        /// <summary>Attributes</summary>
        transactionTab_Attributes = 2,

        /// <summary>Notes (Comments)</summary>
        transactionTab_Notes = 4,
    }
    
    /// <summary>Properties for struct typAccrueException</summary>
    [System.Runtime.InteropServices.GuidAttribute("5164A195-AB82-4FEB-8A48-E890B7FED29C")]
    [System.Runtime.InteropServices.StructLayoutAttribute(System.Runtime.InteropServices.LayoutKind.Sequential, Pack=4)]
    public struct typAccrueException
    {
        
        /// <summary>EMPLOYEE ID</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sEmployeeID;
        
        /// <summary>EMPLOYEE NAME</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sEmployeeName;
        
        /// <summary>EXCEPTION</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sException;
    }
    
    /// <summary>Properties for struct typEmployeeData</summary>
    [System.Runtime.InteropServices.GuidAttribute("801AF44E-0CE6-43F0-AA7B-809EB30274FC")]
    [System.Runtime.InteropServices.StructLayoutAttribute(System.Runtime.InteropServices.LayoutKind.Sequential, Pack=4)]
    public struct typEmployeeData
    {
        
        /// <summary>Internal ID</summary>
        public int lPrimaryKy;
        
        /// <summary>Employee ID</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sEmployeeID;
        
        /// <summary>Employee Name</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sEmployeeName;
        
        /// <summary>Social Security Number</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sSSN;
        
        /// <summary>Status</summary>
        public int lStatus;
        
        /// <summary>Process in Payroll Calculation</summary>
        public short bProcess;
        
        /// <summary>Department ID</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sDeptID;
    }
    
    /// <summary>Properties for struct typEmployeeDataAdmin</summary>
    [System.Runtime.InteropServices.GuidAttribute("30360D14-4533-481B-86C0-361264A117CE")]
    [System.Runtime.InteropServices.StructLayoutAttribute(System.Runtime.InteropServices.LayoutKind.Sequential, Pack=4)]
    public struct typEmployeeDataAdmin
    {
        
        /// <summary>Employee ID</summary>
        public int lEmployeeID;
        
        /// <summary>Employee Name</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sEmployeeName;
        
        /// <summary>Social Security Number</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sSSN;
        
        /// <summary>Process in Payroll Calculation</summary>
        public short bProcess;
        
        /// <summary>Employee User ID</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sEmpUserID;
        
        /// <summary>LastName</summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sLastName;
    }
    
    /// <summary>Enumerated constants for LanteVoChartOrItemTypeCategorySettings</summary>
    [System.Runtime.InteropServices.GuidAttribute("6FF93A1E-AEFE-47B5-A1A4-592441126FBD")]
    public enum vcoItemCategorySettings
    {
        
        /// <summary>Asset</summary>
        vcoLICategoryAsset = 1,

        /// <summary>Liability</summary>
        vcoLICategoryLiability = 2,

        /// <summary>NetAssets</summary>
        vcoLICategoryNetAssets = 3,

        /// <summary>Revenue</summary>
        vcoLICategoryRevenue = 4,

        /// <summary>Expense</summary>
        vcoLICategoryExpense = 5,

        /// <summary>Gift</summary>
        vcoLICategoryGift = 6,

        /// <summary>Transfer</summary>
        vcoLICategoryTransfer = 7,

        /// <summary>Gain</summary>
        vcoLICategoryGain = 8,

        /// <summary>Loss</summary>
        vcoLICategoryLoss = 9,
    }
    
    /// <summary>Enumerated constants for LanteVoChartOrItemTypeContraSettings</summary>
    [System.Runtime.InteropServices.GuidAttribute("2AD8EEB3-30B9-4EB8-A162-01F3223AFF63")]
    public enum vcoItemContraSettings
    {
        
        /// <summary>Contra Account</summary>
        vcoLIContraAccount = 1,
    }
    
    /// <summary>Enumerated constants for LanteVoChartOrItemTypeControlSettings</summary>
    [System.Runtime.InteropServices.GuidAttribute("0D135865-4D78-42C5-8DF7-4B5FF825E7FA")]
    public enum vcoItemControlSettings
    {
        
        /// <summary>Control Account</summary>
        vcoLIControlAccount = 1,
    }
    
    /// <summary>Enumerated constants for LanteVoChartOrItemTypeLevelSettings</summary>
    [System.Runtime.InteropServices.GuidAttribute("4C237BDD-55E8-4874-9087-33211F8D43D5")]
    public enum vcoItemLevelSettings
    {
        
        /// <summary>Level 1</summary>
        vcoLILevel1 = 1,

        /// <summary>Level 2</summary>
        vcoLILevel2 = 2,

        /// <summary>Level 3</summary>
        vcoLILevel3 = 3,

        /// <summary>Level 4</summary>
        vcoLILevel4 = 4,

        /// <summary>Level 5</summary>
        vcoLILevel5 = 5,

        /// <summary>Level 6</summary>
        vcoLILevel6 = 6,

        /// <summary>Level 7</summary>
        vcoLILevel7 = 7,

        /// <summary>Level 8</summary>
        vcoLILevel8 = 8,

        /// <summary>Level 9</summary>
        vcoLILevel9 = 9,

        /// <summary>Level 10</summary>
        vcoLILevel10 = 10,
    }
    
    /// <summary>Enumerated constants for LanteVoChartOrItemTypeStatusSettings</summary>
    [System.Runtime.InteropServices.GuidAttribute("8CE6CFDF-3BA5-4D94-B66B-29BA514D4DBB")]
    public enum vcoItemStatusSettings
    {
        
        /// <summary>Inactive</summary>
        vcoLIStatusInactive = 1,
    }
    
    /// <summary>Enumerated constants for LanteVoChartOrItemTypeTypeSettings</summary>
    [System.Runtime.InteropServices.GuidAttribute("D85C8C53-EDA1-4E12-A5B8-C021D01B5DBB")]
    public enum vcoItemTypeSettings
    {
        
        /// <summary>Header and Total</summary>
        vcoLITypeHeaderAndTotal = 1,

        /// <summary>Detail</summary>
        vcoLITypeDetail = 2,
    }
}
