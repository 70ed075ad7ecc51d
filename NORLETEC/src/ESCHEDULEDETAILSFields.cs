/*
 * A COM-visible enum numbering six schedule detail fields 1 to 6.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("E471DD01-0564-11D5-A71C-00C04F0258E0")]
	public enum ESCHEDULEDETAILSFields
	{
		SCHEDULEDETAILS_fld_SCHEDULEDETAILSID = 1,
		SCHEDULEDETAILS_fld_SCHEDULEID = 2,
		SCHEDULEDETAILS_fld_SCHEDULEDATE = 3,
		SCHEDULEDETAILS_fld_AMOUNT = 4,
		SCHEDULEDETAILS_fld_SEQUENCE = 5,
		/// <summary>
		/// Flag 0x40 is TypeLibVarFlags.FHidden, which hides this member in the exported type
		/// library while its value stays usable.
		/// </summary>
		[TypeLibVarAttribute((short)0x40)]		SCHEDULEDETAILS_fld_GENERATED = 6,
	}
}
