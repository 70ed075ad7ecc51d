/*
 * Numbers the four child collections of a line item: GL distribution, payer distribution,
 * miscellaneous entries, and adjustments.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("4D316492-770E-4322-A6CA-B4CF38F47C94")]
    public enum ESBLineItemChildren : int
    {
        SBLINEITEMS_child_GLDISTRIBUTION = 1,
        SBLINEITEMS_child_PAYERDISTRIBUTION = 2,
        SBLINEITEMS_child_MISCENTRIES = 3,
        SBLINEITEMS_child_ADJUSTMENTS = 4
    }
}
