/*
 * Numbers the six fields of a SALUTATIONS row from 1 to 6. SYSTEMMASK and COMPANYID are 4 and 5
 * here but 9 and 8 in ESALUTATIONFIELDSFields.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("FFCF3642-CF87-11D3-90B4-00C04F37AA48")]
    public enum ESALUTATIONSFields
    {
        SALUTATIONS_fld_SALUTATIONSID = 1,
        SALUTATIONS_fld_SEQUENCE = 2,
        SALUTATIONs_fld_TYPE = 3,
        SALUTATIONS_fld_SYSTEMMASK = 4,
        SALUTATIONS_fld_COMPANYID = 5,
        SALUTATIONS_fld_EXAMPLE = 6,
    }
}
