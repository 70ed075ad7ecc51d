/*
 * Two options, 1 and 2, with a fixed interop Guid; the default 0 names neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("E42C66D5-291D-4138-A56C-B00555DF5D1D")]
    public enum EST_SBR_AR_GEN_SalesTax
    {
        staticentry_SBR_AR_GEN_SalesTax_Collects = 1,
        staticentry_SBR_AR_GEN_SalesTax_DoesNotCollect = 2,
    }
}
