/*
 * Declares one COM-exported schedule legend group, General, numbered 1.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("bd0022a9-f593-4458-b683-792ac3d768a0")]
    public enum EAStudentScheduleLegendItems
    {
	    EAStudentScheduleLegendItem_General = 0x00000001
    }
}
