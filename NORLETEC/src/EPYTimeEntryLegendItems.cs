/*
 * Defines one legend item, code 1, under a fixed COM GUID.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("FE682A96-5503-45FC-9E8A-EDD60210C7A5")]
    public enum EPYTimeEntryLegendItems
    {

        PYTimeEntryLegendItemsGeneral = 1,
    }
}
