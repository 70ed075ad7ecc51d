/*
 * Defines two options valued 1 and 2 under a fixed interop Guid; a default value of 0 matches
 * neither of these members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("CEE54B34-1EBC-4EB0-BED6-9B75805EE08E")]
    public enum EST_SBR_SB_STU_AllowBillingOptionToChange
    {
        staticentry_SBR_SB_STU_AllowBillingOptionToChange_OnEachStudent = 1,
        staticentry_SBR_SB_STU_AllowBillingOptionToChange_Never = 2,
    }
}
