/*
 * EA scope choice: All is 1 and Selected is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("BF436FB7-E945-4B48-860E-8BBF4BCE0B8F")]
	public enum EST_EAAllSelected
	{
		staticentry_EAAllSelected_All = 1,
		staticentry_EAAllSelected_Selected = 2,
	}
}
