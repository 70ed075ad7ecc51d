/*
 * A COM-visible enum of three return validation rules numbered 1 to 3, each a separate named
 * check.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("2B4599B6-8218-449B-AB93-1D8E1465DA44")]
	public enum ESBReturnRules
	{
		SBReturns_rul_TotalsAreLessOrEqualThanInvoices = 1,
		SBReturns_rul_AtLeastOneLineItem = 2,
		SBReturns_rul_UniqueUserDefinedID = 3,
	}
}
