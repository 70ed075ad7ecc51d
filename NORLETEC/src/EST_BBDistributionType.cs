/*
 * Seven BB distribution types, each a distinct power of two from 1 to 64, so they can be OR'd into
 * one mask. With no Flags attribute, ToString on a mix such as 1|8 prints "9".
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("D840B181-1D66-11D5-91CD-00C04F64899D")]
	public enum EST_BBDistributionType
	{
		staticentry_BBDistributionType_Original = 1,
		staticentry_BBDistributionType_Balancing = 2,
		staticentry_BBDistributionType_Previous = 4,
		staticentry_BBDistributionType_Reversing = 8,
		staticentry_BBDistributionType_Expense = 16,
		staticentry_BBDistributionType_DiscountOriginal = 32,
		staticentry_BBDistributionType_DiscountBalancing = 64,
	}
}
