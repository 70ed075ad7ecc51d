/*
 * A COM-visible enum of three line-item warning rules numbered 1 to 3: a duplicates check and two
 * post-date checks.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("3C3994F1-651B-4363-8B9F-55656C152D00")]
	public enum ESBReturnLineItemWarningRules
	{
		SBReturnLineItem_Warning_HasDuplicates = 1,
		SBReturnLineItem_Warning_PostDateDoesNotMatchCreditDate = 2,
		SBReturnLineItem_Warning_ApplicationPostDateIncorrect = 3,
	}
}
