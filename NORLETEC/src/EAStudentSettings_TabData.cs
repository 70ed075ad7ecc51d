/*
 * Numbers four student tab data states from 1 to 4 as a COM-exported enum. Despite the hex
 * notation, they are ordinal codes rather than bit flags.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("293cb339-cb86-46ae-9fd9-4c1491c76094")]
    public enum EAStudentSettings_TabData
    {
        EAStudentSettingsTabData_EmergencyParent                = 0x00000001,
        EAStudentSettingsTabData_DataExists                     = 0x00000002,
	    EAStudentSettingsTabData_StudentWithdrawn               = 0x00000003,
        EAStudentSettingsTabData_SchedulingConflict             = 0x00000004
    }
}
