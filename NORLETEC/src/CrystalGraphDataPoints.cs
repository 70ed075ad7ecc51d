/*
 * Values run 0 to 2, so default(CrystalGraphDataPoints) is GraphDataPoints_None.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("7D76CD4C-FFDE-41B8-93ED-620577E446AC")]
    public enum CrystalGraphDataPoints
    {
        GraphDataPoints_None,
        GraphDataPoints_ShowLabel,
        GraphDataPoints_ShowValue
    }
}
