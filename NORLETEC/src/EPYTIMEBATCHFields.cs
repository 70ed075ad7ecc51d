/*
 * Gives the twenty fields of a time batch the consecutive codes 1 through 20, so each field can
 * serve as an integer key.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("2219EE75-6EA4-4E47-BE3D-4990E8458C9D")]
    public enum EPYTIMEBATCHFields
    {

        /// <summary>
        /// Numbering starts at 1, so the enum's default value 0 names no field.
        /// </summary>
        PYTIMEBATCH_fld_PY7TIMEBATCHID = 1,

        PYTIMEBATCH_fld_BATCHNUMBER = 2,

        PYTIMEBATCH_fld_DESCRIPTION = 3,

        PYTIMEBATCH_fld_STARTDATE = 4,

        PYTIMEBATCH_fld_ENDDATE = 5,

        PYTIMEBATCH_fld_NOTES = 6,

        PYTIMEBATCH_fld_STATUS = 7,

        PYTIMEBATCH_fld_ADDEDBYID = 8,

        PYTIMEBATCH_fld_DATEADDED = 9,

        PYTIMEBATCH_fld_LASTCHANGEDBYID = 10,

        PYTIMEBATCH_fld_DATECHANGED = 11,

        PYTIMEBATCH_fld_IMPORTID = 12,

        PYTIMEBATCH_fld_PY7GENERALINFOID = 13,

        PYTIMEBATCH_fld_BATCHTOTALHOURS = 14,

        PYTIMEBATCH_fld_BATCHTOTALAMOUNT = 15,

        PYTIMEBATCH_fld_APPROVEDBY = 16,

        PYTIMEBATCH_fld_DATECALCULATED = 17,

        PYTIMEBATCH_fld_DATEAPPROVED = 18,

        PYTIMEBATCH_fld_ISCALCULATED = 19,

        /// <summary>
        /// 20 is the last code, so the next field added would take 21 and existing codes would stay
        /// stable.
        /// </summary>
        PYTIMEBATCH_fld_ISAPPROVED = 20,
    }
}
