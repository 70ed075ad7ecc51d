/*
 * Numbers three generation statuses from 1 to 3: fully generated, partially generated and
 * ungenerated. Max repeats 3 as the bound.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("506C9267-E66C-4B30-8122-D73CED83581A")]
    public enum ERIASettingsStatus
    {
        RIASettingStatus_Fully_Generated = 1,
        RIASettingStatus_Partially_Generated = 2,
        RIASettingStatus_Ungenerated = 3,
        RIASettingStatus_Max = 3,
    }
}
