/*
 * Declares five options valued 1 to 5 under a fixed interop Guid; 4 and 5 belong to this same
 * type, so a switch over it must handle all five.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("7EC796C2-B10C-43DC-8DCD-3810B04ABABA")]
    public enum EST_SBR_FA_GEN_ExpenditureWarning
    {
        staticentry_SBR_FA_GEN_ExpenditureWarning_AlwaysAllow = 1,
        staticentry_SBR_FA_GEN_ExpenditureWarning_Warn = 2,
        staticentry_SBR_FA_GEN_ExpenditureWarning_DoNotAllow = 3,
        staticentry_SBR_FA_GEN_ProjExpenditureWarning_Warn = 4,
        staticentry_SBR_AP_GEN_ProjExpenditureWarning_Warn = 5,
    }
}
