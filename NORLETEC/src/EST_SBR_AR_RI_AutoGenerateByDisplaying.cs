/*
 * Defines two choices valued 1 and 2 under a fixed interop Guid; the enum default, 0, matches
 * neither of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("5C536EB4-E354-11D4-A79C-57A94F0222B4")]
    public enum EST_SBR_AR_RI_AutoGenerateByDisplaying
    {
        staticentry_SBR_AR_RI_AutoGenerateByDisplaying_WarningOnHomepage = 1,
        staticentry_SBR_AR_RI_AutoGenerateByDisplaying_RIForm = 2,
    }
}
