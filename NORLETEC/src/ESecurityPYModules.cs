/*
 * Numbers the PY security modules from 1 to 11 for COM. No member has the value zero, so
 * default(ESecurityPYModules) names none of them.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("DF0DC4FC-BDBC-421C-A48F-F04E1E5F4B4D")]
public enum ESecurityPYModules
{
    secMod_PYRecords = 1,
    secMod_PYConfiguration = 2,
    secMod_PYMail = 3,
    secMod_PYNotes = 4,
    secMod_PYQuery = 5,
    secMod_PYReports = 6,
    secMod_PYAdministration = 7,
    secMod_PYExport = 8,
    secMod_PYCodeTables = 9,
    secMod_PYDashboard = 10,
    secMod_PYProcesses = 11
}
