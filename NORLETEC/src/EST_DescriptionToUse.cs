/*
 * Description to use: Long is 1 and Short is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("04DB2DDB-CF82-11D3-90B4-00C04F37AA48")]
	public enum EST_DescriptionToUse
	{
		staticentryDescriptionToUseLong = 1,
		staticentryDescriptionToUseShort = 2,
	}
}
