/*
 * Two members, 1 and 2, under a fixed interop Guid; since values are explicit, reordering them
 * leaves each number unchanged.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("63491C50-C48D-4349-8674-E1E4015BF0EC")]
    public enum EST_SBR_CheckForDuplicatesSBInvoiceMethod
    {
        staticentry_SBR_CheckForDuplicatesSBInvoiceMethod_WarnInvoices = 1,
        staticentry_SBR_CheckForDuplicatesSBInvoiceMethod_DoNotAllowInvoices = 2,
    }
}
