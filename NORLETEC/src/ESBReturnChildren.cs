/*
 * A COM-visible enum naming a return's two child collections: attributes and line items.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("269FE676-BD4C-410C-B99F-159A60F5F515")]
	public enum ESBReturnChildren
	{
		SBRETURNS_child_ATTRIBUTES = 1,
		SBRETURNS_child_LINEITEMS = 2,
	}
}
