/*
 * Numbers individual tab data flags: data exists is 1 and emergency parent is 2, the reverse of
 * the student enum.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("93690357-9F99-4037-A405-975602456A90")]
    public enum SBIndividualSettings_TabData
    {
        SBIndividualSettingsTabData_DataExists = 1,
        SBIndividualSettingsTabData_EmergencyParent = 2
    }
}
