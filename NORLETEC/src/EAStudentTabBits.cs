/*
 * Gives each of 22 student tabs its own bit in a COM-exported enum. A set of tabs therefore fits
 * in one int, is combined with OR and is tested with AND.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    using NORLETEC;

    [Guid("884b0124-d23d-4ea7-997a-ef419c96f0bc")]
    public enum EAStudentTabBits
    {
        /// <summary>
        /// Bits run from 0x1 up to 0x200000 with none skipped, so all tabs together are 0x3FFFFF.
        /// </summary>
        EAStudentTab_Student1       = 0x0001,
        EAStudentTab_Student2       = 0x0002,
        EAStudentTab_Enrollments    = 0x0004,
        EAStudentTab_Addresses      = 0x0008,
        EAStudentTab_Salutations    = 0x0010,
        EAStudentTab_Relationships  = 0x0020,
        EAStudentTab_FinancialAid   = 0x0040,
        EAStudentTab_Education      = 0x0080,
        EAStudentTab_Tests          = 0x0100,
        EAStudentTab_Medical        = 0x0200,
        EAStudentTab_Actions        = 0x0400,
        EAStudentTab_Activities     = 0x0800,
        EAStudentTab_Attributes     = 0x1000,
        EAStudentTab_Notes          = 0x2000,
        EAStudentTab_Media          = 0x4000,
        EAStudentTab_Conduct        = 0x8000,
        /// <summary>
        /// Courses, at 0x10000, is the first bit above the low 16, so any mask that includes it no
        /// longer fits in a 16-bit value.
        /// </summary>
        EAStudentTab_Courses        = 0x10000,
        EAStudentTab_Grades         = 0x20000,
        EAStudentTab_Schedule       = 0x40000,
        EAStudentTab_Attendance     = 0x80000,
        EAStudentTab_History        = 0x100000,
        EAStudentTab_Requirements   = 0x200000
    }
}
