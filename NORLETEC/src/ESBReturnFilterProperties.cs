/*
 * A COM-visible enum with one return filter property, record ID, as 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("F9212D39-9492-4DC9-9A32-7B0812FB9CCC")]
	public enum ESBReturnFilterProperties
	{
		SBReturn_FilterProp_RecordID = 1,
	}
}
