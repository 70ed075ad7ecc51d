/*
 * Field codes 1 to 6 for a default accounts object. Names shared with the default account record
 * fields carry different numbers here, for example MASKFUND is 2 here but 7 there.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("76D84D2B-3160-4051-97D7-96AB33661A69")]
    public enum EDEFAULTACCTSOBJECTFields
    {
        DEFAULTACCTSOBJECT_fld_MAINACCOUNTMASK = 1,
        DEFAULTACCTSOBJECT_fld_MASKFUND = 2,
        DEFAULTACCTSOBJECT_fld_MULTIPLEACCOUNTS = 3,
        DEFAULTACCTSOBJECT_fld_SYSTEMMASK = 4,
        DEFAULTACCTSOBJECT_fld_DISTRIBUTIONTYPE = 5,
        DEFAULTACCTSOBJECT_fld_MAINACCOUNTDESCRIPTION = 6
    }
}
