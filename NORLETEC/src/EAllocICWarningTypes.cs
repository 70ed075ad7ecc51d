/*
 * Numbers four allocation warning types as a COM-exported enum. Odd values are the warning forms
 * and even values are the error forms.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("FFDFA5A0-035B-4899-B509-89C49E16E7A7")]
    public enum EAllocICWarningTypes
    {
        AllocICWarningTypes_NoBudgetWarning = 1,
        AllocICWarningTypes_NoBudgetError = 2,
        AllocICWarningTypes_OverBudgetWarning = 3,
        AllocICWarningTypes_OverBudgetError = 4
    }
}
