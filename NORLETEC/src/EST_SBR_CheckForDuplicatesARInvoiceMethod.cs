/*
 * Defines two members, 1 and 2, under a fixed interop Guid; a default value of 0 names neither of
 * them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("A7EB897D-E55D-4664-93AF-8A7321E2BD33")]
    public enum EST_SBR_CheckForDuplicatesARInvoiceMethod
    {
        staticentry_SBR_CheckForDuplicatesARInvoiceMethod_WarnInvoices = 1,
        staticentry_SBR_CheckForDuplicatesARInvoiceMethod_DoNotAllowInvoices = 2,
    }
}
