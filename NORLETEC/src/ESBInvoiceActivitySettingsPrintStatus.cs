/*
 * Numbers the four print statuses for invoice activity, codes 1 to 4: printed, not yet printed, do
 * not print, and reprint.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("3E93C2A8-0FA1-4D60-B7D9-893BBCC9D126")]
    public enum ESBInvoiceActivitySettingsPrintStatus : int
    {
        SBInvoiceActivitySettingPrintStatus_Printed = 1,
        SBInvoiceActivitySettingPrintStatus_Not_yet_printed = 2,
        SBInvoiceActivitySettingPrintStatus_Do_not_print = 3,
        SBInvoiceActivitySettingPrintStatus_Reprint = 4
    }
}
