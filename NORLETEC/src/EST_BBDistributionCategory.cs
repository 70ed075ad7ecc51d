/*
 * Three BB distribution categories, numbered 1 to 3. A value of 0 is the type's default and names
 * none of them.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("6D875FB1-60BE-4FC9-8EF6-6972FBACDA6A")]
	public enum EST_BBDistributionCategory
	{
		staticentry_BBDistributionCategory_Regular = 1,
		staticentry_BBDistributionCategory_Miscellaneous = 2,
		staticentry_BBDistributionCategory_1099 = 3,
	}
}
