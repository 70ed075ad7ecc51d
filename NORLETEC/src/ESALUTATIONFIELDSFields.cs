/*
 * Numbers the nine fields of a SALUTATIONFIELDS row from 1 to 9. Its SALUTATIONFIELDSID is 1 here,
 * while the field of that name is 3 in ESALUTATIONDETAILSFields.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("20101B19-9336-4FE4-BBBB-79F0D5B9A4B2")]
    public enum ESALUTATIONFIELDSFields
    {
        SALUTATIONFIELDS_fld_SALUTATIONFIELDSID = 1,
        SALUTATIONFIELDS_fld_SEQUENCE = 2,
        SALUTATIONFIELDS_fld_FIELDNAME = 3,
        SALUTATIONFIELDS_fld_EXAMPLE = 4,
        SALUTATIONFIELDS_fld_METAOBJECTID = 5,
        SALUTATIONFIELDS_fld_DBFIELDNUMBER = 6,
        SALUTATIONFIELDS_fld_TYPE = 7,
        SALUTATIONFIELDS_fld_COMPANYID = 8,
        SALUTATIONFIELDS_fld_SYSTEMMASK = 9,
    }
}
