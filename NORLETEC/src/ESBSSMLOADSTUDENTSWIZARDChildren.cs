/*
 * A COM-visible enum naming the load-students wizard's one child collection, filter values.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("1397AFF4-2D87-4842-AC3F-B7E85DA9C9FD")]
	public enum ESBSSMLOADSTUDENTSWIZARDChildren
	{
		SBSSMLOADSTUDENTSWIZARD_child_FILTERVALUES = 1,
	}
}
