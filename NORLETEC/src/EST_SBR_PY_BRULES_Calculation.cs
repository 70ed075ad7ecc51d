/*
 * Declares three options, 1 to 3, under a fixed interop Guid; an unset value of 0 matches none of
 * them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("010DC0BB-BE7B-467A-B03E-D91E0421F5D8")]
    public enum EST_SBR_PY_BRULES_Calculation
    {
        staticentry_SBR_PY_BRULES_Calculation_Always = 1,
        staticentry_SBR_PY_BRULES_Calculation_Ask = 2,
        staticentry_SBR_PY_BRULES_Calculation_Never = 3,
    }
}
