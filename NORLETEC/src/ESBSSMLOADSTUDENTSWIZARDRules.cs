/*
 * A COM-visible enum of two load-students wizard rules: at least one active store exists, and a
 * store is selected.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("3071F0BE-9937-4090-942E-358B00B5825B")]
	public enum ESBSSMLOADSTUDENTSWIZARDRules
	{
		SBSSMLOADSTUDENTSWIZARD_rul_AtLeastOneActiveStore = 1,
		SBSSMLOADSTUDENTSWIZARD_rul_StoreSelected = 2,
	}
}
