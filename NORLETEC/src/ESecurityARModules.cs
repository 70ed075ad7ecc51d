/*
 * Lists the AR security modules as an enumeration with a fixed COM GUID, numbered 1 to 11 without
 * gaps, using the same number for each suffix as the AP, CR and FA module enums.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("2B3A97C1-E6BA-4FAA-A596-04F7534F6748")]
    public enum ESecurityARModules
    {
        secMod_ARRecords = 1,
        secMod_ARConfiguration = 2,
        secMod_ARMail = 3,
        secMod_ARNotes = 4,
        secMod_ARQuery = 5,
        secMod_ARReports = 6,
        secMod_ARAdministration = 7,
        secMod_ARExport = 8,
        secMod_ARCodeTables = 9,
        secMod_ARDashboard = 10,
        secMod_ARProcess = 11,
    }
}
