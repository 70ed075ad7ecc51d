/*
 * Field codes 1 to 4 for default date distribution dates. Field 2 repeats the name of the
 * distributions enum's own ID field.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("845B5540-5DA2-4BEC-AF63-473EE70FA53E")]
    public enum EDEFAULTDATEDISTDATESFields
    {
        DEFAULTDATEDISTDATES_fld_DEFAULTDATEDISTDATESID = 1,
        DEFAULTDATEDISTDATES_fld_DEFAULTDATEDISTSID = 2,
        DEFAULTDATEDISTDATES_fld_GENERATEONDATE = 3,
        DEFAULTDATEDISTDATES_fld_PERCENTAGE = 4
    }
}
