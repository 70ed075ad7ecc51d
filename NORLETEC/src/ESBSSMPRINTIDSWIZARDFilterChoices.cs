/*
 * A COM-visible enum of print filter choices 1 to 4, plus two max entries that reuse existing
 * values.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("B96316E4-1556-4C4A-81FB-61DEB6B716F6")]
	public enum ESBSSMPRINTIDSWIZARDFilterChoices
	{
		SBSSMPRINTIDSWIZARDFilterChoices_All = 1,
		SBSSMPRINTIDSWIZARDFilterChoices_One = 2,
		SBSSMPRINTIDSWIZARDFilterChoices_ClassOf = 3,
		SBSSMPRINTIDSWIZARDFilterChoices_Grade = 4,
		/// <summary>
		/// This shares 4 with Grade, and FacultyMax shares 2 with One, so a stored 4 cannot tell
		/// Grade from StudentMax.
		/// </summary>
		SBSSMPRINTIDSWIZARDFilterChoices_StudentMax = 4,
		SBSSMPRINTIDSWIZARDFilterChoices_FacultyMax = 2,
	}
}
