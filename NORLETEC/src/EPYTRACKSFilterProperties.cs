/*
 * Defines a single filter property, code 1, under a fixed COM GUID.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("4BE882E1-679C-4370-855C-387E50C1A022")]
    public enum EPYTRACKSFilterProperties
    {

        PYTRACKS_FilterProp_1 = 1,
    }
}
