/*
 * Numbers the SB security modules from 1 to 13 for COM. Values 1 to 10 match the PY and RO module
 * enums, but 11 here is Integration, while 11 is Processes in the PY enum and Scheduling in the RO
 * enum. Raw values are therefore only comparable within one enum.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("AEF815F2-7064-4D6A-B0BD-9088C133CAD3")]
public enum ESecuritySBModules
{
    secMod_SBRecords = 1,
    secMod_SBConfiguration = 2,
    secMod_SBMail = 3,
    secMod_SBNotes = 4,
    secMod_SBQuery = 5,
    secMod_SBReports = 6,
    secMod_SBAdministration = 7,
    secMod_SBExport = 8,
    secMod_SBCodeTables = 9,
    secMod_SBDashboard = 10,
    secMod_SBIntegration = 11,
    secMod_SBSchoolStoreManager = 12,
    secMod_SBProcess = 13
}
