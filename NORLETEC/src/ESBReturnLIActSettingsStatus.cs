/*
 * A COM-visible enum of four application statuses numbered 1 to 4, running from fully applied
 * through unapplied to deleted; zero names none.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("E3FD6382-9EBC-4E4F-BF28-AC585B3303F1")]
	public enum ESBReturnLIActSettingsStatus
	{
		SBReturnLIActSettingStatus_Fully_applied = 1,
		SBReturnLIActSettingStatus_Partially_applied = 2,
		SBReturnLIActSettingStatus_Unapplied = 3,
		SBReturnLIActSettingStatus_Deleted = 4,
	}
}
