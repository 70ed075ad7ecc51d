/*
 * Rule codes 1 to 3 for a default payer: valid parent, valid payer and valid billing item.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("73B7C89F-A3A7-4EA7-9F77-6589730D5751")]
    public enum EDefaultPayerRules
    {
        DefaultPayer_rul_ValidParent = 1,
        DefaultPayer_rul_ValidPayer = 2,
        DefaultPayer_rul_ValidBillingItem = 3
    }
}
