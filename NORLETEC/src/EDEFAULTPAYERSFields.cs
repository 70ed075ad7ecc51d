/*
 * Field codes 1 to 8 for default payer records, exposed to COM under a fixed GUID. Since 0 is not
 * a field, an unset enum variable addresses nothing.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("EF1C1DE9-9B4E-4471-8369-B25CC4E669FC")]
    public enum EDEFAULTPAYERSFields
    {
        DEFAULTPAYERS_fld_DEFAULTPAYERSID = 1,
        DEFAULTPAYERS_fld_PARENTID = 2,
        DEFAULTPAYERS_fld_DISTRIBUTIONTYPE = 3,
        DEFAULTPAYERS_fld_BILLINGITEMEXCEPTIONID = 4,
        DEFAULTPAYERS_fld_PAYERID = 5,
        DEFAULTPAYERS_fld_PERCENTAGE = 6,
        DEFAULTPAYERS_fld_SEQUENCE = 7,
        DEFAULTPAYERS_fld_IMPORTID = 8
    }
}
