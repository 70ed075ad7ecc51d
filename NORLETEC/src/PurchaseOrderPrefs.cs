/*
 * Numbers three purchase order preference keys 1 to 3 for COM callers.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("D9DA001F-5F9C-4758-8E32-103F6CF4CC04")]
    public enum PurchaseOrderPrefs
    {
        PurchaseOrderCheckTabForData = 1,
        PurchaseOrderDefaultTab = 2,
        PurchaseOrderShowSaveDialog = 3
    }
}
