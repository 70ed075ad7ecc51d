/*
 * Lists the GL security modules as an enumeration with a fixed COM GUID, numbered 1 to 15 but
 * assigned differently from the other module enums: secMod_GLReports is 2, while their Reports
 * members are 6.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("2E221E71-7519-11D4-930F-00C04F20D3F8")]
    public enum ESecurityGLModules
    {
        secMod_GLRecords = 1,
        secMod_GLReports = 2,
        secMod_GLQuery = 3,
        secMod_GLConfig = 4,
        secMod_GLAdmin = 5,
        secMod_GLChartOrganizer = 6,
        secMod_GLJournalEntry = 7,
        secMod_GLTables = 8,
        secMod_GLExport = 9,
        secMod_GLNotes = 10,
        secMod_GLVBA = 11,
        secMod_GLAllocations = 12,
        secMod_GLDashBoard = 13,
        secMod_GLConsMngt = 14,
        secMod_GLProcess = 15,
    };
}
