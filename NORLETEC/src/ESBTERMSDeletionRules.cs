/*
 * A COM-visible enum with one terms deletion rule, related records, numbered 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("BAB9A4AB-2E4C-4FA9-9E68-5D501554FA6F")]
	public enum ESBTERMSDeletionRules
	{
		SBTerms_deleterul_RelatedRecords = 1,
	}
}
