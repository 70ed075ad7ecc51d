/*
 * Defines the one item status setting for invoice activity, Deleted, as value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("F1D6A2EC-8D9A-4593-BCC6-D821548B71E0")]
    public enum ESBInvoiceActivitySettingsItem_status : int
    {
        SBInvoiceActivitySettingItem_status_Deleted = 1
    }
}
