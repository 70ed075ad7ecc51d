/*
 * Numbers the student preference keys and the choices for year defaults, display fields and name
 * sources as COM-exported enums. The values are written in hex but count up by one, so they are
 * ordinal codes, not bit flags.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("dc0aa7f2-56d4-4336-97a5-10cdd92a2d58")]
    public enum EAStudentPrefs
    {
        /// <summary>
        /// Preference keys run from 0x1 to 0x11 (1 to 17) with no gaps. OR-ing two keys yields
        /// another key: for example, DefaultTab (1) | Name (2) = 3, which is ActivityYearDef.
        /// </summary>
        EAStudentPref_DefaultTab                	= 0x00000001,
        EAStudentPref_Name                      	= 0x00000002,
        EAStudentPref_ActivityYearDef        	    = 0x00000003,
        EAStudentPref_ConductYearDef         	    = 0x00000004,
        EAStudentPref_CourseYearDef          	    = 0x00000005,
        EAStudentPref_GradeYearDef           	    = 0x00000006,
        EAStudentPref_ScheduleYearDef        	    = 0x00000007,
        EAStudentPref_AttendanceYearDef      	    = 0x00000008,
        EAStudentPref_DisplayField           	    = 0x00000009,
        EAStudentPref_SalutationType         	    = 0x0000000a,
        EAStudentPref_Salutation             	    = 0x0000000b,
        EAStudentPref_TabsToCheck            	    = 0x0000000c,
        EAStudentPref_SchedTabClasses               = 0x0000000d,
	    EAStudentPref_DefaultAttendanceView         = 0x0000000e,
        EAStudentPref_DefaultGradesView             = 0x0000000f,
		EAStudentPref_FieldDefaultSet		        = 0x00000010,
		EAStudentPref_AutoLoadFieldDefaults		    = 0x00000011
    }

    [Guid("4406dbbd-ddc2-4bb5-8fb0-910ee1db32f0")]
    public enum EAStudentPrefYearDef
    {
        /// <summary>
        /// All is 3, which numerically equals Current | Next, so test for it with equality rather
        /// than with a mask.
        /// </summary>
        EAStudentPrefYearDef_Current             = 0x00000001,
        EAStudentPrefYearDef_Next                = 0x00000002,
        EAStudentPrefYearDef_All                 = 0x00000003
    }

    [Guid("1eef43e3-d6ec-4256-96dc-ab8d895bd738")]
    public enum EAStudentPrefsDisplayField
    {
        EAStudentPrefsDisplayField_PrimaryAddressee  = 0x00000001,
        EAStudentPrefsDisplayField_PrimarySalutation = 0x00000002,
        EAStudentPrefsDisplayField_UseSalutationType = 0x00000003,
        EAStudentPrefsDisplayField_UseSalutation     = 0x00000004
    }

    [Guid("76c4d1b4-5fca-4194-8d09-789ac8ad5ce2")]
    public enum EAStudentPrefNames
    {
        /// <summary>
        /// Name source choices run from 1 to 3. An unset variable holds 0, which matches none of
        /// them.
        /// </summary>
        EAStudentPrefNames_FromRecord                 = 0x00000001,
        EAStudentPrefNames_FromAddresseeTable         = 0x00000002,
        EAStudentPrefNames_KeyName                    = 0x00000003
    }
}
