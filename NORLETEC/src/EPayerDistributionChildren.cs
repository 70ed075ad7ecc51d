/*
 * Two child collections of a payer distribution get the codes 1 and 2 for COM callers.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("7F6AEC1F-843F-4E11-B346-7F39C87A43D2")]
    public enum EPayerDistributionChildren
    {

        PAYERDISTRIBUTIONS_child_APPLICATIONS = 1,

        PAYERDISTRIBUTIONS_child_RESTRICTIONS = 2,
    }
}
