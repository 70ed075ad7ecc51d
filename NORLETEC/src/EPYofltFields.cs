/*
 * Ten fields get the codes 1 to 10, and the GUID below sets the enum's COM identity.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("7F321773-658C-4096-971D-EB56ECCF3E61")]
    public enum EPYofltFields
    {

        /// <summary>
        /// Every member carries the PYOFLT prefix, and codes follow declaration order alone,
        /// running 1 to 10.
        /// </summary>
        PYOFLT_fld_PY7SDIID = 1,

        PYOFLT_fld_PY7STATETAXID = 2,

        PYOFLT_fld_SDIPAYSTUBID = 3,

        PYOFLT_fld_SDIRATE = 4,

        PYOFLT_fld_WAGELIMIT = 5,

        PYOFLT_fld_EMPLOYERRATE = 6,

        PYOFLT_fld_EMPLOYERLIMIT = 7,

        PYOFLT_fld_SDIAMOUNTPERWEEK = 8,

        PYOFLT_fld_FLAGOFLT = 9,

        PYOFLT_fld_IDNUMBER = 10,
    }
}
