/*
 * Numbers three consolidate-item rule checks from 1 to 3 under a fixed COM GUID, and 0 names no
 * rule.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("E2DCAFED-734D-46C7-AFFC-58320E9D5D60")]
    public enum EConsolidateItemRules
    {
        CONSOLIDATEITEM_rul_ValidQuantitytoConsolidate = 1,
        CONSOLIDATEITEM_rul_ValidVendor = 2,
        CONSOLIDATEITEM_rul_ValidProduct = 3
    }
}
