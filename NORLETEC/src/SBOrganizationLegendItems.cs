/*
 * Defines one organization legend item, tab data, as 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("8B6E28FD-6067-4DED-A161-A9AE45944D43")]
    public enum SBOrganizationLegendItems
    {
        SBOrganizationLegendItems_TabData = 1
    }
}
