/*
 * A COM-visible enum with one store-info filter property, store status, as 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("F00FE6DE-C297-4B36-96DA-2FE7A8DC61A9")]
	public enum ESBSSMSTOREINFOFilterProperties
	{
		SBSSMSTOREINFO_FilterProp_StoreStatus = 1,
	}
}
