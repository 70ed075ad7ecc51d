/*
 * The same four check status names and values as EST_CheckStatus, but here with a Guid attribute
 * for COM.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("CD7A22E8-A7B1-4897-89A9-B4A14A92F07F")]
	public enum EST_CheckStatusType
	{
		staticentry_CheckStatus_Created = 1,
		staticentry_CheckStatus_Printed = 2,
		staticentry_CheckStatus_Recorded = 3,
		staticentry_CheckStatus_Voided = 4,
	}
}
