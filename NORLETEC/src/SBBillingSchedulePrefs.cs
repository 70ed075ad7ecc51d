/*
 * Numbers four billing schedule preference keys 1 to 4, exposed to COM.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("E431FFB5-ECE1-4761-9672-A748D40F4989")]
    public enum SBBillingSchedulePrefs
    {
        SBBillingScheduleDefaultTab = 1,
        SBBillingScheduleTransactionDate = 2,
        SBBillingScheduleFieldDefaultSet = 3,
        SBBillingScheduleAutoLoadFieldDefaults = 4
    }
}
