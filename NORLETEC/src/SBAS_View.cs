/*
 * Numbers the four summary views 0 to 3; general summary is 0, which is also the enum's default
 * value.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("CE5DC77E-6B6F-4E66-BCEE-F2526B414776")]
    public enum SBAS_View
    {
        SBAS_V_GeneralSummary = 0,
        SBAS_V_RecentActivity = 1,
        SBAS_V_AgingSummary = 2,
        SBAS_V_LifetimeStats = 3
    }
}
