/*
 * Defines one miscellaneous-entries setting, Present, as 1. Max equals it as the upper bound.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("78B00DB9-EFF5-4B84-939A-E779E6A0FC84")]
    public enum ERIASettingsMiscEntries
    {
        RIASettingMiscEntries_Present = 1,
        RIASettingMiscEntries_Max = 1,
    }
}
