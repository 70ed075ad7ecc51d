/*
 * A COM-visible enum whose single line-item activity legend entry, status, is 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("7DD76191-E1EF-4132-8F5A-1A1E7D571642")]
	public enum ESBReturnLIActLegendItems
	{
		SBReturnLIActLegenItemStatus = 1,
	}
}
