/*
 * Lists the CR security modules as an enumeration with a fixed COM GUID, numbered 1 to 11 without
 * gaps; zero is unnamed, so default(ESecurityCRModules) matches no member.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("C69F320F-0331-4A84-832B-79CC78BBD7FA")]
    public enum ESecurityCRModules
    {
        secMod_CRRecords = 1,
        secMod_CRConfiguration = 2,
        secMod_CRMail = 3,
        secMod_CRNotes = 4,
        secMod_CRQuery = 5,
        secMod_CRReports = 6,
        secMod_CRAdministration = 7,
        secMod_CRExport = 8,
        secMod_CRCodeTables = 9,
        secMod_CRDashboard = 10,
        secMod_CRProcess = 11,
    }
}
