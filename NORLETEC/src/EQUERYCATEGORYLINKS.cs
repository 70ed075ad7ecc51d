/*
 * Numbers the four fields of a QUERYCATEGORYLINKS row from 1 to 4, with a fixed GUID for COM
 * type-library export.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("FDCC2F01-6976-4869-8F69-16A8E1CB8E99")]
    public enum EQUERYCATEGORYLINKS
    {
        QUERYCATEGORYLINKS_fld_QUERYCATEGORYLINKS7ID = 1,
        QUERYCATEGORYLINKS_fld_QUERYCATEGORIES7ID = 2,
        QUERYCATEGORYLINKS_fld_QUERIES7ID = 3,
        QUERYCATEGORYLINKS_fld_SYSTEM = 4,
    }
}
