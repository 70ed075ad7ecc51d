/*
 * Lists the AP security modules as an enumeration with a fixed COM GUID and explicit values 1
 * through 11 without gaps; zero names no member, so default(ESecurityAPModules) is unnamed.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("95B508E1-BBEF-11D4-A6CD-00C04F37A983")]
    public enum ESecurityAPModules
    {
        secMod_APRecords = 1,
        secMod_APConfiguration = 2,
        secMod_APMail = 3,
        secMod_APNotes = 4,
        secMod_APQuery = 5,
        secMod_APReports = 6,
        secMod_APAdministration = 7,
        secMod_APExport = 8,
        secMod_APCodeTables = 9,
        secMod_APDashBoard = 10,
        secMod_APProcess = 11,
    }
}
