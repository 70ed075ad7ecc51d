/*
 * Numbers student tab data flags 1 to 4; emergency parent and data exists are swapped against the
 * individual enum, so values cannot be cast across.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("BF78A493-63FE-4486-B226-7B5951FAF6DB")]
    public enum SBStudentSettings_TabData
    {
        SBStudentSettingsTabData_EmergencyParent = 1,
        SBStudentSettingsTabData_DataExists = 2,
        SBStudentSettingsTabData_StudentWithdrawn = 3,
        SBStudentSettingsTabData_SchedulingConflict = 4
    }
}
