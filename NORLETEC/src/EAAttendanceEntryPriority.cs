/*
 * Declares an attendance entry priority enum that starts at 0, and a labels enum whose members
 * match it by value.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("CED0321D-0F69-43B3-ACAF-FD84D0AE5B0F")]
    public enum EAAttendeeEntryPriority
    {
        EAAttendanceEntryPriority_TermAttendance = 0,
        EAAttendanceEntryPriority_CourseHeaderAttendance = 1,
    }

    [Guid("FEDB251A-AF98-44E2-9294-F05D985E9C08")]
    public enum EAAttendeeEntryPriorityLabels
    {
        /// <summary>
        /// Implicit numbering gives these members 0 and 1, which mirrors the explicit values above.
        /// </summary>
        EAAttendanceEntryPriority_TermAttendance,
        EAAttendanceEntryPriority_CourseHeaderAttendance,
    }
}
