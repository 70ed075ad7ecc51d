/*
 * Defines the single projected depreciation legend item, general, with value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("C0CA0C75-5F94-4CBC-8863-97271FA5C8ED")]
    public enum ProjectedDepreciationLegendItems
    {
        ProjectedDepreciationLegendGeneral = 1
    }
}
