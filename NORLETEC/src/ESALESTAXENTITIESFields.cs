/*
 * Numbers the six fields of a SALESTAXENTITIES row from 1 to 6, under a fixed GUID that keeps the
 * enum's COM identity stable.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("2A5A8916-EE64-4423-9868-5AF3C0C179FC")]
    public enum ESALESTAXENTITIESFields
    {
        SALESTAXENTITIES_fld_SALESTAXENTITIESID = 1,
        SALESTAXENTITIES_fld_BILLINGITEMSID = 2,
        SALESTAXENTITIES_fld_SEQUENCE = 3,
        SALESTAXENTITIES_fld_TAXENTITYCODEID = 4,
        SALESTAXENTITIES_fld_COMPOUNDTAX = 5,
        SALESTAXENTITIES_fld_INTERFUNDSETS7ID = 6,
    }
}
