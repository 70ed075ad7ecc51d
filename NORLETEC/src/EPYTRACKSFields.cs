/*
 * Numbers the nineteen fields of a track definition 1 through 19 so that fields can be accessed by
 * integer.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("64230EBD-8835-4CC4-A94E-ED47FFD71A1F")]
    public enum EPYTRACKSFields
    {

        PYTRACKS_fld_PY7TRACKSID = 1,

        PYTRACKS_fld_TRACKID = 2,

        PYTRACKS_fld_DESCRIPTION = 3,

        PYTRACKS_fld_ACTIVE = 4,

        PYTRACKS_fld_AUTOADD = 5,

        PYTRACKS_fld_AUTOADDAPPSTATUS = 6,

        PYTRACKS_fld_ADDACTIONONADD = 7,

        PYTRACKS_fld_TRACKCOMPLETETYPE = 8,

        PYTRACKS_fld_ADDTRACK = 9,

        /// <summary>
        /// ADDTRACK and ADDTRACKID are separate members with codes 9 and 10, so each one is
        /// addressed on its own.
        /// </summary>
        PYTRACKS_fld_ADDTRACKID = 10,

        PYTRACKS_fld_CHANGEEMPSTATUS = 11,

        PYTRACKS_fld_CHANGEEMPSTATUSTO = 12,

        PYTRACKS_fld_ADDACTIONONCOMPLETE = 13,

        PYTRACKS_fld_DATEADDED = 14,

        PYTRACKS_fld_ADDEDBYID = 15,

        PYTRACKS_fld_DATECHANGED = 16,

        PYTRACKS_fld_LASTCHANGEDBYID = 17,

        PYTRACKS_fld_IMPORTID = 18,

        /// <summary>
        /// 19 is the highest code, and no member uses 0.
        /// </summary>
        PYTRACKS_fld_PY7GENERALINFOID = 19,
    }
}
