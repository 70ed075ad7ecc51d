/*
 * Field codes 1 to 7 for a global add-holds process under a COM GUID. They cover query, hold code,
 * start and end dates and reason, plus option fields for a report and an exception query.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("09463A18-00A9-452B-BAD8-57B459580D78")]
    public enum EEAGlobalAddHoldsFields
    {
        EAGLOBALADDHOLDS_FLD_QUERYID = 1,
        EAGLOBALADDHOLDS_FLD_HOLDCODEID = 2,
        EAGLOBALADDHOLDS_FLD_STARTDATE = 3,
        EAGLOBALADDHOLDS_FLD_ENDDATE = 4,
        EAGLOBALADDHOLDS_FLD_REASON = 5,
        EAGLOBALADDHOLDS_FLD_PRINTREPORT = 6,
        EAGLOBALADDHOLDS_FLD_CREATEEXCEPTIONQUERY = 7
    }
}
