/*
 * Year choices numbered 0 to 2; None is 0, the default value.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("7D451E4A-C6A0-4101-AC14-38E4207D3E05")]
	public enum ARCS_ShowDateYear
	{
		ARCS_SDY_None,
		ARCS_SDY_This,
		ARCS_SDY_Last
	}
}
