/*
 * Defines one student legend item, tab data, as 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("4FF0F340-9D0B-4542-9BEC-73D91057294D")]
    public enum SBStudentLegendItems
    {
        SBStudentLegendItems_TabData = 1
    }
}
