/*
 * Numbers the general queue settings Completed as 1 and Failed as 2. Max repeats 2 as the upper
 * bound.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("D89A1343-4997-485C-9289-EE89FCD12377")]
    public enum EQueueSettingsGeneral
    {
        QueueSettingGeneral_Completed = 1,
        QueueSettingGeneral_Failed = 2,
        QueueSettingGeneral_Max = 2,
    }
}
