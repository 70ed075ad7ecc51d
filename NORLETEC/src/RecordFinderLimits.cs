/*
 * Limits which record kinds a record finder returns: 0 means all records, and every other member
 * is a single bit, so kinds combine, e.g. RFL_INDIVIDUALS | RFL_ORGS = 24.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("A5EE8B59-D289-11D3-90B6-00C04F37AA48")]
    public enum RecordFinderLimits
    {
        RFL_ALL_RECORDS = 0,
        RFL_VENDORS = 1,
        RFL_SOLICITORS = 2,
        RFL_MATCHING_GIFT_CO = 4,
        RFL_INDIVIDUALS = 8,
        RFL_ORGS = 16,
        RFL_HONORMEMORIALS = 32
    }
}
