/*
 * Numbers seven queue rules from 1 to 7 under a fixed GUID. Values are explicit, so a new rule
 * must take the next unused number, 8.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("8BE52CA1-00C9-4641-BB6B-E5840A906CD1")]
    public enum EQueueRules
    {
        Queue_rul_UniqueName = 1,
        Queue_rul_ValidDatePeriod = 2,
        Queue_rul_ValidOccurence = 3,
        Queue_rul_HourTimeFrame = 4,
        Queue_rul_ValidDataFormat = 5,
        Queue_rul_ExportOutFileName = 6,
        Queue_rul_ValidEmailAddress = 7,
    }
}
