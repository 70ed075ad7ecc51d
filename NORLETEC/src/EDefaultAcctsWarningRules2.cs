/*
 * Two warning rule codes for default accounts, 1 and 2, under a fixed COM GUID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("AC628675-4B2F-41B0-9448-0E9BD2E7DD6F")]
    public enum EDefaultAcctsWarningRules2
    {
        EDefaultAccounts_WarningRules2_CreateAccount = 1,
        EDefaultAccounts_WarningRules2_DiscourageChange = 2
    }
}
