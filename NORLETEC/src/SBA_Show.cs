/*
 * Picks what activity shows: payments and credits (0, the default value) or activity by date (1).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("48C79B8A-EB23-4B04-9611-4070A173915E")]
    public enum SBA_Show
    {
        SBA_Sh_PaymentsCredits = 0,
        SBA_Sh_ActivityByDate = 1
    }
}
