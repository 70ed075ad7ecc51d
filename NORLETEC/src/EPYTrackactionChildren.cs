/*
 * Only one child kind exists, code 1, so a code of 2 or higher names nothing.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("3FB53710-DDF4-482E-AE34-1464EC027207")]
    public enum EPYTrackactionChildren
    {

        PYTRACKACTIONS_child_ATTRIBUTES = 1,
    }
}
