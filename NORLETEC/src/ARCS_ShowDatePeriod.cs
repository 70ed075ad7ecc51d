/*
 * Period choices numbered 0 to 3, with None as 0, the enum's default.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("299ECE1D-4274-4770-B0CD-F365D3AA1C3E")]
	public enum ARCS_ShowDatePeriod
	{
		ARCS_SDP_None,
		ARCS_SDP_This,
		ARCS_SDP_Last,
		ARCS_SDP_First
	}
}
