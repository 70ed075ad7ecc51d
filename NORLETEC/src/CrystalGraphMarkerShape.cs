/*
 * Explicit values 1, 4, 5 and 8 leave gaps, and 0 names no member. Enum.IsDefined tells whether a
 * cast int is one of the four.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("6D74A790-5BD5-4046-BCB3-1D15D9C839C5")]
    public enum CrystalGraphMarkerShape
    {
        GraphMarkerShape_Rectagle = 1,
        GraphMarkerShape_Circle = 4,
        GraphMarkerShape_Diamond = 5,
        GraphMarkerShape_Triangle = 8
    }
}
