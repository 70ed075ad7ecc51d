/*
 * Numbers project budget preference keys 1 to 7 for COM callers.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("97FC60DA-4BB1-4230-AB3A-17B2AAAF4A05")]
    public enum ProjectBudgetPrefs
    {
        ProjBudgetDefScenario = 1,
        /// <summary>
        /// TypeLibVar(64) is the hidden flag, so values 2 to 4 still work by number but are hidden
        /// in the exported type library.
        /// </summary>
        [TypeLibVar(64)]
        ProjBudgetDefFiscalYear = 2,
        [TypeLibVar(64)]
        ProjBudgetEnterUsing = 3,
        [TypeLibVar(64)]
        ProjBudgetValidateRowbyRow = 4,
        ProjBudgetDefStartFiscalYear = 5,
        ProjBudgetEnterBudgetsUsing = 6,
        ProjBudgetRowByRowValidate = 7
    }
}
