/*
 * Numbers the Unlimited type as 1 and the Fixed type as 2. Max repeats 2 as the upper bound.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("0E0C0BB1-4BAC-422A-9F70-F409F3CEE70E")]
    public enum ERIASettingsType
    {
        RIASettingType_Unlimited = 1,
        RIASettingType_Fixed = 2,
        RIASettingType_Max = 2,
    }
}
