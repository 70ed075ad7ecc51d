/*
 * Gives the fields of a track action the consecutive integer codes 1 to 14, and the GUID below
 * sets the enum's COM identity.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("7404620F-3EDB-4458-AAD4-789059518F2F")]
    public enum EPYTRACKACTIONSFields
    {

        /// <summary>
        /// As in the other field enums, 0 is unassigned, so an uninitialised value matches no
        /// field.
        /// </summary>
        PYTRACKACTIONS_fld_PY7TRACKACTIONSID = 1,

        PYTRACKACTIONS_fld_PY7TRACKSID = 2,

        PYTRACKACTIONS_fld_TRACKSTYPE = 3,

        PYTRACKACTIONS_fld_DESCRIPTION = 4,

        PYTRACKACTIONS_fld_ACTIONTYPE = 5,

        PYTRACKACTIONS_fld_ACTIONDATEMODE = 6,

        PYTRACKACTIONS_fld_ACTIONDATE = 7,

        PYTRACKACTIONS_fld_ACTIONSTATUS = 8,

        PYTRACKACTIONS_fld_ACTIONPRIORITY = 9,

        PYTRACKACTIONS_fld_ASSIGNEDTOID = 10,

        PYTRACKACTIONS_fld_AUTOREMIND = 11,

        PYTRACKACTIONS_fld_REMINDUSERID = 12,

        PYTRACKACTIONS_fld_REMINDNUMUNITS = 13,

        PYTRACKACTIONS_fld_REMINDUNITTYPE = 14,
    }
}
