/*
 * Selects which year a summary shows: none (0), this or last.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("D2C6698D-8359-4F96-B0CD-EF403EC8008C")]
    public enum SBAS_ShowDateYear
    {
        SBAS_SDY_None = 0,
        SBAS_SDY_This = 1,
        SBAS_SDY_Last = 2
    }
}
