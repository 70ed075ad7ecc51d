/*
 * Numbers the fields of a per-session date row for 1098T generation parameters. Code 3 points back
 * to the parent parameter set and code 2 to a session, with the enrolled-as-of date, session,
 * school and academic year alongside.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("F7015B72-A512-4829-8E53-BBEC2D816B87")]
    public enum ESBGENERATE1098TPARAMETERDATESFields : int
    {
        SBGENERATE1098TPARAMETERDATES_fld_SB7GENERATE1098TPARAMETERDATESID = 1,
        SBGENERATE1098TPARAMETERDATES_fld_EA7SESSIONSID = 2,
        SBGENERATE1098TPARAMETERDATES_fld_SB7GENERATE1098TPARAMETERSID = 3,
        SBGENERATE1098TPARAMETERDATES_fld_ENROLLEDASOF = 4,
        SBGENERATE1098TPARAMETERDATES_fld_SESSION = 5,
        SBGENERATE1098TPARAMETERDATES_fld_SCHOOL = 6,
        SBGENERATE1098TPARAMETERDATES_fld_ACADEMICYEAR = 7
    }
}
