/*
 * Two child collections of a track take the codes 1 and 2 for COM callers.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("9DD2E841-C82D-449B-AA1D-08C5ECD09332")]
    public enum EPYTrackChildren
    {

        PYTRACKS_child_ACTIONS = 1,

        PYTRACKS_child_CHECKLISTS = 2,
    }
}
