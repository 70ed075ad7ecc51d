/*
 * Revision kinds 1 to 4: all, tables only, neither tables nor DML, and DML only.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("B8EDABDC-4198-491A-B0C2-DCD02353B600")]
    public enum EDoRevisionTypes
    {
        DoRevType_All = 1,
        DoRevType_TablesOnly = 2,
        DoRevType_NoTablesNoDML = 3,
        DoRevType_DMLOnly = 4
    }
}
