/*
 * Numbers the Active (1) and Inactive (2) settings. Max repeats 2 to mark the highest value.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("1EFF4A2E-F1D4-4638-B3DD-77FFD0D5F332")]
    public enum ERIASettingsActiveInactive
    {
        RIASettingActiveInactive_Active = 1,
        RIASettingActiveInactive_Inactive = 2,
        RIASettingActiveInactive_Max = 2,
    }
}
