/*
 * CR export types: DEPOSIT is 1 and PAYMENT is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("557D633E-2766-478B-8083-2DB255ACCC1B")]
	public enum EST_CRExportTypes
	{
		staticentry_CRExportTypes_DEPOSIT = 1,
		staticentry_CRExportTypes_PAYMENT = 2,
	}
}
