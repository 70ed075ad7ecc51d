/*
 * Numbers nine activity preference keys 1 to 9, covering deleted and distribution transactions,
 * balances and their date, what to show, sort order and line-item detail.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("5187E26E-2FA4-4BFF-9FA7-D0DBFF60FA5C")]
    public enum SBActivityPrefs
    {
        SBActivity_ShowDeletedTrans = 1,
        SBActivity_ShowBalances = 2,
        SBActivity_ShowBalancesAsOf = 3,
        SBActivity_Show = 4,
        SBActivity_Sort = 5,
        SBActivity_ShowDistTrans = 6,
        SBActivity_ShowBalancesDate = 7,
        SBActivity_ShowAllCreditsAndPayments = 8,
        SBActivity_ShowInvRetLIDetail = 9
    }
}
