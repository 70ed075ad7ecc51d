/*
 * Rule codes 1 to 3 for default transaction distributions. Unique name and full distribution are 2
 * and 3 here, but 1 and 2 in the default distribution rules.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("F4BF3DD5-1245-4E41-9CDC-8E41FED9BE27")]
    public enum EDEFAULTTRANDISTRules
    {
        DEFAULTTRANDIST_rul_ATLEASTONEDETAIL = 1,
        DEFAULTTRANDIST_rul_DISTRIBUTENAMEUNIQUE = 2,
        DEFAULTTRANDIST_rul_DISTRIBUTEFULLY = 3
    }
}
