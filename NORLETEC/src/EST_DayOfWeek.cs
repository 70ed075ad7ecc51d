/*
 * Days of the week from Sunday (1) to Saturday (7), one higher than System.DayOfWeek, where Sunday
 * is 0.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("04DB2DDC-CF82-11D3-90B4-00C04F37AA48")]
	public enum EST_DayOfWeek
	{
		staticentry_Sunday = 1,
		staticentry_Monday = 2,
		staticentry_Tuesday = 3,
		staticentry_Wednesday = 4,
		staticentry_Thursday = 5,
		staticentry_Friday = 6,
		staticentry_Saturday = 7,
	}
}
