/*
 * Five values numbered 0 to 4 in declared order; GraphLegendPos_UpperRight is 0 and therefore the
 * default.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("FC1BB109-812D-4DE6-9E0C-A15D122F4495")]
    public enum CrystalGraphLegendPosition
    {
        GraphLegendPos_UpperRight,
        GraphLegendPos_BottomCenter,
        GraphLegendPos_TopCenter,
        GraphLegendPos_Right,
        GraphLegendPos_Left
    }
}
