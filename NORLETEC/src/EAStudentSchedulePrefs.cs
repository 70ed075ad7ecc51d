/*
 * Numbers six student schedule preferences from 1 to 6 as a COM-exported enum. The hex values
 * count up by one, so they are keys, not bits, and OR-ing two of them gives another key.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("ed70cc23-79cf-4087-b171-0e1c5023b7b4")]
    public enum EAStudentSchedulePrefs
    {
        EAStudentSchedulePrefs_PromptToSaveWhenChangingViews              = 0x00000001,
        EAStudentSchedulePrefs_DefaultGradeLevelOnRequestViewToStudentGrade= 0x00000002,
        EAStudentSchedulePrefs_HideRequestedTeacher                       = 0x00000003,
        EAStudentSchedulePrefs_HideGradeLevel                             = 0x00000004,
        EAStudentSchedulePrefs_HideGender                                 = 0x00000005,
        EAStudentSchedulePrefs_HideAlternates                             = 0x00000006
    }
}
