/*
 * With no initialisers, values run 0 to 4 from Minimum to Maximum, and the default is
 * GraphBarSize_Minimum.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("E21DD54A-441D-46A3-98F2-C98C7FFC29CB")]
    public enum CrystalGraphBarSize
    {
        GraphBarSize_Minimum,
        GraphBarSize_Small,
        GraphBarSize_Average,
        GraphBarSize_Large,
        GraphBarSize_Maximum
    }
}
