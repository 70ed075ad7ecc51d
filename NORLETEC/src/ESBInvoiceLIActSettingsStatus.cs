/*
 * Numbers the five statuses of invoice line item activity, codes 1 to 5: fully paid, partially
 * paid, unpaid, overdue, and deleted.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("26BE6F0D-57C0-4831-B623-DD73146F1938")]
    public enum ESBInvoiceLIActSettingsStatus : int
    {
        SBInvoiceLIActSettingStatus_Fully_paid = 1,
        SBInvoiceLIActSettingStatus_Partially_paid = 2,
        SBInvoiceLIActSettingStatus_Unpaid = 3,
        SBInvoiceLIActSettingStatus_Overdue = 4,
        SBInvoiceLIActSettingStatus_Deleted = 5
    }
}
