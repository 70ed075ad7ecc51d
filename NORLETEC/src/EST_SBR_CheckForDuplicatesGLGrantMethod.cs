/*
 * Two members valued 1 and 2 with a fixed interop Guid; the enum default, 0, names neither of
 * them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("C6EE154A-5C5D-41A2-96F6-38B58368B18E")]
    public enum EST_SBR_CheckForDuplicatesGLGrantMethod
    {
        staticentry_SBR_CheckForDuplicatesMethod_WarnGrants = 1,
        staticentry_SBR_CheckForDuplicatesMethod_DoNotAllowGrants = 2,
    }
}
