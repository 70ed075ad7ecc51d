/*
 * Gives each billing schedule tab a distinct bit from 1 to 16 so tabs combine by OR; all five make
 * 31.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("BE137989-BE3A-45AB-BD2D-87865C3F98D4")]
    public enum SBBillingScheduleTabBits
    {
        SBBillingScheduleTab_BillingSchedule = 1,
        SBBillingScheduleTab_GLDistribution = 2,
        SBBillingScheduleTab_Payers = 4,
        SBBillingScheduleTab_Schedule = 8,
        SBBillingScheduleTab_AttributesNotes = 16
    }
}
