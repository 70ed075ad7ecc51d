/*
 * A COM-visible enum whose single member, filter types, is 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("4C0B4A06-D286-433C-A23A-B33A7639798E")]
	public enum ESBPromoteStudentsWizardSubobjects
	{
		SBPROMOTESTUDENTSWIZARD_sub_FILTERTYPES = 1,
	}
}
