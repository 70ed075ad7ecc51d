/*
 * Defines two members, 1 and 2, with a fixed interop Guid; the enum default of 0 matches neither
 * of these members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("F22EDD84-5413-451B-AED2-3051C7D03002")]
    public enum EST_SBR_CheckForDuplicatesSBRefundMethod
    {
        staticentry_SBR_CheckForDuplicatesSBRefundMethod_WarnRefunds = 1,
        staticentry_SBR_CheckForDuplicatesSBRefundMethod_DoNotAllowRefunds = 2,
    }
}
