/*
 * Codes 1 to 12 identify the fields of a track detail record, with no gaps or repeats.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("EA20C5FB-C62B-48AC-9B1C-630B5BB24D3C")]
    public enum EPYTRACKSDETAILSFields
    {

        PYTRACKSDETAILS_fld_PY7TRACKSDETAILSID = 1,

        PYTRACKSDETAILS_fld_CHECKLISTID = 2,

        PYTRACKSDETAILS_fld_COMMENTS = 3,

        /// <summary>
        /// Codes follow declaration order only, so PY7TRACKSID gets 4 because it is the fourth
        /// member.
        /// </summary>
        PYTRACKSDETAILS_fld_PY7TRACKSID = 4,

        PYTRACKSDETAILS_fld_ADDITEM = 5,

        PYTRACKSDETAILS_fld_DATEREQUESTEDTYPE = 6,

        PYTRACKSDETAILS_fld_REQUESTEDDATE = 7,

        PYTRACKSDETAILS_fld_REQUNITS = 8,

        PYTRACKSDETAILS_fld_REQTYPE = 9,

        PYTRACKSDETAILS_fld_WAIVECOMP = 10,

        PYTRACKSDETAILS_fld_ADDACTION = 11,

        PYTRACKSDETAILS_fld_SEQUENCE = 12,
    }
}
