/*
 * A COM-visible enum of three load-transactions wizard rules numbered 1 to 3; the third adds a
 * transaction-selected check to the two store checks.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("88F70D70-3EFA-40F8-9F47-8A61D9570CAC")]
	public enum ESBSSMLOADTRANSACTIONSWIZARDRules
	{
		SBSSMLOADTRANSACTIONSWIZARD_rul_AtLeastOneActiveStore = 1,
		SBSSMLOADTRANSACTIONSWIZARD_rul_StoreSelected = 2,
		SBSSMLOADTRANSACTIONSWIZARD_rul_TranSelected = 3,
	}
}
