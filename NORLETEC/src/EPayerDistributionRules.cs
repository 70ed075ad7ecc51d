/*
 * Five validation rules get the codes 1 to 5, with none at 0.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("4A9DCD0E-2C4C-489E-B098-195885BE0ABF")]
    public enum EPayerDistributionRules
    {

        PayerDistribution_rul_ValidBalance = 1,

        PayerDistribution_rul_ValidPayerStatus = 2,

        PayerDistribution_rul_ValidForCreditLimit = 3,

        PayerDistribution_rul_UniquePayer = 4,

        /// <summary>
        /// LimitCharges also appears in the warning-rules enum, as code 1. The two are separate
        /// types with separate numbering.
        /// </summary>
        PayerDistribution_rul_LimitCharges = 5,
    }
}
