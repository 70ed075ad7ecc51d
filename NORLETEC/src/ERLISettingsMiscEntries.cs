/*
 * Defines one miscellaneous-entries setting, Present, as 1, with Max set to the same value.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("6EBCCB60-3D64-4068-A87F-890EF5B45879")]
    public enum ERLISettingsMiscEntries
    {
        RLISettingMiscEntries_Present = 1,
        RLISettingMiscEntries_Max = 1,
    }
}
