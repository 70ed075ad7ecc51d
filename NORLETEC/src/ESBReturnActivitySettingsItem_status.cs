/*
 * A COM-visible enum whose only item-status setting, deleted, has value 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("03625EDC-2E13-4DC8-B5DF-2CD8C9CF8C83")]
	public enum ESBReturnActivitySettingsItem_status
	{
		SBReturnActivitySettingItem_status_Deleted = 1,
	}
}
