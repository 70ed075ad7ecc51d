/*
 * Numbers the Receive, Reject and Cancel actions from 1 to 3. Max repeats 3 as the bound.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("F5EC3AD9-FD4A-4458-8FB7-D14A514B98A8")]
    public enum ERLISettingsAction
    {
        RLISettingAction_Receive = 1,
        RLISettingAction_Reject = 2,
        RLISettingAction_Cancel = 3,
        RLISettingAction_Max = 3,
    }
}
