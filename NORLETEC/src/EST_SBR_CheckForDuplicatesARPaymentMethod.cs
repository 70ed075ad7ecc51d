/*
 * Defines two members valued 1 and 2 with a fixed interop Guid; an unset value of 0 matches
 * neither of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("A7EB897D-E55D-4664-93AF-8A7321A9AA13")]
    public enum EST_SBR_CheckForDuplicatesARPaymentMethod
    {
        staticentry_SBR_CheckForDuplicatesARPaymentMethod_WarnPayments = 1,
        staticentry_SBR_CheckForDuplicatesARPaymentMethod_DoNotAllowPayments = 2,
    }
}
