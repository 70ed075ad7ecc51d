/*
 * Five distribution types, numbered 1 to 5: transaction, budget, project, account, and project and
 * grant.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("E23EBEF1-AA8B-11D4-A713-00B0D029A7DD")]
	public enum EST_DistributionTypes
	{
		staticentry_DistributionType_Transaction = 1,
		staticentry_DistributionType_Budget = 2,
		staticentry_DistributionType_Project = 3,
		staticentry_DistributionType_Account = 4,
		staticentry_DistributionType_ProjectAndGrant = 5,
	}
}
