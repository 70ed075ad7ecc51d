/*
 * Two options valued 1 and 2 with a fixed Guid; 0 matches neither member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("997CA81D-FF20-4D55-AD6F-12A4499E2642")]
    public enum EST_SBR_PY_BRULES_NewCalc
    {
        staticentry_SBR_PY_BRULES_NewCalc_Never = 1,
        staticentry_SBR_PY_BRULES_NewCalc_Always = 2,
    }
}
