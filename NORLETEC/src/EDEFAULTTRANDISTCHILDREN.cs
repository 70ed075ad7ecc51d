/*
 * Single child collection code, 1, naming the details of a default transaction distribution.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("FA589BD6-F199-4C45-83D1-077D218FBF0A")]
    public enum EDEFAULTTRANDISTCHILDREN
    {
        DEFAULTTRANDIST_child_Details = 1
    }
}
