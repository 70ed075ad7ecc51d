/*
 * Single child collection code, 1, for a default distribution object under a COM GUID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("7574B34F-90F3-4D47-A2EB-573D17AADDE2")]
    public enum EDEFAULTDISTCHILDREN
    {
        DEFAULTDIST_child_Distributions = 1
    }
}
