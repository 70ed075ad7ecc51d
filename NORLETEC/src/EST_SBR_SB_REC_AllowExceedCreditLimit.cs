/*
 * Two options valued 1 and 2 under a fixed interop Guid; a default value of 0 names neither of
 * them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("20C0B022-E35C-442B-BF7D-1E33EDBE0EAF")]
    public enum EST_SBR_SB_REC_AllowExceedCreditLimit
    {
        staticentry_SBR_SB_REC_AllowExceedCreditLimit_Never = 1,
        staticentry_SBR_SB_REC_AllowExceedCreditLimit_Warn = 2,
    }
}
