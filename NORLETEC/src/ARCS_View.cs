/*
 * Four view choices numbered 0 to 3, with GeneralSummary as 0.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("ED5005F5-70B1-471D-93F9-316361F821A5")]
	public enum ARCS_View
	{
		ARCS_V_GeneralSummary,
		ARCS_V_RecentActivity,
		ARCS_V_AgingSummary,
		ARCS_V_LifetimeStats
	}
}
