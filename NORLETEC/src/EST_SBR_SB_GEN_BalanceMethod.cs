/*
 * Two options numbered 1 and 2 under a fixed interop Guid; an unset value of 0 matches neither
 * member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    
    [System.Runtime.InteropServices.Guid("ACA53C3F-8F9C-4069-AD0C-08A8CC8D7753")]
    public enum EST_SBR_SB_GEN_BalanceMethod
    {
        staticentry_SBR_SB_GEN_BalanceMethod_OverallBalance = 1,
        staticentry_SBR_SB_GEN_BalanceMethod_AsOfPaymentDate = 2,
    }
}
