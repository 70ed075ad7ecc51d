/*
 * Field codes 1 to 10 for default account records under a fixed COM GUID. Callers compiled against
 * these numbers keep them as constants, so renumbering a member changes which field those callers
 * address.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("869495C5-E270-4D2A-A68F-AC0F66160DD4")]
    public enum EDEFAULTACCOUNTSFields
    {
        DEFAULTACCOUNTS_fld_DEFAULTACCOUNTSID = 1,
        DEFAULTACCOUNTS_fld_ACCOUNTMASK = 2,
        DEFAULTACCOUNTS_fld_SYSTEMMASK = 3,
        DEFAULTACCOUNTS_fld_DISTRIBUTIONTYPE = 4,
        DEFAULTACCOUNTS_fld_SEQUENCE = 5,
        DEFAULTACCOUNTS_fld_ISDEFAULT = 6,
        DEFAULTACCOUNTS_fld_MASKFUND = 7,
        DEFAULTACCOUNTS_fld_COMPANYID = 8,
        DEFAULTACCOUNTS_fld_ACCOUNTDESCRIPTION = 9,
        DEFAULTACCOUNTS_fld_FUNDDESCRIPTION = 10
    }
}
