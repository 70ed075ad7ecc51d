/*
 * Lists the FA security modules as an enumeration with a fixed COM GUID, numbered 1 to 11 and
 * matching the AP, AR and CR module enums number for number; zero names no member.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("5FB099BF-2F26-4712-ADA6-5E702EA45395")]
    public enum ESecurityFAModules
    {
        secMod_FARecords = 1,
        secMod_FAConfiguration = 2,
        secMod_FAMail = 3,
        secMod_FANotes = 4,
        secMod_FAQuery = 5,
        secMod_FAReports = 6,
        secMod_FAAdministration = 7,
        secMod_FAExport = 8,
        secMod_FACodeTables = 9,
        secMod_FADashboard = 10,
        secMod_FAProcess = 11,
    }
}
