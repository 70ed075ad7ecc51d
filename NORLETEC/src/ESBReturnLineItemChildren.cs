/*
 * A COM-visible enum of four child collections under a return line item: GL distribution, payee
 * distribution, misc entries and adjustments.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("DF14E237-9CCE-45E8-A504-F9AC3D03F3A2")]
	public enum ESBReturnLineItemChildren
	{
		SBRETURNLINEITEMS_child_GLDISTRIBUTION = 1,
		SBRETURNLINEITEMS_child_PAYEEDISTRIBUTION = 2,
		SBRETURNLINEITEMS_child_MISCENTRIES = 3,
		SBRETURNLINEITEMS_child_ADJUSTMENTS = 4,
	}
}
