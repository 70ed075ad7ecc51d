/*
 * Declares three options numbered 1 to 3 under a fixed interop Guid; a default value of 0 matches
 * none of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("61805F55-246B-4B38-AA93-1A19DF566173")]
    public enum EST_SBR_GLGrantReimbursementLimitCheck
    {
        staticentry_SBR_GLGrantReimbursementLimitCheck_AlwaysAllow = 1,
        staticentry_SBR_GLGrantReimbursementLimitCheck_Warn = 2,
        staticentry_SBR_GLGrantReimbursementLimitCheck_NeverAllow = 3,
    }
}
