/*
 * A COM-visible enum with one return warning rule, unique user-defined ID, numbered 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("744A4ECB-B6DB-4187-8F54-D7180939B1B5")]
	public enum ESBRETURNWarningRules
	{
		SBReturn_Warning_UniqueUserDefinedID = 1,
	}
}
