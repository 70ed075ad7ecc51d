/*
 * Two display choices for COM callers, implicitly numbered 0 and 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("A01E0022-7AD3-42A6-8598-0611B6645D58")]
	public enum ARCA_Show
	{
		ARCA_Sh_PaymentsCredits,
		ARCA_Sh_ActivityByDate
	}
}
