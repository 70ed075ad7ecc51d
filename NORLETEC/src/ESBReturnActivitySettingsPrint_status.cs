/*
 * A COM-visible enum of four print statuses numbered 1 to 4; casting any other integer still
 * compiles but matches no named member.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("8393B8AD-686D-44AE-AB0F-9F6BA384F15F")]
	public enum ESBReturnActivitySettingsPrint_status
	{
		SBReturnActivitySettingPrintStatus_Printed = 1,
		SBReturnActivitySettingPrintStatus_Not_yet_printed = 2,
		SBReturnActivitySettingPrintStatus_Do_not_print = 3,
		SBReturnActivitySettingPrintStatus_Reprint = 4,
	}
}
