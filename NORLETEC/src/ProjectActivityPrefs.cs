/*
 * Names eight project activity preference keys with consecutive values 1 to 8; the GUID keeps the
 * enum's COM identity stable.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("08401391-9BD1-4A05-892C-14A7C97EB7C2")]
    public enum ProjectActivityPrefs
    {
        ProjActDefDisplay = 1,
        ProjActVarianceDefault = 2,
        ProjActDefFiscalYear = 3,
        ProjActDisplayBudgets = 4,
        ProjActDefBudgetScenario = 5,
        ProjActDefActivityType = 6,
        ProjActActivityTabRefresh = 7,
        ProjActDisplayTransDetails = 8
    }
}
