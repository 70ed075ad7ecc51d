/*
 * One rule code, 1, for valid account segments on a default fund account.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("B5D31DCD-CCB5-4C9E-B96E-BB53261F1837")]
    public enum EDefaultFundAccountRules
    {
        DefaultFundAccount_rul_ValidAccountSegements = 1
    }
}
