/*
 * Values run 0 to 3, and GridLine_NoLines, at 0, is the default.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("45C15918-691E-4493-A2AB-4E1DB67C12E1")]
    public enum CrystalGraphGridLine
    {
        GridLine_NoLines,
        GridLine_Minor,
        GridLine_Major,
        GridLine_MajorAndMinor
    }
}
