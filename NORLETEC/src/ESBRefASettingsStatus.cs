/*
 * A COM-visible enum of four payment statuses numbered 1 to 4; zero, the enum default, names no
 * member.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("F4DA056B-579C-41E2-8A0A-761AD5466519")]
	public enum ESBRefASettingsStatus
	{
		SBRefASettingStatus_Fully_paid = 1,
		SBRefASettingStatus_Partially_paid = 2,
		SBRefASettingStatus_Unpaid = 3,
		SBRefASettingStatus_Deleted = 4,
	}
}
