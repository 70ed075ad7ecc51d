/*
 * Defines one billing item preference key, the item type, as 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("8B5105AB-BACC-4ABE-9F86-39E77767F2C2")]
    public enum SBBillingItemPrefs
    {
        SBBillingItemType = 1
    }
}
