/*
 * Two members numbered 1 and 2 under a fixed interop Guid; values are explicit, so reordering the
 * members keeps their numbers.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("EF7908CC-8D73-41F2-A47E-8AD1FD79AF6A")]
    public enum EST_SBR_CheckForDuplicatesPYEmployeeMethod
    {
        staticentry_SBR_CheckForDuplicatesMethod_WarnEmployees = 1,
        staticentry_SBR_CheckForDuplicatesMethod_DoNotAllowEmployeess = 2,
    }
}
