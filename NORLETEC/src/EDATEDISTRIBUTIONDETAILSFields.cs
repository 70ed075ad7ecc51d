/*
 * Field codes 1 to 6 for date distribution details, exposed to COM under a fixed GUID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("38F278A4-64C4-413D-B9AB-762FD1206530")]
    public enum EDATEDISTRIBUTIONDETAILSFields
    {
        DATEDISTRIBUTIONDETAILS_fld_DATEDISTRIBUTIONDETAILSID = 1,
        /// <summary>
        /// This is a hidden alias that shares 2 with PARENTID, so both names give the same number
        /// and ToString on 2 may return either name.
        /// </summary>
        [TypeLibVar((short)TypeLibVarFlags.FHidden)] DATEDISTRIBUTIONDETAILS_fld_BILLINGITEMSID = 2,
        DATEDISTRIBUTIONDETAILS_fld_PARENTID = 2,
        DATEDISTRIBUTIONDETAILS_fld_GENERATEONDATE = 3,
        DATEDISTRIBUTIONDETAILS_fld_PERCENTAGE = 4,
        DATEDISTRIBUTIONDETAILS_fld_AMOUNT = 5,
        DATEDISTRIBUTIONDETAILS_fld_PARENTTYPE = 6
    }
}
