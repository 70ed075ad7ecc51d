/*
 * A single warning rule, code 1, numbered apart from the rule enum's LimitCharges at 5.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("D13BF803-AD76-4E38-9D13-282DBDDC1D75")]
    public enum EPayerDistributionWarningRules
    {

        PayerDistribution_warning_LimitCharges = 1,
    }
}
