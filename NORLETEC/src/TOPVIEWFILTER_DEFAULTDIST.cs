/*
 * Selects the default distribution filter as a single bit: all (1), a custom where clause (2) or a
 * filter object (4).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("72D166D9-5408-45A5-8F79-CCAC80132786")]
    public enum TOPVIEWFILTER_DEFAULTDIST
    {
        tvf_DefaultDist_All = 1,
        tvf_DefaultDist_CustomWhereClause = 2,
        tvf_DefaultDist_UseFilterObject = 4
    }
}
