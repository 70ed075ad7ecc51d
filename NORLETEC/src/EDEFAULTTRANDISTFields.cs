/*
 * Field codes 1 to 4 for default transaction distributions. The members use the DEFAULTDIST prefix
 * rather than DEFAULTTRANDIST.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("1029D2FA-9993-447A-9576-100EC35C26F2")]
    public enum EDEFAULTTRANDISTFields
    {
        DEFAULTDIST_fld_DEFAULTDISTID = 1,
        DEFAULTDIST_fld_NAME = 2,
        DEFAULTDIST_fld_SYSTEMMASK = 3,
        DEFAULTDIST_fld_GL7GENERALINFOID = 4
    }
}
