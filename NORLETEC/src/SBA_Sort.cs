/*
 * Sort order for activity: most recent first is 0, oldest first is 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("B15404D4-4BAC-4EAD-BFDF-86089B83E65D")]
    public enum SBA_Sort
    {
        SBA_So_MostRecent = 0,
        SBA_So_Oldest = 1
    }
}
