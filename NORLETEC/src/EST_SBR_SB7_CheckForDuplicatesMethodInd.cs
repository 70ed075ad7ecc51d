/*
 * Defines two members, 1 and 2, under a fixed interop Guid; a default value of 0 names neither of
 * these members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("8D62824A-51C8-4D44-A736-770DD09B1996")]
    public enum EST_SBR_SB7_CheckForDuplicatesMethodInd
    {
        staticentry_SBR_SB7_CheckForDuplicatesMethod_WarnIndividuals = 1,
        staticentry_SBR_SB7_CheckForDuplicatesMethod_DoNotAllowIndividuals = 2,
    }
}
