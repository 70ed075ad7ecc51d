/*
 * A COM-visible enum of two terms rules: unique user-defined ID and valid percent.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("0C97B416-A009-4AF8-A8C9-CE4F51B3C29F")]
	public enum ESBTERMSRules
	{
		SBTerms_rul_UniqueUserDefinedID = 1,
		SBTerms_rul_ValidPercent = 2,
	}
}
