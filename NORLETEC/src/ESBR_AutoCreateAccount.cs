/*
 * A COM-visible enum of three account auto-create choices numbered 1 to 3, so the default 0
 * matches none.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("16959A20-FC38-11D4-A70E-00B0D029B045")]
	public enum ESBR_AutoCreateAccount
	{
		E_SBR_GL_AutoCreateAccount_Never = 1,
		E_SBR_GL_AutoCreateAccount_Always = 2,
		E_SBR_GL_AutoCreateAccount_Ask = 3,
	}
}
