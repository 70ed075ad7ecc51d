/*
 * Four pivot table report parameters take the codes 1 to 4, and each member name carries the
 * gartadex prefix.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("D94EBBB7-E8F7-4978-8328-18C3798909EA")]
    public enum EPivotTableReport_Parameters
    {

        gartadex_PivotTable_CubeID = 1,

        gartadex_PivotTable_Refresh = 2,

        gartadex_PivotTable_QueryID = 3,

        gartadex_PivotTable_SearchType = 4,
    }
}
