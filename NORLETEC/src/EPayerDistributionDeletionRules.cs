/*
 * One deletion rule, code 1, is the only value with a name.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("7C35C515-B3D0-42C3-86B1-99760A66C2C7")]
    public enum EPayerDistributionDeletionRules
    {

        PayerDistribution_deleterul_HasNoApplications = 1,
    }
}
