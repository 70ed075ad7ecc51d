/*
 * Two unit cost rules take the codes 1 and 2, so each rule can be identified by integer.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("C26F7B25-0022-4FF4-A70C-2A6A236CB878")]
    public enum EProductUnitCostRules
    {

        ProductUnitCost_rul_QuantityLimitRequired = 1,

        ProductUnitCost_rul_ValidQuantityLimit = 2,
    }
}
