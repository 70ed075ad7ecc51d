/*
 * Numbers three generation statuses from 1 to 3: fully generated, partially generated and
 * ungenerated. There is no Max member.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("9B1F440C-9BF6-4A2D-BE48-7FEC3D777603")]
    public enum ESBADSSettingsStatus
    {
        SBADSSettingStatus_Fully_generated = 1,
        SBADSSettingStatus_Partially_generated = 2,
        SBADSSettingStatus_Ungenerated = 3,
    }
}
