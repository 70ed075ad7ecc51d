/*
 * Declares one COM-exported student legend item, numbered 1.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("ad3b6ea7-7832-43fb-9e4e-da6fe4a46c7e")]
    public enum EAStudentLegendItems
    {
        EAStudentLegendItems_TabData = 0x00000001
    }
}
