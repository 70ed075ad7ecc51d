/*
 * Defines two members, 1 and 2, under a fixed interop Guid; an unset value of 0 names neither of
 * these members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("E3140D7A-2A43-4953-8F39-493520C4257D")]
    public enum EST_SBR_CheckForDuplicatesGLProjectMethod
    {
        staticentry_SBR_CheckForDuplicatesMethod_WarnProjects = 1,
        staticentry_SBR_CheckForDuplicatesMethod_DoNotAllowProjects = 2,
    }
}
