/*
 * Two options, 1 and 2, under a fixed interop Guid; 0 names neither member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("FE07749B-4B9C-413B-8F75-BE9C1D54D7FF")]
    public enum EST_SBR_SB_GEN_SalesTax
    {
        staticentry_SBR_SB_GEN_SalesTax_Collects = 1,
        staticentry_SBR_SB_GEN_SalesTax_DoesNotCollect = 2,
    }
}
