/*
 * Two filter property codes for a consolidations list, numbered 1 and 2 under a fixed COM GUID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("CAFC8C91-948D-4FCB-9627-FDC0F1DDDB6E")]
    public enum EConsolidationsListFilterProperties
    {
        CONSOLIDATIONSLIST_FilterProp_RequistionQuery = 1,
        CONSOLIDATIONSLIST_FilterProp_IncludeSelectedRequisitions = 2
    }
}
