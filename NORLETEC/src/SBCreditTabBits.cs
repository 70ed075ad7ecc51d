/*
 * Gives each credit tab a distinct bit from 1 to 8; all four combined make 15.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("0B52DB5E-D58F-4A89-A9F7-878DBFACD7EC")]
    public enum SBCreditTabBits
    {
        SBCreditTab_Transaction = 1,
        SBCreditTab_GLDistribution = 2,
        SBCreditTab_AppliedTo = 4,
        SBCreditTab_AttributesNotes = 8
    }
}
