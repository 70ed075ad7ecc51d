/*
 * One rule code, 1, requiring a unique academic year on a financial aid record.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("68F86D3B-97FE-4B84-9619-0EBE0EF13787")]
    public enum EEA7RecordFinancialAidRules
    {
        EARecordFinancialAid_rul_UniqueAcademicYear = 1
    }
}
