/*
 * Two options numbered 1 and 2 under a fixed interop Guid; a default of 0 names neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("F5F721B1-08B1-4B4C-959B-59EABBAD7236")]
    public enum EST_SBR_SB_GEN_ApplyPaymentsMethod
    {
        staticentry_SBR_SB7_ApplyPaymentsMethod_Old = 1,
        staticentry_SBR_SB7_ApplyPaymentsMethod_New = 2,
    }
}
