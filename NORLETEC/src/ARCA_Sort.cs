/*
 * Sort order choices: most recent first (0) or oldest first (1).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("123BC852-A57B-47EB-AA42-6C441A62BF96")]
	public enum ARCA_Sort
	{
		ARCA_So_MostRecent,
		ARCA_So_Oldest
	}
}
