/*
 * EA classification rates, numbered 1 to 4. ThreeQuartersTime is 4, so numeric order does not
 * follow the time fraction.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("FD90DD15-F1AF-4C8F-A199-9FB8D0F44352")]
	public enum EST_EAClassificationRate
	{
		staticentry_EAClassificationRate_FullTime = 1,
		staticentry_EAClassificationRate_HalfTimeOrMore = 2,
		staticentry_EAClassificationRate_LessThanHalfTime = 3,
		staticentry_EAClassificationRate_ThreeQuartersTime = 4,
	}
}
