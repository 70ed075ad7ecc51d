/*
 * Numbers the RO security modules from 1 to 15 for COM. Values 1 to 10 carry the same names, in
 * the same order, as in the PY and SB module enums. No member has the value zero, so the default
 * value names none of them.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("37F3F7E1-8663-4701-BE95-C68844BBD095")]
public enum ESecurityROModules
{
    secMod_RORecords = 1,
    secMod_ROConfiguration = 2,
    secMod_ROMail = 3,
    secMod_RONotes = 4,
    secMod_ROQuery = 5,
    secMod_ROReports = 6,
    secMod_ROAdministration = 7,
    secMod_ROExport = 8,
    secMod_ROCodeTables = 9,
    secMod_RODashboard = 10,
    secMod_ROScheduling = 11,
    secMod_ROAttendance = 12,
    secMod_ROGrades = 13,
    secMod_ROIntegration = 14,
    secMod_ROResidenceLife = 15
}
