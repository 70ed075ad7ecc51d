/*
 * Defines three choices numbered 1, 2 and 3 under a fixed interop Guid; an unset value of 0 names
 * no member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("CA509E2C-9EC0-453E-8B5A-D9A1498F8866")]
    public enum EST_SBR_AR_GEN_AutoApplyNewPayments
    {
        staticentry_SBR_AR_GEN_AutoApplyNewPayments_AsDefinedOnClient = 1,
        staticentry_SBR_AR_GEN_AutoApplyNewPayments_Always = 2,
        staticentry_SBR_AR_GEN_AutoApplyNewPayments_Never = 3,
    }
}
