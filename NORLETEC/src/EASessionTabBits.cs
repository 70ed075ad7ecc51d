/*
 * Gives each session tab one bit, so tabs combine with OR; all three set is 0x7.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    using NORLETEC;

    [Guid("b77d9d5d-211e-407a-b694-45a73b3d7aaf")]
    public enum EASessionTabBits
    {
        EASessionTab_Session       = 0x0001,
        EASessionTab_Terms         = 0x0002,
        EASessionTab_SchedulingCalendar = 0x0004
    }
}
