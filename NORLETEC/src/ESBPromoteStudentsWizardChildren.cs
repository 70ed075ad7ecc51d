/*
 * Numbers the two child collections of the promote students wizard, its filter values and its
 * attributes.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("E17BCFBE-3148-4499-9B4A-8B30095642E5")]
    public enum ESBPromoteStudentsWizardChildren : int
    {
        SBPROMOTESTUDENTSWIZARD_child_FILTERVALUES = 1,
        SBPROMOTESTUDENTSWIZARD_child_ATTRIBUTES = 2
    }
}
