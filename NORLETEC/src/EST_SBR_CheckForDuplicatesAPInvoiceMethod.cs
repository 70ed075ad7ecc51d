/*
 * Defines two members, 1 and 2, with a fixed interop Guid; an unset value of 0 matches neither
 * member here.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("8E086C6D-6877-449F-B6D5-5604B687AA6C")]
    public enum EST_SBR_CheckForDuplicatesAPInvoiceMethod
    {
        staticentry_SBR_CheckForDuplicatesMethod_WarnInvoices = 1,
        staticentry_SBR_CheckForDuplicatesMethod_DoNotAllowInvoices = 2,
    }
}
