/*
 * Numbers the five fields of a SALUTATIONDETAILS row from 1 to 5. They include ID fields named
 * after the SALUTATIONS and SALUTATIONFIELDS rows.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("5876486D-E72B-4BE6-B701-562C3B865446")]
    public enum ESALUTATIONDETAILSFields
    {
        SALUTATIONDETAILS_fld_SALUTATIONDETAILSID = 1,
        SALUTATIONDETAILS_fld_SALUTATIONSID = 2,
        SALUTATIONDETAILS_fld_SALUTATIONFIELDSID = 3,
        SALUTATIONDETAILS_fld_FLAG = 4,
        SALUTATIONDETAILS_fld_SEQUENCE = 5,
    }
}
