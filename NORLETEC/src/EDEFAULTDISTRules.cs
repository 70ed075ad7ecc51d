/*
 * Two rule codes for default distributions: unique name is 1 and full distribution is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("85F897E9-B2FB-4EFC-B354-3EACBDDF2924")]
    public enum EDEFAULTDISTRules
    {
        DEFAULTDIST_rul_DISTRIBUTENAMEUNIQUE = 1,
        DEFAULTDIST_rul_DISTRIBUTEFULLY = 2
    }
}
