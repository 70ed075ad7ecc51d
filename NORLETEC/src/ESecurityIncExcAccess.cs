/*
 * Access states for include/exclude security tests; 2, 4 and 8 are each a distinct single bit.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("BF4EB729-0CBF-11D4-A6BF-00C04F0228C4")]
public enum ESecurityIncExcAccess
{
    sec_inex_noaccess = 0,
    sec_inex_hasaccess = 1,
    sec_inex_included = 2,
    sec_inex_excluded = 4,
    sec_inex_skiptesting = 8
}
