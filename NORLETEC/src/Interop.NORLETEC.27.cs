namespace NORLETEC
{

    /// <summary>
    /// Match records by options.
    /// </summary>
    [System.Runtime.InteropServices.Guid("35714CC4-5E2C-48D2-A68B-A9C2CF7751EE")]
    public enum ESTL_SBTMSMatchRecordsBy : int
    {
        
        /// <summary>
        ///  Local entry: Student
        /// </summary>
        staticlocalentry_SBTMSMatchRecordsBy_Student = 1,
        
        /// <summary>
        ///  Local entry: Individual
        /// </summary>
        staticlocalentry_SBTMSMatchRecordsBy_Individual = 2,
    }
    
    /// <summary>
    /// AP 1099 Boxes
    /// </summary>
    [System.Runtime.InteropServices.Guid("DC7AF761-0378-11D5-A703-00C04F37A983")]
    public enum EST_AP1099Boxes : int
    {
        
        /// <summary>
        ///  Box 1
        /// </summary>
        staticentry_AP1099Boxes_Box1 = 1,
        
        /// <summary>
        ///  Box 2
        /// </summary>
        staticentry_AP1099Boxes_Box2 = 2,
        
        /// <summary>
        ///  Box 3
        /// </summary>
        staticentry_AP1099Boxes_Box3 = 3,
        
        /// <summary>
        ///  Box 4
        /// </summary>
        staticentry_AP1099Boxes_Box4 = 4,
        
        /// <summary>
        ///  Box 5
        /// </summary>
        staticentry_AP1099Boxes_Box5 = 5,
        
        /// <summary>
        ///  Box 6
        /// </summary>
        staticentry_AP1099Boxes_Box6 = 6,
        
        /// <summary>
        ///  Box 7
        /// </summary>
        staticentry_AP1099Boxes_Box7 = 7,
        
        /// <summary>
        ///  Box 8
        /// </summary>
        staticentry_AP1099Boxes_Box8 = 8,
        
        /// <summary>
        ///  Box 9
        /// </summary>
        staticentry_AP1099Boxes_Box9 = 9,
        
        /// <summary>
        ///  Box 10
        /// </summary>
        staticentry_AP1099Boxes_Box10 = 10,
        
        /// <summary>
        ///  Box 11
        /// </summary>
        staticentry_AP1099Boxes_Box11 = 11,
        
        /// <summary>
        ///  Box 12
        /// </summary>
        staticentry_AP1099Boxes_Box12 = 12,
        
        /// <summary>
        ///  Box 13
        /// </summary>
        staticentry_AP1099Boxes_Box13 = 13,
        
        /// <summary>
        ///  Box 14
        /// </summary>
        staticentry_AP1099Boxes_Box14 = 14,
        
        /// <summary>
        ///  Box 15
        /// </summary>
        staticentry_AP1099Boxes_Box15 = 15,
        
        /// <summary>
        ///  Box 16
        /// </summary>
        staticentry_AP1099Boxes_Box16 = 16,
        
        /// <summary>
        ///  Box 15a
        /// </summary>
        staticentry_AP1099Boxes_Box15a = 17,
        
        /// <summary>
        ///  Box 15b
        /// </summary>
        staticentry_AP1099Boxes_Box15b = 18,
    }
    
    /// <summary>
    /// AP Adjustment post date options
    /// </summary>
    [System.Runtime.InteropServices.Guid("DDDA3BB1-10FA-11D5-A724-00C04F0258E0")]
    public enum EST_APAdjustmentPostDateOpt : int
    {
        
        /// <summary>
        ///  System date
        /// </summary>
        staticentry_APAdjustmentPostDateOpt_SystemDate = 1,
        
        /// <summary>
        ///  Original transaction post date
        /// </summary>
        staticentry_APAdjustmentPostDateOpt_OriginalTranPostDate = 2,
        
        /// <summary>
        ///  User-defined
        /// </summary>
        staticentry_APAdjustmentPostDateOpt_UserDefined = 3,
    }
    
    /// <summary>
    /// AP blanket PO line item status
    /// </summary>
    [System.Runtime.InteropServices.Guid("8C4FFD5E-AFF2-4272-A53A-32C85AC8F1A5")]
    public enum EST_APBlanketLineItemStatus : int
    {
        
        /// <summary>
        ///  Unused
        /// </summary>
        staticentry_APBlanketLineItemStatus_Unused = 1,
        
        /// <summary>
        ///  Partially used
        /// </summary>
        staticentry_APBlanketLineItemStatus_PartiallyUsed = 2,
        
        /// <summary>
        ///  Fully used
        /// </summary>
        staticentry_APBlanketLineItemStatus_FullyUsed = 3,
    }
    
    /// <summary>
    /// AP check types
    /// </summary>
    [System.Runtime.InteropServices.Guid("88BEC8E4-6A4F-4D9B-B5B8-E882706C4A21")]
    public enum EST_APCheckTypes : int
    {
        
        /// <summary>
        ///  Computer check
        /// </summary>
        staticentry_APCheckTypes_ComputerCheck = 1,
        
        /// <summary>
        ///  Manual check
        /// </summary>
        staticentry_APCheckTypes_ManualCheck = 2,
        
        /// <summary>
        ///  One-time check
        /// </summary>
        staticentry_APCheckTypes_OneTimeCheck = 4,
        
        /// <summary>
        ///  EFT check
        /// </summary>
        staticentry_APCheckTypes_EFTCheck = 8,
        
        /// <summary>
        ///  Bank draft
        /// </summary>
        staticentry_APCheckTypes_BankDraft = 16,
    }
    
    /// <summary>
    /// AP Credit Memo Application Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("67DBD531-C6E4-11D4-A778-00C04F0228C4")]
    public enum EST_APCreditMemoApplicationStatus : int
    {
        
        /// <summary>
        ///  Applied
        /// </summary>
        staticentry_APCreditMemoApplicationStatus_Applied = 1,
        
        /// <summary>
        ///  Unapplied
        /// </summary>
        staticentry_APCreditMemoApplicationStatus_Unapplied = 2,
    }
    
    /// <summary>
    /// AP Credit Memo Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("DDD003E1-C6E3-11D4-A778-00C04F0228C4")]
    public enum EST_APCreditMemoStatus : int
    {
        
        /// <summary>
        ///  Unapplied
        /// </summary>
        staticentry_APCreditMemoStatus_Unapplied = 1,
        
        /// <summary>
        ///  Partially applied
        /// </summary>
        staticentry_APCreditMemoStatus_PartiallyApplied = 2,
        
        /// <summary>
        ///  Applied
        /// </summary>
        staticentry_APCreditMemoStatus_Applied = 3,
    }
    
    /// <summary>
    /// AP Export Types
    /// </summary>
    [System.Runtime.InteropServices.Guid("DE103862-798B-45EE-9A14-C08C6D747399")]
    public enum EST_APExportTypes : int
    {
        
        /// <summary>
        ///  Vendor
        /// </summary>
        staticentry_APExportTypes_Vendor = 1,
        
        /// <summary>
        ///  Invoice
        /// </summary>
        staticentry_APExportTypes_Invoice = 2,
        
        /// <summary>
        ///  Credit memo
        /// </summary>
        staticentry_APExportTypes_CreditMemo = 3,
        
        /// <summary>
        ///  Purchase order
        /// </summary>
        staticentry_APExportTypes_PurchaseOrder = 4,
        
        /// <summary>
        ///  Receipt
        /// </summary>
        staticentry_APExportTypes_Receipt = 5,
        
        /// <summary>
        ///  Payment
        /// </summary>
        staticentry_APExportTypes_Payment = 6,
        
        /// <summary>
        ///  Product
        /// </summary>
        staticentry_APExportTypes_Product = 7,
        
        /// <summary>
        ///  Recurring invoice
        /// </summary>
        staticentry_APExportTypes_RecInvoice = 8,
        
        /// <summary>
        ///  Bank
        /// </summary>
        staticentry_APExportTypes_Bank = 9,
        
        /// <summary>
        ///  Bank adjustment
        /// </summary>
        staticentry_APExportTypes_BankAdj = 10,
    }
    
    /// <summary>
    /// AP Generation Post Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("D4E09C21-EA5D-11D4-A702-00C04F0258E0")]
    public enum EST_APGenerationStatus : int
    {
        
        /// <summary>
        ///  Ungenerated
        /// </summary>
        staticentry_APGenerationStatus_UnGenerated = 1,
        
        /// <summary>
        ///  Partially generated
        /// </summary>
        staticentry_APGenerationStatus_PartiallyGenerated = 2,
        
        /// <summary>
        ///  Fully generated
        /// </summary>
        staticentry_APGenerationStatus_FullyGenerated = 3,
    }
    
    /// <summary>
    /// AP Invoice Request Hisory
    /// </summary>
    [System.Runtime.InteropServices.Guid("ED0A5B59-E9B7-4B20-A48B-3E0FAFF89F79")]
    public enum EST_APInvoiceRequestHisory : int
    {
        
        /// <summary>
        ///  Status
        /// </summary>
        staticentry_InvoiceRequestHistory_Status = 1,
        
        /// <summary>
        ///  Requestor
        /// </summary>
        staticentry_InvoiceRequestHistory_Requestor = 2,
        
        /// <summary>
        ///  Approval Rule
        /// </summary>
        staticentry_InvoiceRequestHistory_ApprovalRule = 3,
        
        /// <summary>
        ///  Document Date
        /// </summary>
        staticentry_InvoiceRequestHistory_DocumentDate = 4,
        
        /// <summary>
        ///  Description
        /// </summary>
        staticentry_InvoiceRequestHistory_Description = 5,
        
        /// <summary>
        ///  Last Action
        /// </summary>
        staticentry_InvoiceRequestHistory_LastAction = 6,
    }
    
    /// <summary>
    /// AP Invoice Request Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("FE1F92EF-7AB3-4D73-804A-5AB80FC12336")]
    public enum EST_APInvoiceRequestStatus : int
    {
        
        /// <summary>
        ///  Open
        /// </summary>
        staticentry_InvoiceRequestStatus_Open = 1,
        
        /// <summary>
        ///  Submitted
        /// </summary>
        staticentry_InvoiceRequestStatus_Submitted = 2,
        
        /// <summary>
        ///  In Progress
        /// </summary>
        staticentry_InvoiceRequestStatus_InProgress = 3,
        
        /// <summary>
        ///  Rejected
        /// </summary>
        staticentry_InvoiceRequestStatus_Rejected = 4,
        
        /// <summary>
        ///  Approved
        /// </summary>
        staticentry_InvoiceRequestStatus_Approved = 5,
        
        /// <summary>
        ///  Invoice deleted
        /// </summary>
        staticentry_InvoiceRequestStatus_InvoiceDeleted = 6,
    }
    
    /// <summary>
    /// AP Invoice Schedule Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("5DC704B1-D295-11D4-A6F1-00C04F0258E0")]
    public enum EST_APInvoiceScheduleStatus : int
    {
        
        /// <summary>
        ///  Scheduled
        /// </summary>
        staticentry_APInvoiceScheduleStatus_Scheduled = 1,
        
        /// <summary>
        ///  Generated
        /// </summary>
        staticentry_APInvoiceScheduleStatus_Generated = 2,
    }
    
    /// <summary>
    /// AP Invoice status
    /// </summary>
    [System.Runtime.InteropServices.Guid("02A3FFF1-C577-11D4-91B1-00C04F37AA48")]
    public enum EST_APInvoiceStatus : int
    {
        
        /// <summary>
        ///  Pending
        /// </summary>
        staticentry_APInvoiceStatus_Pending = 1,
        
        /// <summary>
        ///  Approved
        /// </summary>
        staticentry_APInvoiceStatus_Approved = 2,
        
        /// <summary>
        ///  Partially paid
        /// </summary>
        staticentry_APInvoiceStatus_PartiallyPaid = 3,
        
        /// <summary>
        ///  Paid
        /// </summary>
        staticentry_APInvoiceStatus_Paid = 4,
        
        /// <summary>
        ///  Deleted
        /// </summary>
        staticentry_APInvoiceStatus_Deleted = 5,
    }
    
    /// <summary>
    /// AP Journal Ref Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("6D8724D0-2557-11D5-9376-00C04F231689")]
    public enum EST_APJournalRefType : int
    {
        
        /// <summary>
        ///  Invoice
        /// </summary>
        staticentry_APJournalRefType_Invocie = 1,
        
        /// <summary>
        ///  Credit memo
        /// </summary>
        staticentry_APJournalRefType_CreditMemo = 2,
        
        /// <summary>
        ///  Credit memo application
        /// </summary>
        staticentry_APJournalRefType_CreditMemoApp = 3,
        
        /// <summary>
        ///  Payment
        /// </summary>
        staticentry_APJournalRefType_Payment = 4,
        
        /// <summary>
        ///  Receipt
        /// </summary>
        staticentry_APJournalRefType_Receipt = 5,
        
        /// <summary>
        ///  Line item
        /// </summary>
        staticentry_APJournalRefType_LineItem = 6,
        
        /// <summary>
        ///  Discount
        /// </summary>
        staticentry_APJournalRefType_Discount = 7,
        
        /// <summary>
        ///  One-time check
        /// </summary>
        staticentry_APJournalRefType_Onetimecheck = 8,
    }
    
    /// <summary>
    /// AP Line Item Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("A13ED601-0293-11D5-916D-00C04F44CDD8")]
    public enum EST_APLineItemStatus : int
    {
        
        /// <summary>
        ///  Not receipted
        /// </summary>
        staticentry_APLineItemStatus_NotReceipted = 1,
        
        /// <summary>
        ///  Partially receipted
        /// </summary>
        staticentry_APLineItemStatus_PartiallyReceipted = 2,
        
        /// <summary>
        ///  Fully receipted
        /// </summary>
        staticentry_APLineItemStatus_FullyReceipted = 3,
    }
    
    /// <summary>
    /// AP Line Item Types
    /// </summary>
    [System.Runtime.InteropServices.Guid("E4D0EC41-FD07-11D4-93CC-00C04F20D3F8")]
    public enum EST_APLineItemTypes : int
    {
        
        /// <summary>
        ///  Regular
        /// </summary>
        staticentry_APLineItemTypes_Regular = 1,
        
        /// <summary>
        ///  Miscellaneous
        /// </summary>
        staticentry_APLineItemTypes_Miscellaneous = 2,
        
        /// <summary>
        ///  Comment
        /// </summary>
        staticentry_APLineItemTypes_Comment = 3,
    }
    
    /// <summary>
    /// AP misc line item apply-to options
    /// </summary>
    [System.Runtime.InteropServices.Guid("A5E800A2-0CC8-11D5-93E1-00C04F20D3F8")]
    public enum EST_APMiscLineItemApplyTo : int
    {
        
        /// <summary>
        ///  All
        /// </summary>
        staticentry_APMiscLineItemApplyTo_All = 1,
        
        /// <summary>
        ///  Product and service
        /// </summary>
        staticentry_APMiscLineItemApplyTo_Regular = 2,
    }
    
    /// <summary>
    /// AP Misc Line Item Data Format
    /// </summary>
    [System.Runtime.InteropServices.Guid("A5E800A1-0CC8-11D5-93E1-00C04F20D3F8")]
    public enum EST_APMiscLineItemDataFormat : int
    {
        
        /// <summary>
        ///  Amount
        /// </summary>
        staticentry_APMiscLineItemDataFormat_Amount = 1,
        
        /// <summary>
        ///  Percent
        /// </summary>
        staticentry_APMiscLineItemDataFormat_Percent = 2,
    }
    
    /// <summary>
    /// AP Organization Address Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("1B4B7CC1-0A9D-11D5-916E-00C04F44CDD8")]
    public enum EST_APOrgAddressType : int
    {
        
        /// <summary>
        ///  Primary
        /// </summary>
        staticentry_APOrgAddressType_Primary = 1,
        
        /// <summary>
        ///  Regular
        /// </summary>
        staticentry_APOrgAddressType_Regular = 2,
        
        /// <summary>
        ///  Drop ship
        /// </summary>
        staticentry_APOrgAddressType_DropShip = 3,
    }
    
    /// <summary>
    /// AP Payment method
    /// </summary>
    [System.Runtime.InteropServices.Guid("BAD86E31-C577-11D4-91B1-00C04F37AA48")]
    public enum EST_APPaymentMethod : int
    {
        
        /// <summary>
        ///  Check
        /// </summary>
        staticentry_APPaymentMethod_Check = 1,
        
        /// <summary>
        ///  EFT
        /// </summary>
        staticentry_APPaymentMethod_EFT = 2,
        
        /// <summary>
        ///  Bank Draft
        /// </summary>
        staticentry_APPaymentMethod_BankDraft = 3,
    }
    
    /// <summary>
    /// AP Payment Options
    /// </summary>
    [System.Runtime.InteropServices.Guid("0716B271-DB43-11D4-A6E8-00C04F37A983")]
    public enum EST_APPaymentOptions : int
    {
        
        /// <summary>
        ///  One payment per invoice
        /// </summary>
        staticentry_APPaymentOption_OnePaymentPerInvoice = 1,
        
        /// <summary>
        ///  One payment all invoices
        /// </summary>
        staticentry_APPaymentOption_OnePaymentAllInvoices = 2,
    }
    
    /// <summary>
    /// AP Payment status
    /// </summary>
    [System.Runtime.InteropServices.Guid("3EA69551-ED9D-11D4-91CD-00C04F37AA48")]
    public enum EST_APPaymentStatus : int
    {
        
        /// <summary>
        ///  Scheduled
        /// </summary>
        staticentry_APPaymentStatus_Scheduled = 1,
        
        /// <summary>
        ///  Paid
        /// </summary>
        staticentry_APPaymentStatus_Paid = 2,
        
        /// <summary>
        ///  Voided
        /// </summary>
        staticentry_APPaymentStatus_Voided = 3,
    }
    
    /// <summary>
    /// AP Purchase order status
    /// </summary>
    [System.Runtime.InteropServices.Guid("3D831382-D83A-11D4-9164-00C04F44CDD8")]
    public enum EST_APPurchaseOrderStatus : int
    {
        
        /// <summary>
        ///  Unprinted
        /// </summary>
        staticentry_APPurchaseOrderStatus_Unprinted = 1,
        
        /// <summary>
        ///  Open
        /// </summary>
        staticentry_APPurchaseOrderStatus_Open = 2,
        
        /// <summary>
        ///  Unprinted change
        /// </summary>
        staticentry_APPurchaseOrderStatus_UnprintedChange = 3,
        
        /// <summary>
        ///  Reprint
        /// </summary>
        staticentry_APPurchaseOrderStatus_Reprint = 4,
        
        /// <summary>
        ///  Cancelled
        /// </summary>
        staticentry_APPurchaseOrderStatus_Cancelled = 5,
        
        /// <summary>
        ///  Unprinted cancel notice
        /// </summary>
        staticentry_APPurchaseOrderStatus_UnprintedCancellationNotice = 6,
        
        /// <summary>
        ///  Closed
        /// </summary>
        staticentry_APPurchaseOrderStatus_Closed = 7,
        
        /// <summary>
        ///  Deleted
        /// </summary>
        staticentry_APPurchaseOrderStatus_Deleted = 8,
    }
    
    /// <summary>
    /// AP Purchase order type
    /// </summary>
    [System.Runtime.InteropServices.Guid("9532A6E1-EB2C-11D4-9165-00C04F44CDD8")]
    public enum EST_APPurchaseOrderType : int
    {
        
        /// <summary>
        ///  Regular
        /// </summary>
        staticentry_APPurchaseorderType_Regular = 1,
        
        /// <summary>
        ///  Blanket
        /// </summary>
        staticentry_APPurchaseorderType_Blanket = 2,
        
        /// <summary>
        ///  Template
        /// </summary>
        staticentry_APPurchaseorderType_Template = 3,
    }
    
    /// <summary>
    /// AP Receipt Post Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("DA6DE411-0737-11D5-933E-00C04F20D32A")]
    public enum EST_APReceiptPostStatus : int
    {
        
        /// <summary>
        ///  Not posted
        /// </summary>
        staticentry_APReceiptPostStatus_NotPosted = 1,
        
        /// <summary>
        ///  Posted
        /// </summary>
        staticentry_APReceiptPostStatus_Posted = 2,
        
        /// <summary>
        ///  Do not post
        /// </summary>
        staticentry_APReceiptPostStatus_DoNotPost = 3,
        
        /// <summary>
        ///  Wait for invoice post
        /// </summary>
        staticentry_APReceiptPostStatus_WaitForInvoice = 4,
    }
    
    /// <summary>
    /// AP Receipt status
    /// </summary>
    [System.Runtime.InteropServices.Guid("3B6311C3-FC43-11D4-9344-00C04F231689")]
    public enum EST_APReceiptTypes : int
    {
        
        /// <summary>
        ///  Receive
        /// </summary>
        staticentry_APReceiptTypes_Receive = 1,
        
        /// <summary>
        ///  Reject
        /// </summary>
        staticentry_APReceiptTypes_Reject = 2,
        
        /// <summary>
        ///  Cancel
        /// </summary>
        staticentry_APReceiptTypes_Cancel = 3,
    }
    
    /// <summary>
    /// AP Schedule Days Of Week
    /// </summary>
    [System.Runtime.InteropServices.Guid("91627041-2540-11D5-A682-00C04F0258E0")]
    public enum EST_APScheduleDayOfWeek : int
    {
        
        /// <summary>
        ///  Sunday
        /// </summary>
        staticentry_APScheduleDayOfWeek_Sunday = 1,
        
        /// <summary>
        ///  Monday
        /// </summary>
        staticentry_APScheduleDayOfWeek_Monday = 2,
        
        /// <summary>
        ///  Tuesday
        /// </summary>
        staticentry_APScheduleDayOfWeek_Tuesday = 3,
        
        /// <summary>
        ///  Wednesday
        /// </summary>
        staticentry_APScheduleDayOfWeek_Wednesday = 4,
        
        /// <summary>
        ///  Thursday
        /// </summary>
        staticentry_APScheduleDayOfWeek_Thursday = 5,
        
        /// <summary>
        ///  Friday
        /// </summary>
        staticentry_APScheduleDayOfWeek_Friday = 6,
        
        /// <summary>
        ///  Saturday
        /// </summary>
        staticentry_APScheduleDayOfWeek_Saturday = 7,
        
        /// <summary>
        ///  Day
        /// </summary>
        staticentry_APScheduleDayOfWeek_Day = 8,
    }
    
    /// <summary>
    /// AP Schedule Day Specifier
    /// </summary>
    [System.Runtime.InteropServices.Guid("6BB65721-E65E-11D4-A6FD-00C04F0258E0")]
    public enum EST_APScheduleDaySpecifier : int
    {
        
        /// <summary>
        ///  First day of month
        /// </summary>
        staticentry_APScheduleDaySpecifier_FirstDayOfMonth = 1,
        
        /// <summary>
        ///  Specific day
        /// </summary>
        staticentry_APScheduleDaySpecifier_SpecificDay = 2,
        
        /// <summary>
        ///  Last day of month
        /// </summary>
        staticentry_APScheduleDaySpecifier_LastDayOfMonth = 3,
    }
    
    /// <summary>
    /// AP Schedule Monthly Method
    /// </summary>
    [System.Runtime.InteropServices.Guid("423F6FF1-E5A7-11D4-A6FD-00C04F0258E0")]
    public enum EST_APScheduleMonthlyMethod : int
    {
        
        /// <summary>
        ///  Specific Day
        /// </summary>
        staticentry_APScheduleMonthlyMethod_SpecificDay = 1,
        
        /// <summary>
        ///  Specific week and day
        /// </summary>
        staticentry_APScheduleMonthlyMethod_SpecificWeekAndDay = 2,
    }
    
    /// <summary>
    /// AP Schedule Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("B381AB31-CD46-11D4-A6E9-00C04F0258E0")]
    public enum EST_APScheduleType : int
    {
        
        /// <summary>
        ///  Fixed
        /// </summary>
        staticentry_APScheduleType_Fixed = 1,
        
        /// <summary>
        ///  Unlimited
        /// </summary>
        staticentry_APScheduleType_UnLimited = 2,
    }
    
    /// <summary>
    /// AP Vendor EFT Bank Account Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("2B2043B2-E0FE-11D4-A6EC-00C04F37A983")]
    public enum EST_APVendorEFTBankAccountType : int
    {
        
        /// <summary>
        ///  Checking
        /// </summary>
        staticentry_APVendorEFTBankAccountType_Checking = 1,
        
        /// <summary>
        ///  Savings
        /// </summary>
        staticentry_APVendorEFTBankAccountType_Savings = 2,
        
        /// <summary>
        ///  Other
        /// </summary>
        staticentry_APVendorEFTBankAccountType_Other = 3,
    }
    
    /// <summary>
    /// AP Vendor EFT Bank Routing Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("F6B90C35-678C-4BE9-A51C-F3B82C1CCCED")]
    public enum EST_APVendorEFTBankRoutingType : int
    {
        
        /// <summary>
        ///  Routing/ABA transit/ABA
        /// </summary>
        staticentry_APVendorEFTBankRoutingType_01 = 1,
        
        /// <summary>
        ///  SWIFT code
        /// </summary>
        staticentry_APVendorEFTBankRoutingType_02 = 2,
        
        /// <summary>
        ///  IBAN
        /// </summary>
        staticentry_APVendorEFTBankRoutingType_03 = 3,
    }
    
    /// <summary>
    /// AP Vendor EFT Bank Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("2B2043B1-E0FE-11D4-A6EC-00C04F37A983")]
    public enum EST_APVendorEFTBankStatus : int
    {
        
        /// <summary>
        ///  EFT
        /// </summary>
        staticentry_APVendorEFTBankStatus_EFT = 1,
        
        /// <summary>
        ///  Pre-note
        /// </summary>
        staticentry_APVendorEFTBankStatus_PreNote = 2,
        
        /// <summary>
        ///  Inactive
        /// </summary>
        staticentry_APVendorEFTBankStatus_InActive = 3,
    }
    
    /// <summary>
    /// AP Vendor History Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("74711B11-E7FB-11D4-A6F1-00C04F37A983")]
    public enum EST_APVendorHistoryType : int
    {
        
        /// <summary>
        ///  User-defined Vendor ID
        /// </summary>
        staticentry_APVendorHistoryType_UserDefinedID = 1,
        
        /// <summary>
        ///  Vendor name
        /// </summary>
        staticentry_APVendorHistoryType_VendorName = 2,
        
        /// <summary>
        ///  Status
        /// </summary>
        staticentry_APVendorHistoryType_Status = 3,
        
        /// <summary>
        ///  Credit limit
        /// </summary>
        staticentry_APVendorHistoryType_CreditLimit = 4,
    }
    
    /// <summary>
    /// AP Vendor status
    /// </summary>
    [System.Runtime.InteropServices.Guid("55487EB1-DB43-11D4-A6E8-00C04F37A983")]
    public enum EST_APVendorStatus : int
    {
        
        /// <summary>
        ///  Active
        /// </summary>
        staticentry_APVendorStatus_Active = 1,
        
        /// <summary>
        ///  Inactive
        /// </summary>
        staticentry_APVendorStatus_Inactive = 2,
        
        /// <summary>
        ///  On hold
        /// </summary>
        staticentry_APVendorStatus_OnHold = 3,
    }
    
    /// <summary>
    /// AP Vendor Summary Calc Method
    /// </summary>
    [System.Runtime.InteropServices.Guid("4A354390-0BF7-11D5-9267-00C04F5C8C0F")]
    public enum EST_APVendorSummaryCalcMethod : int
    {
        
        /// <summary>
        ///  Invoice date
        /// </summary>
        staticentry_APVendorSummaryCalcMethod_InvoiceDate = 1,
        
        /// <summary>
        ///  Due date
        /// </summary>
        staticentry_APVendorSummaryCalcMethod_DueDate = 2,
    }
    
    /// <summary>
    /// ARClient History Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("31F59404-0C28-4E69-AFC3-62A5DD0D745D")]
    public enum EST_ARClientHistoryType : int
    {
        
        /// <summary>
        ///  Client Name
        /// </summary>
        staticentry_ARClientHistory_ClientName = 1,
        
        /// <summary>
        ///  Client ID
        /// </summary>
        staticentry_ARClientHistory_ClientID = 2,
        
        /// <summary>
        ///  Status
        /// </summary>
        staticentry_ARClientHistory_Status = 3,
        
        /// <summary>
        ///  Credit Limit
        /// </summary>
        staticentry_ARClientHistory_CreditLimit = 4,
        
        /// <summary>
        ///  Credit Rating
        /// </summary>
        staticentry_ARClientHistory_CreditRating = 5,
        
        /// <summary>
        ///  Client Type
        /// </summary>
        staticentry_ARClientHistory_ClientType = 6,
    }
    
    /// <summary>
    /// AR Client Record Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("39D4EE8C-E824-4291-8B2D-368E56CBDED9")]
    public enum EST_ARClientRecordType : int
    {
        
        /// <summary>
        ///  Organization
        /// </summary>
        staticentry_ARClientRecordType_Organization = 1,
        
        /// <summary>
        ///  Individual
        /// </summary>
        staticentry_ARClientRecordType_Individual = 2,
    }
    
    /// <summary>
    /// AR Client status
    /// </summary>
    [System.Runtime.InteropServices.Guid("55487EB1-DB43-11D4-A6E8-6AC04D27A983")]
    public enum EST_ARClientStatus : int
    {
        
        /// <summary>
        ///  Active
        /// </summary>
        staticentry_ARClientStatus_Active = 1,
        
        /// <summary>
        ///  Inactive
        /// </summary>
        staticentry_ARClientStatus_Inactive = 2,
        
        /// <summary>
        ///  On hold
        /// </summary>
        staticentry_ARClientStatus_OnHold = 3,
    }
    
    /// <summary>
    /// AR Credit types
    /// </summary>
    [System.Runtime.InteropServices.Guid("D2B5D8AB-6A8D-49E1-9090-58D84746F42C")]
    public enum EST_ARCreditTypes : int
    {
        
        /// <summary>
        ///  Payment
        /// </summary>
        staticentry_ARCreditTypes_Payment = 1,
        
        /// <summary>
        ///  Credit
        /// </summary>
        staticentry_ARCreditTypes_Credit = 2,
    }
    
    /// <summary>
    /// AR Export Types
    /// </summary>
    [System.Runtime.InteropServices.Guid("E2444162-34EA-41A0-9E19-1F13037A9925")]
    public enum EST_ARExportTypes : int
    {
        
        /// <summary>
        ///  Client
        /// </summary>
        staticentry_ARExportTypes_Client = 1,
        
        /// <summary>
        ///  Charge
        /// </summary>
        staticentry_ARExportTypes_Charge = 2,
        
        /// <summary>
        ///  Credit
        /// </summary>
        staticentry_ARExportTypes_Credit = 3,
        
        /// <summary>
        ///  Deposit
        /// </summary>
        staticentry_ARExportTypes_Deposit = 4,
        
        /// <summary>
        ///  Invoice
        /// </summary>
        staticentry_ARExportTypes_Invoice = 5,
        
        /// <summary>
        ///  Payment
        /// </summary>
        staticentry_ARExportTypes_Payment = 6,
        
        /// <summary>
        ///  Product
        /// </summary>
        staticentry_ARExportTypes_BillingItem = 7,
        
        /// <summary>
        ///  Recurring Invoice
        /// </summary>
        staticentry_ARExportTypes_RecurringInv = 8,
        
        /// <summary>
        ///  Refund
        /// </summary>
        staticentry_ARExportTypes_Refund = 9,
        
        /// <summary>
        ///  Return
        /// </summary>
        staticentry_ARExportTypes_Return = 10,
        
        /// <summary>
        ///  Transaction
        /// </summary>
        staticentry_ARExportTypes_Transaction = 11,
    }
    
    /// <summary>
    /// AR Generation post status
    /// </summary>
    [System.Runtime.InteropServices.Guid("4032324A-38FE-4C18-9338-3570A422EF16")]
    public enum EST_ARGenerationPostStatus : int
    {
        
        /// <summary>
        ///  Not posted
        /// </summary>
        staticentry_ARGenerationPostStatus_NotPosted = 1,
        
        /// <summary>
        ///  Do not post
        /// </summary>
        staticentry_ARGenerationPostStatus_DoNotPost = 3,
    }
    
    /// <summary>
    /// AR Invoice Schedule Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("CCAA1459-EAE2-4CE5-856A-2AA3A63AC570")]
    public enum EST_ARInvoiceScheduleStatus : int
    {
        
        /// <summary>
        ///  Scheduled
        /// </summary>
        staticentry_ARInvoiceScheduleStatus_Scheduled = 1,
        
        /// <summary>
        ///  Generated
        /// </summary>
        staticentry_ARInvoiceScheduleStatus_Generated = 2,
        
        /// <summary>
        ///  Deleted
        /// </summary>
        staticentry_ARInvoiceScheduleStatus_Deleted = 3,
    }
    
    /// <summary>
    /// AR Invoice Transaction Types
    /// </summary>
    [System.Runtime.InteropServices.Guid("54F05435-23A2-442D-BB0D-67EC019905A6")]
    public enum EST_ARInvoiceTransactionTypes : int
    {
        
        /// <summary>
        ///  Invoice
        /// </summary>
        staticentry_ARInvoiceTransactionType_Invoice = 1,
        
        /// <summary>
        ///  Return
        /// </summary>
        staticentry_ARInvoiceTransactionType_Return = 2,
        
        /// <summary>
        ///  Recurring Invoice
        /// </summary>
        staticentry_ARInvoiceTransactionType_RecurringInvoice = 3,
    }
    
    /// <summary>
    /// AR Journal Ref Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("2097CFF0-C4CD-45B7-8493-D9235D28F639")]
    public enum EST_ARJournalRefType : int
    {
        
        /// <summary>
        ///  Charge
        /// </summary>
        staticentry_ARJournalRefType_Charge = 1,
        
        /// <summary>
        ///  Credit
        /// </summary>
        staticentry_ARJournalRefType_Credit = 2,
        
        /// <summary>
        ///  Invoice Line Item
        /// </summary>
        staticentry_ARJournalRefType_InvoiceLineItem = 3,
        
        /// <summary>
        ///  Return Line Item
        /// </summary>
        staticentry_ARJournalRefType_ReturnLineItem = 4,
        
        /// <summary>
        ///  Payment
        /// </summary>
        staticentry_ARJournalRefType_Payment = 5,
        
        /// <summary>
        ///  Refund
        /// </summary>
        staticentry_ARJournalRefType_Refund = 6,
        
        /// <summary>
        ///  Pre-Payment
        /// </summary>
        staticentry_ARJournalRefType_PrePayment = 7,
        
        /// <summary>
        ///  Application
        /// </summary>
        staticentry_ARJournalRefType_Application = 8,
        
        /// <summary>
        ///  Void Payment Adjustment
        /// </summary>
        staticentry_ARJournalRefType_VoidPaymentAdjustment = 9,
    }
    
    /// <summary>
    /// AR Product Pricing Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("A69B853C-693A-4DC2-92F7-0A142CC564E9")]
    public enum EST_ARProductPricingType : int
    {
        
        /// <summary>
        ///  Single unit
        /// </summary>
        staticentry_ARProductPricingType_SingleUnit = 1,
        
        /// <summary>
        ///  Based on quantity
        /// </summary>
        staticentry_ARProductPricingType_BasedonQuantity = 2,
    }
    
    /// <summary>
    /// AR Recurring Invoice Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("9D14ACDA-F76F-4DDB-908D-C8E89D01BE57")]
    public enum EST_ARRecurringInvoiceStatus : int
    {
        
        /// <summary>
        ///  Un-generated
        /// </summary>
        staticentry_ARRecurringInvoiceStatus_Ungenerated = 1,
        
        /// <summary>
        ///  Partially Generated
        /// </summary>
        staticentry_ARRecurringInvoiceStatus_PartiallyGenerated = 2,
        
        /// <summary>
        ///  Generated
        /// </summary>
        staticentry_ARRecurringInvoiceStatus_Generated = 3,
    }
    
    /// <summary>
    /// AR Return Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("9E1B3A2C-E2D3-408E-B142-9CA3A03C7168")]
    public enum EST_ARReturnStatus : int
    {
        
        /// <summary>
        ///  Not yet received
        /// </summary>
        staticentry_ARReturnStatus_NotYetReceived = 1,
        
        /// <summary>
        ///  Partially received
        /// </summary>
        staticentry_ARReturnStatus_PartiallyReceived = 2,
        
        /// <summary>
        ///  Fully Received
        /// </summary>
        staticentry_ARReturnStatus_FullyReceived = 3,
    }
    
    /// <summary>
    /// AR Statement Ref Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("BC7CCE69-56DB-44E6-A09C-189B4A5883EE")]
    public enum EST_ARStatementRefType : int
    {
        
        /// <summary>
        ///  Charge
        /// </summary>
        staticentry_ARStatementRefType_Charge = 1,
        
        /// <summary>
        ///  Credit
        /// </summary>
        staticentry_ARStatementRefType_Credit = 2,
        
        /// <summary>
        ///  Invoice Line Item
        /// </summary>
        staticentry_ARStatementRefType_InvoiceLineItem = 3,
        
        /// <summary>
        ///  Return Line Item
        /// </summary>
        staticentry_ARStatementRefType_ReturnLineItem = 4,
        
        /// <summary>
        ///  Payment
        /// </summary>
        staticentry_ARStatementRefType_Payment = 5,
        
        /// <summary>
        ///  Refund
        /// </summary>
        staticentry_ARStatementRefType_Refund = 6,
        
        /// <summary>
        ///  Invoice
        /// </summary>
        staticentry_ARStatementRefType_Invoice = 7,
        
        /// <summary>
        ///  Return
        /// </summary>
        staticentry_ARStatementRefType_Return = 8,
        
        /// <summary>
        ///  EFT Message
        /// </summary>
        staticentry_ARStatementRefType_EFTMessage = 9,
        
        /// <summary>
        ///  EFT Payment
        /// </summary>
        staticentry_ARStatementRefType_EFTPayment = 10,
    }
    
    /// <summary>
    /// AR Terms Due Modes Enumeration
    /// </summary>
    [System.Runtime.InteropServices.Guid("22226968-F5AF-4ED4-8B25-6485B0E625B9")]
    public enum EST_ARTermsDueModes : int
    {
        
        /// <summary>
        ///  Day Range (0)
        /// </summary>
        staticentry_ARTermsDueMode_DayRange = 0,
        
        /// <summary>
        ///  Month Day (1)
        /// </summary>
        staticentry_ARTermsDueMode_MonthDay = 1,
    }
    
    /// <summary>
    /// AR Terms Due Month Days Enumeration
    /// </summary>
    [System.Runtime.InteropServices.Guid("4631B732-46A9-4DD2-BC00-D84A3888F898")]
    public enum EST_ARTermsDueMonthDays : int
    {
        
        /// <summary>
        ///  First (0)
        /// </summary>
        staticentry_ARTermsDueMonthDays_First = 0,
        
        /// <summary>
        ///  1 (1)
        /// </summary>
        staticentry_ARTermsDueMonthDays_1 = 1,
        
        /// <summary>
        ///  2 (2)
        /// </summary>
        staticentry_ARTermsDueMonthDays_2 = 2,
        
        /// <summary>
        ///  3 (3)
        /// </summary>
        staticentry_ARTermsDueMonthDays_3 = 3,
        
        /// <summary>
        ///  4 (4)
        /// </summary>
        staticentry_ARTermsDueMonthDays_4 = 4,
        
        /// <summary>
        ///  5 (5)
        /// </summary>
        staticentry_ARTermsDueMonthDays_5 = 5,
        
        /// <summary>
        ///  6 (6)
        /// </summary>
        staticentry_ARTermsDueMonthDays_6 = 6,
        
        /// <summary>
        ///  7 (7)
        /// </summary>
        staticentry_ARTermsDueMonthDays_7 = 7,
        
        /// <summary>
        ///  8 (8)
        /// </summary>
        staticentry_ARTermsDueMonthDays_8 = 8,
        
        /// <summary>
        ///  9 (9)
        /// </summary>
        staticentry_ARTermsDueMonthDays_9 = 9,
        
        /// <summary>
        ///  10 (10)
        /// </summary>
        staticentry_ARTermsDueMonthDays_10 = 10,
        
        /// <summary>
        ///  11 (11)
        /// </summary>
        staticentry_ARTermsDueMonthDays_11 = 11,
        
        /// <summary>
        ///  12 (12)
        /// </summary>
        staticentry_ARTermsDueMonthDays_12 = 12,
        
        /// <summary>
        ///  13 (13)
        /// </summary>
        staticentry_ARTermsDueMonthDays_13 = 13,
        
        /// <summary>
        ///  14 (14)
        /// </summary>
        staticentry_ARTermsDueMonthDays_14 = 14,
        
        /// <summary>
        ///  15 (15)
        /// </summary>
        staticentry_ARTermsDueMonthDays_15 = 15,
        
        /// <summary>
        ///  16 (16)
        /// </summary>
        staticentry_ARTermsDueMonthDays_16 = 16,
        
        /// <summary>
        ///  17 (17)
        /// </summary>
        staticentry_ARTermsDueMonthDays_17 = 17,
        
        /// <summary>
        ///  18 (18)
        /// </summary>
        staticentry_ARTermsDueMonthDays_18 = 18,
        
        /// <summary>
        ///  19 (19)
        /// </summary>
        staticentry_ARTermsDueMonthDays_19 = 19,
        
        /// <summary>
        ///  20 (20)
        /// </summary>
        staticentry_ARTermsDueMonthDays_20 = 20,
        
        /// <summary>
        ///  21 (21)
        /// </summary>
        staticentry_ARTermsDueMonthDays_21 = 21,
        
        /// <summary>
        ///  22 (22)
        /// </summary>
        staticentry_ARTermsDueMonthDays_22 = 22,
        
        /// <summary>
        ///  23 (23)
        /// </summary>
        staticentry_ARTermsDueMonthDays_23 = 23,
        
        /// <summary>
        ///  24 (24)
        /// </summary>
        staticentry_ARTermsDueMonthDays_24 = 24,
        
        /// <summary>
        ///  25 (25)
        /// </summary>
        staticentry_ARTermsDueMonthDays_25 = 25,
        
        /// <summary>
        ///  26 (26)
        /// </summary>
        staticentry_ARTermsDueMonthDays_26 = 26,
        
        /// <summary>
        ///  27 (27)
        /// </summary>
        staticentry_ARTermsDueMonthDays_27 = 27,
        
        /// <summary>
        ///  28 (28)
        /// </summary>
        staticentry_ARTermsDueMonthDays_28 = 28,
        
        /// <summary>
        ///  Last (32)
        /// </summary>
        staticentry_ARTermsDueMonthDays_Last = 32,
    }
    
    /// <summary>
    /// AR Terms Due Months Enumeration
    /// </summary>
    [System.Runtime.InteropServices.Guid("D24F65DF-57A6-4C34-9EE0-F0548866FD24")]
    public enum EST_ARTermsDueMonths : int
    {
        
        /// <summary>
        ///  Current (0)
        /// </summary>
        staticentry_ARTermsDueMonths_Current = 0,
        
        /// <summary>
        ///  Next (1)
        /// </summary>
        staticentry_ARTermsDueMonths_Next = 1,
    }
    
    /// <summary>
    /// AR Tran Print Status
    /// </summary>
    [System.Runtime.InteropServices.Guid("66805568-A226-4216-9383-1432EBC3F02E")]
    public enum EST_ARTranPrintStatus : int
    {
        
        /// <summary>
        ///  Not yet printed
        /// </summary>
        staticentry_ARTranPrintStatus_NotYetPrinted = 1,
        
        /// <summary>
        ///  Printed
        /// </summary>
        staticentry_ARTranPrintStatus_Printed = 2,
        
        /// <summary>
        ///  Do not print
        /// </summary>
        staticentry_ARTranPrintStatus_DoNotPrint = 3,
        
        /// <summary>
        ///  Reprint
        /// </summary>
        staticentry_ARTranPrintStatus_Reprint = 4,
    }
    
    /// <summary>
    /// AR Tran status
    /// </summary>
    [System.Runtime.InteropServices.Guid("9F2871B3-19ED-4DA2-A82B-038F791BA6F7")]
    public enum EST_ARTranStatus : int
    {
        
        /// <summary>
        ///  Unpaid
        /// </summary>
        staticentry_ARTranStatus_Unpaid = 1,
        
        /// <summary>
        ///  Partially paid
        /// </summary>
        staticentry_ARTranStatus_PartiallyPaid = 2,
        
        /// <summary>
        ///  Fully paid
        /// </summary>
        staticentry_ARTranStatus_FullyPaid = 3,
    }
    
    /// <summary>
    /// AR Transaction Types
    /// </summary>
    [System.Runtime.InteropServices.Guid("1D844060-9D18-4709-BE5E-A02CD0E48545")]
    public enum EST_ARTransactionTypes : int
    {
        
        /// <summary>
        ///  Charge Transaction
        /// </summary>
        staticentry_ARTransactionType_Charge = 1,
        
        /// <summary>
        ///  Credit Transaction
        /// </summary>
        staticentry_ARTransactionType_Credit = 1,
        
        /// <summary>
        ///  Refund Transaction
        /// </summary>
        staticentry_ARTransactionType_Refund = 2,
        
        /// <summary>
        ///  Line Item
        /// </summary>
        staticentry_ARTransactionType_LineItem = 3,
        
        /// <summary>
        ///  Return Line Item
        /// </summary>
        staticentry_ARTransactionType_ReturnLineItem = 3,
        
        /// <summary>
        ///  Rec Line Item
        /// </summary>
        staticentry_ARTransactionType_RecLineItem = 4,
        
        /// <summary>
        ///  Comment Line Item
        /// </summary>
        staticentry_ARTransactionType_CommentLineItem = 5,
        
        /// <summary>
        ///  Rec Comment Line Item
        /// </summary>
        staticentry_ARTransactionType_RecCommentLineItem = 6,
    }
    
    /// <summary>
    /// Account Type
    /// </summary>
    [System.Runtime.InteropServices.Guid("99F30C80-C9C0-47AB-845D-ECB3407FAB88")]
    public enum EST_AccountType : int
    {
        
        /// <summary>
        ///  Checking
        /// </summary>
        staticentry_AccountType_Checking = 1,
        
        /// <summary>
        ///  Savings
        /// </summary>
        staticentry_AccountType_Savings = 2,
        
        /// <summary>
        ///  Loan
        /// </summary>
        staticentry_AccountType_Loan = 3,
    }
    
    /// <summary>
    /// Action Source Types
    /// </summary>
    [System.Runtime.InteropServices.Guid("A4B83548-5722-4901-A8CE-13FE19315CA1")]
    public enum EST_ActionSourceTypes : int
    {
        
        /// <summary>
        ///  GL Project
        /// </summary>
        staticentry_ActionSourceType_GLProject = 1,
        
        /// <summary>
        ///  AP Vendor
        /// </summary>
        staticentry_ActionSourceType_APVendor = 2,
        
        /// <summary>
        ///  FA Asset
        /// </summary>
        staticentry_ActionSourceType_FAAsset = 3,
        
        /// <summary>
        ///  AR Client
        /// </summary>
        staticentry_ActionSourceType_ARClient = 4,
        
        /// <summary>
        ///  EA Action
        /// </summary>
        staticentry_ActionSourceType_EAAction = 5,
        
        /// <summary>
        ///  PY Employee
        /// </summary>
        staticentry_ActionSourceType_PYEmployee = 6,
        
        /// <summary>
        ///  SB Action
        /// </summary>
        staticentry_ActionSourceType_SBAction = 7,
        
        /// <summary>
        ///  GL Grant
        /// </summary>
        staticentry_ActionSourceType_GLGrant = 8,
    }
    
    /// <summary>
    /// Active status enumeration    
    /// </summary>
    [System.Runtime.InteropServices.Guid("906398A6-19E6-11D4-923D-00C04F20D32A")]
    public enum EST_ActiveStatus : int
    {
        
        /// <summary>
        ///  Active
        /// </summary>
        staticentryActiveStatus_Active = 1,
        
        /// <summary>
        ///  Inactive
        /// </summary>
        staticentryActiveStatus_Inactive = 2,
    }
    
    /// <summary>
    /// Activity view option enumeration    
    /// </summary>
    [System.Runtime.InteropServices.Guid("A0D56C84-8571-4396-A4C0-F4514BE22818")]
    public enum EST_ActivityOwnedAssigned : int
    {
        
        /// <summary>
        ///  Filter only those items that I own or I am assigned to
        /// </summary>
        staticentry_ActivityOwnedAssigned_OwnedByAndAssignedTo = 1,
        
        /// <summary>
        ///  Filter only those items that I own
        /// </summary>
        staticentry_ActivityOwnedAssigned_OwnedBy = 2,
        
        /// <summary>
        ///  Filter only those items that I am assigned to
        /// </summary>
        staticentry_ActivityOwnedAssigned_AssignedTo = 3,
    }
    
    /// <summary>
    /// Activity view enumeration    
    /// </summary>
    [System.Runtime.InteropServices.Guid("6B77E42F-EC0D-438A-BCC4-3BE4A23B243D")]
    public enum EST_ActivityView : int
    {
        
        /// <summary>
        ///  Filter only items done
        /// </summary>
        staticentry_ActivityView_Activity = 1,
        
        /// <summary>
        ///  Filter only items scheduled
        /// </summary>
        staticentry_ActivityView_ScheduledActivity = 2,
    }
    
    /// <summary>
    /// AddSal options enumeration
    /// </summary>
    [System.Runtime.InteropServices.Guid("268E23F1-D9A2-11D3-90BE-00C04F37AA48")]
    public enum EST_AddSalOptions : int
    {
        
        /// <summary>
        ///  Addressee from record
        /// </summary>
        staticentry_AddSal_AddresseeFromRecord = 0,
        
        /// <summary>
        ///  Addressee from configuration
        /// </summary>
        staticentry_AddSal_AddresseeFromConfig = 1,
        
        /// <summary>
        ///  Name from record
        /// </summary>
        staticentry_AddSal_UseRecordName = 2,
    }
    
    /// <summary>
    /// Address header record types enumeration
    /// </summary>
    [System.Runtime.InteropServices.Guid("BE92387F-32D6-480B-A607-AD8CD6A5DB59")]
    public enum EST_AddressHeaderRecordTypes : int
    {
        
        /// <summary>
        ///  AR Client
        /// </summary>
        staticentry_AddressHeaderRecordTypes_ARClient = 1,
        
        /// <summary>
        ///  EA Record
        /// </summary>
        staticentry_AddressHeaderRecordTypes_EARecord = 2,
        
        /// <summary>
        ///  EA Organization
        /// </summary>
        staticentry_AddressHeaderRecordTypes_EAOrganization = 3,
        
        /// <summary>
        ///  PY Employee
        /// </summary>
        staticentry_AddressHeaderRecordTypes_PYEmployee = 4,
        
        /// <summary>
        ///  PY Emp Emer Contact
        /// </summary>
        staticentry_AddressHeaderRecordTypes_PYEmpEmerContact = 5,
        
        /// <summary>
        ///  PY Emp EFT Bank
        /// </summary>
        staticentry_AddressHeaderRecordTypes_PYEmpEFTBank = 6,
    }
    
    /// <summary>
    /// Address indicator enumeration
    /// </summary>
    [System.Runtime.InteropServices.Guid("04DB2DE0-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_AddressIndicator : int
    {
        
        /// <summary>
        /// Alternate
        /// </summary>
        staticentryAddressIndicatorAlternate = 0,
        
        /// <summary>
        /// Contact
        /// </summary>
        staticentryAddressIndicatorContact = 1,
        
        /// <summary>
        /// Primary
        /// </summary>
        staticentryAddressIndicatorPrimary = 2,
        
        /// <summary>
        /// Business
        /// </summary>
        staticentryAddressIndicatorBusiness = 3,
        
        /// <summary>
        /// Spouse Primary
        /// </summary>
        staticentryAddressIndicatorSpousePrimary = 4,
    }
    
    /// <summary>
    /// Adjustment default date
    /// </summary>
    [System.Runtime.InteropServices.Guid("21F59950-D533-11D4-91F4-00C04F37D1AC")]
    public enum EST_AdjustmentDefaultDate : int
    {
        
        /// <summary>
        ///  Today
        /// </summary>
        staticentry_AdjustmentDefaultDate_Today = 1,
        
        /// <summary>
        ///  Period start
        /// </summary>
        staticentry_AdjustmentDefaultDate_PeriodStart = 2,
        
        /// <summary>
        ///  Period end
        /// </summary>
        staticentry_AdjustmentDefaultDate_PeriodEnd = 3,
        
        /// <summary>
        ///  Blank
        /// </summary>
        staticentry_AdjustmentDefaultDate_Blank = 4,
    }
    
    /// <summary>
    /// Adjustment default post date
    /// </summary>
    [System.Runtime.InteropServices.Guid("7EC75070-D534-11D4-91F4-00C04F37D1AC")]
    public enum EST_AdjustmentDefaultPostDate : int
    {
        
        /// <summary>
        ///  Adjustment date
        /// </summary>
        staticentry_AdjustmentDefaultPostDate_AdjustmentDate = 1,
        
        /// <summary>
        ///  Today
        /// </summary>
        staticentry_AdjustmentDefaultPostDate_Today = 2,
    }
    
    /// <summary>
    /// Adjustment default type
    /// </summary>
    [System.Runtime.InteropServices.Guid("163B0F60-D534-11D4-91F4-00C04F37D1AC")]
    public enum EST_AdjustmentDefaultTypes : int
    {
        
        /// <summary>
        ///  Deposit
        /// </summary>
        staticentry_AdjustmentDefaultType_Deposit = 1,
        
        /// <summary>
        ///  Payment
        /// </summary>
        staticentry_AdjustmentDefaultType_Payment = 2,
        
        /// <summary>
        ///  Transfer OUT
        /// </summary>
        staticentry_AdjustmentDefaultType_TransferOut = 3,
        
        /// <summary>
        ///  Transfer IN
        /// </summary>
        staticentry_AdjustmentDefaultType_TransferIn = 4,
    }
    
    /// <summary>
    /// Aging Method
    /// </summary>
    [System.Runtime.InteropServices.Guid("CD451B51-245B-11D5-A713-00C04F37A983")]
    public enum EST_AgingMethod : int
    {
        
        /// <summary>
        /// Transaction Date
        /// </summary>
        staticentry_AgingMethod_TransactionDate = 1,
        
        /// <summary>
        /// Due Date
        /// </summary>
        staticentry_AgingMethod_DueDate = 2,
    }
    
    /// <summary>
    /// Allow Non-Bank Trans use Cash Accounts
    /// </summary>
    [System.Runtime.InteropServices.Guid("CCAA1459-EAE2-4CE5-856A-1DA3B73AC570")]
    public enum EST_AllowNonBankTransUseCashAccounts : int
    {
        
        /// <summary>
        ///  Never
        /// </summary>
        staticentry_AllowNonBankTransUseCashAccounts_Never = 1,
        
        /// <summary>
        ///  Ask
        /// </summary>
        staticentry_AllowNonBankTransUseCashAccounts_Ask = 2,
        
        /// <summary>
        ///  Always
        /// </summary>
        staticentry_AllowNonBankTransUseCashAccounts_Always = 3,
    }
    
    /// <summary>
    /// And/Or
    /// </summary>
    [System.Runtime.InteropServices.Guid("58E21F2F-2D2E-446C-BDFB-F23A4F0E0042")]
    public enum EST_AndOr : int
    {
        
        /// <summary>
        /// And
        /// </summary>
        staticentry_AndOr_And = 1,
        
        /// <summary>
        /// Or
        /// </summary>
        staticentry_AndOr_Or = 2,
    }
    
    /// <summary>
    /// Attribute data types    
    /// </summary>
    [System.Runtime.InteropServices.Guid("04DB2DD8-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_AttribDataType : int
    {
        
        /// <summary>
        /// Text
        /// </summary>
        staticentryAttribDataTypeText = 1,
        
        /// <summary>
        /// Num
        /// </summary>
        staticentryAttribDataTypeNum = 2,
        
        /// <summary>
        /// Date
        /// </summary>
        staticentryAttribDataTypeDate = 3,
        
        /// <summary>
        /// Curr
        /// </summary>
        staticentryAttribDataTypeCurr = 4,
        
        /// <summary>
        /// Bool
        /// </summary>
        staticentryAttribDataTypeBool = 5,
        
        /// <summary>
        /// Table
        /// </summary>
        staticentryAttribDataTypeTable = 6,
        
        /// <summary>
        /// FuzzyDate
        /// </summary>
        staticentryAttribDataTypeFuzzyDate = 7,
    }
    
    /// <summary>
    /// Attribute action types
    /// </summary>
    [System.Runtime.InteropServices.Guid("EA231C4D-DA2D-41DE-B6C9-516D92EA7434")]
    public enum EST_AttributeActionType : int
    {
        
        /// <summary>
        ///  Add
        /// </summary>
        staticentry_AttributeActionType_Add = 1,
        
        /// <summary>
        ///  Update
        /// </summary>
        staticentry_AttributeActionType_Update = 2,
        
        /// <summary>
        ///  Delete
        /// </summary>
        staticentry_AttributeActionType_Delete = 3,
    }
}
