/*
 * Two members, 1 and 2, under a fixed interop Guid; the enum default of 0 names neither of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("13F24CBA-2A08-4451-9B46-C99DF39966BF")]
    public enum EST_SBR_CheckForDuplicatesAPVendorMethod
    {
        staticentry_SBR_CheckForDuplicatesMethod_WarnVendors = 1,
        staticentry_SBR_CheckForDuplicatesMethod_DoNotAllowVendors = 2,
    }
}
