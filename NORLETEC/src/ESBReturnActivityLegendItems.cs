/*
 * A COM-visible enum of three return activity legend items: status, item status and print status.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("9C2F532F-3C06-4C3D-891E-2274AA0783AA")]
	public enum ESBReturnActivityLegendItems
	{
		SBReturnActivityLegendItemStatus = 1,
		SBReturnActivityLegendItemItem_status = 2,
		SBReturnActivityLegendItemPrint_status = 3,
	}
}
