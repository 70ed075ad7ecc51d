/*
 * EA course distribution methods: always use the defined distribution (1) or combine segment (2).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("0C047D8E-661C-488B-B50B-537E68E41875")]
	public enum EST_EACOURSEDISTRIBUTIONMETHOD
	{
		staticentry_EACourseDistributionMethod_AlwaysUseDefinedDistribution = 1,
		staticentry_EACourseDistributionMethod_CombineSegment = 2,
	}
}
