/*
 * A COM-visible enum with one wizard rule, a valid import file path, as 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("8FA5FDD9-79C6-46D1-A543-AEE763B45383")]
	public enum ESBTMSWizardRules
	{
		SBTMSWIZARD_rul_VALIDIMPORTFILEPATH = 1,
	}
}
