/*
 * A COM-visible enum of three receipt statuses numbered 1 to 3, running from fully received to not
 * yet received.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("CCDC0F1A-76E8-4C37-96A7-E12B063DE5E6")]
	public enum ESBReturnActivitySettingsStatus
	{
		SBReturnActivitySettingStatus_Fully_received = 1,
		SBReturnActivitySettingStatus_Partially_received = 2,
		SBReturnActivitySettingStatus_Not_yet_received = 3,
	}
}
