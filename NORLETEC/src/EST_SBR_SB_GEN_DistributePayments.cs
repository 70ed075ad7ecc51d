/*
 * Declares three options valued 1 to 3 with a fixed interop Guid; a default value of 0 names none
 * of these three members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("CA8C36F3-8B35-45A0-A277-8C924AD69893")]
    public enum EST_SBR_SB_GEN_DistributePayments
    {
        staticentry_SBR_SB_GEN_DistributePayments_Proportionally = 1,
        staticentry_SBR_SB_GEN_DistributePayments_EvenlyStudents = 2,
        staticentry_SBR_SB_GEN_DistributePayments_EvenlyAll = 3,
    }
}
