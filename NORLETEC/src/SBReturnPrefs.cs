/*
 * Numbers four return preference keys 1 to 4: default tab, transaction date, returned-on date and
 * print status.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("E4F3CD56-1D69-4734-B091-1EE7994944B4")]
    public enum SBReturnPrefs
    {
        SBReturnDefaultTab = 1,
        SBReturnTransactionDate = 2,
        SBReturnReturnedOnDate = 3,
        SBReturnPrintStatus = 4
    }
}
