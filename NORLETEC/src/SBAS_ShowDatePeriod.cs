/*
 * Selects which period a summary shows: none (0), this, last or first.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("DB97DEAF-7BD1-42CA-B2D1-E080C32D2139")]
    public enum SBAS_ShowDatePeriod
    {
        SBAS_SDP_None = 0,
        SBAS_SDP_This = 1,
        SBAS_SDP_Last = 2,
        SBAS_SDP_First = 3
    }
}
