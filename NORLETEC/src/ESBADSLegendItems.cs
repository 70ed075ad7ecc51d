/*
 * Lists one legend item, the status entry, with value 1.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("104E23FC-C33E-4298-AF55-132B769F159C")]
    public enum ESBADSLegendItems
    {
        SBADSLegendItemsStatus = 1,
    }
}
