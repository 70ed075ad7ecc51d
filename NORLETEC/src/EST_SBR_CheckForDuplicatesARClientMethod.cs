/*
 * Defines two members, 1 and 2, under a fixed interop Guid; the default value 0 names neither of
 * these members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("A7EB897D-E55D-4664-93AF-7CE145B2BD77")]
    public enum EST_SBR_CheckForDuplicatesARClientMethod
    {
        staticentry_SBR_CheckForDuplicatesARClientMethod_WarnClients = 1,
        staticentry_SBR_CheckForDuplicatesARClientMethod_DoNotAllowClients = 2,
    }
}
