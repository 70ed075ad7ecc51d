/*
 * Chooses how summary dates are grouped: calendar years (0), fiscal years (1) or fiscal periods
 * (2).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("ECA9EBC0-7EC7-45BD-918A-4F644FCCFA7D")]
    public enum SBCS_ShowDatesType
    {
        SBCS_SDT_CalendarYears = 0,
        SBCS_SDT_FiscalYears = 1,
        SBCS_SDT_FiscalPeriods = 2
    }
}
