/*
 * Numbers the rules for transaction generation, codes 1 to 4: valid schedule and base date ranges,
 * a unique name, and at least one fee.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("D9443CC8-CC06-4E33-8D67-1AF5732576F6")]
    public enum ESBGenTransactionRules : int
    {
        SBGenTransaction_rul_ValidScheduleDateRange = 1,
        SBGenTransaction_rul_ValidBaseTRPDateRange = 2,
        SBGenTransaction_rul_UniqueName = 3,
        SBGenTransaction_rul_AtleastOneFee = 4
    }
}
