/*
 * Numbers five purchase order activity preference keys 1 to 5, exposed to COM under a fixed GUID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("D3707A97-A795-45C5-B6E2-832B4B061D77")]
    public enum PurchaseOrderActivityPrefs
    {
        PurchaseOrderActDisplayWarn = 1,
        PurchaseOrderActDefDate = 2,
        PurchaseOrderActDefLineItemDate = 3,
        PurchaseOrderActDefPostStatus = 4,
        PurchaseOrderActDefPostDate = 5
    }
}
