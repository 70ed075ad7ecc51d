/*
 * Numbers the two child collections of a financial aid import, year maps and previews.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("4C39EDEA-C442-4390-BCE9-22753AB6FC8E")]
    public enum ESBFinAidImpChildren : int
    {
        /// <summary>
        /// TypeLibVar hides the year-map member from COM type library browsers, but its value 1
        /// still applies.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        SBFINAIDIMP_child_YEARMAPS = 1,
        SBFINAIDIMP_child_PREVIEWS = 2
    }
}
