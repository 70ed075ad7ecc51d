/*
 * Values run 0 to 2, and CrystalGraphPie_NoDetachment, at 0, is the default.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("13DC39E1-3D89-4C00-8523-A7A1252997A0")]
    public enum CrystalGraphDetachedPieSlice
    {
        CrystalGraphPie_NoDetachment,
        CrystalGraphPie_SmallSlice,
        CrystalGraphPie_LargeSlice
    }
}
