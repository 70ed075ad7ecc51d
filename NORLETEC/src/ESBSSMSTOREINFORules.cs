/*
 * A COM-visible enum holding one store-info rule, a duplicates check, numbered 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("7B19D656-7DA7-499E-A465-043A1DA2ADEE")]
	public enum ESBSSMSTOREINFORules
	{
		SBSSMStore_rul_HasDuplicates = 1,
	}
}
