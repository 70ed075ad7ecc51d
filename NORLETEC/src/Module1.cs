/*
 * Declares more integer enumerations for export kinds, data entry formats, distribution kinds and
 * file identifiers, each tagged with a fixed COM GUID. They carry no logic, and only their numeric
 * values matter to code that stores or compares them.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [
        Guid("55536751-D289-11D3-90B6-00C04F37AA48")
    ]
    public enum bbExportTypes
    {
        xptAccount = 1
    }

    [
        Guid("27398B40-0CEB-11D5-A6CA-00C04F20D3C5")
    ]
    public enum bbDataEntryFormatType
    {
        dataentry_VENDOR = 1
    }

    [
        Guid("5CB21011-B980-11D4-9186-00C04F64899D")
    ]
    public enum bbDistributionTypes
    {
        /// <summary>
        /// Values 1 through 16 each occur once. 0x10 is 16, and 0 has no name.
        /// </summary>
        bbDistributionType_Adjustment = 9,
        bbDistributionType_BankAdjustment = 8,
        bbDistributionType_CreditMemo = 5,
        bbDistributionType_DepreciationExpense = 11,
        bbDistributionType_EFT = 6,
        bbDistributionType_Invoice = 2,
        bbDistributionType_OneTimeCheck = 7,
        bbDistributionType_PurchaseOrder = 3,
        bbDistributionType_PY7Benefit = 13,
        bbDistributionType_PY7Deduction = 14,
        bbDistributionType_PY7Department = 0x10,
        bbDistributionType_PY7PayType = 15,
        bbDistributionType_RecurringInvoice = 12,
        bbDistributionType_Receipt = 4,
        bbDistributionType_Vendor = 1,
        bbDistributionType_VAT_GST = 10
    }

    [
        Guid("6B78C7E5-EAD6-4BCD-999B-629705CEBFA3")
    ]
    public enum bbFiles
    {
        /// <summary>
        /// Because 0 names bbfileBBCORE_TLB, it is this enum's default value. Values 0 to 7 each
        /// appear once.
        /// </summary>
        bbfileBBCORE_TLB = 0,
        bbFileExportMDB = 6,
        bbfileBBMDW = 1,
        bbFileHelpFile = 7,
        bbFileInterFaces_TLB = 5,
        bbFileRptSys = 4,
        bbfileQUEX = 3,
        bbfileSys = 2
    }
}
