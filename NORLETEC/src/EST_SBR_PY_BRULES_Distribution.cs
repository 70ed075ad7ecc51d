/*
 * Two options numbered 1 and 2 with a fixed interop Guid; 0 matches neither member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("0E11D4EA-870C-452F-A951-C6A1BD82DD5C")]
    public enum EST_SBR_PY_BRULES_Distribution
    {
        staticentry_SBR_PY_BRULES_Distribution_Ask = 1,
        staticentry_SBR_PY_BRULES_Distribution_Never = 2,
    }
}
