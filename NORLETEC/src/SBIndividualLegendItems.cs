/*
 * Defines one individual legend item, tab data, as 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("9FA6B15B-CD45-4277-AEC7-E10AAF522BC5")]
    public enum SBIndividualLegendItems
    {
        SBIndividualLegendItems_TabData = 1
    }
}
