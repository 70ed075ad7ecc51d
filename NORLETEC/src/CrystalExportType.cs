/*
 * Eight values numbered 1 to 8 in declared order, Disk first and VIMMail last.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("A8E37D03-A882-40B8-88DA-8C65CE49C687")]
    public enum CrystalExportType
    {
        Disk = 1,
        MAPI,
        Exchange,
        ODBCSource,
        HTML,
        PromptUser,
        Application,
        VIMMail
    }
}
