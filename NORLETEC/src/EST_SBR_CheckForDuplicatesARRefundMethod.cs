/*
 * Two members, 1 and 2, under a fixed interop Guid; the enum default of 0 names neither, so check
 * before switching.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("A7EB897D-E55D-4664-93AF-6AA934A6BD44")]
    public enum EST_SBR_CheckForDuplicatesARRefundMethod
    {
        staticentry_SBR_CheckForDuplicatesARRefundMethod_WarnRefunds = 1,
        staticentry_SBR_CheckForDuplicatesARRefundMethod_DoNotAllowRefunds = 2,
    }
}
