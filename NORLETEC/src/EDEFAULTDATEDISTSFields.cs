/*
 * Field codes 1 to 7 for default date distributions, exposed to COM under a fixed GUID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("0DA57596-277B-48EE-BA65-6242A4BD70B4")]
    public enum EDEFAULTDATEDISTSFields
    {
        DEFAULTDATEDISTS_fld_DEFAULTDATEDISTSID = 1,
        DEFAULTDATEDISTS_fld_NAME = 2,
        DEFAULTDATEDISTS_fld_NUMBEROFPERIODS = 3,
        /// <summary>
        /// FHidden keeps INCLUDEYEAR out of type-library browsing, but value 4 stays defined and
        /// usable.
        /// </summary>
        [TypeLibVar((short)TypeLibVarFlags.FHidden)] DEFAULTDATEDISTS_fld_INCLUDEYEAR = 4,
        DEFAULTDATEDISTS_fld_GENERALINFOID = 5,
        DEFAULTDATEDISTS_fld_STARTDATE = 6,
        DEFAULTDATEDISTS_fld_ENDDATE = 7
    }
}
