/*
 * One warning rule code, 1, named for a total below 100.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("A2CE1382-5FC0-4390-BEAA-6D264FD7D926")]
    public enum EDEFAULTDISTWARNINGRules
    {
        DEFAULTDIST_warning_LessThan100 = 1
    }
}
