/*
 * Declares two options valued 1 and 2 under a fixed interop Guid; an unset value of 0 matches
 * neither of these members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("E3356473-23E6-4F23-9031-4372B84B720A")]
    public enum EST_SBR_SB_BILLBYCREDIT_GenerateChargesForMethod
    {
        staticentry_SBR_SB_BILLBYCREDIT_GenerateChargesForMethod_CreditHoursAndCourseFees = 1,
        staticentry_SBR_SB_BILLBYCREDIT_GenerateChargesForMethod_SpecificCourseFees = 2,
    }
}
