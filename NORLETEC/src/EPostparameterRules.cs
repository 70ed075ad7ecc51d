/*
 * Six validation rules take the codes 1 to 6.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("00FC7895-A598-4B27-A44D-1B533FFB1BA1")]
    public enum EPostparameterRules
    {

        Postparameter_rul_ValidExportFileName = 1,

        Postparameter_rul_APTransactionType = 2,

        Postparameter_rul_PostDateRange = 3,

        Postparameter_rul_TranDateRange = 4,

        Postparameter_rul_ValidBatchReport = 5,

        /// <summary>
        /// UniquePost is last at 6, and the range runs 1 to 6 with no gaps.
        /// </summary>
        Postparameter_rul_UniquePost = 6,
    }
}
