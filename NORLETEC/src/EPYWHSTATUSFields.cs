/*
 * Eight fields get the codes 1 to 8 so that each can be accessed by integer.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("14AD9B97-1835-4568-AC66-4318157F6358")]
    public enum EPYWHSTATUSFields
    {

        PYWHSTATUS_fld_PY7WHSTATUSID = 1,

        /// <summary>
        /// The lowercase "statuscode" part differs from its siblings, so a case-sensitive
        /// Enum.Parse must match it exactly as spelled.
        /// </summary>
        PYWHSTATUS_fld_statuscode = 2,

        PYWHSTATUS_fld_DESCRIPTION = 3,

        PYWHSTATUS_fld_FAMILYEXEMPTION = 4,

        PYWHSTATUS_fld_AP7VENDORSID = 5,

        PYWHSTATUS_fld_AP7VENDORSNAME = 6,

        PYWHSTATUS_fld_VENDORID = 7,

        PYWHSTATUS_fld_STATE = 8,
    }
}
