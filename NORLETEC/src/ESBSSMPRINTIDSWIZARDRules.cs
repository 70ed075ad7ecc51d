/*
 * A COM-visible enum whose one print-IDs wizard rule, at least one active store, is 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("3B445D2A-41A5-4E29-B9E3-F726751E0FF5")]
	public enum ESBSSMPRINTIDSWIZARDRules
	{
		SBSSMPRINTIDSWIZARD_rul_AtLeastOneActiveStore = 1,
	}
}
