/*
 * One deletion rule code, 1, for a primary application enrollment.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("953ADCF0-FA71-46E7-997F-2832BD5E62D7")]
    public enum EEAAppEnrollDeletionRules
    {
        EAAppEnroll_DeleteRule_Primary = 1
    }
}
