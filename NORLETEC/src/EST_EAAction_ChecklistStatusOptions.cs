/*
 * Checklist status options for an EA action item: Complete is 1 and Waived is 2. In
 * EST_EACheckListItemStatus, Complete is 2 and Waived is 3.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("A9170D7A-DDB1-4FD6-848B-C300EB6E6BFA")]
	public enum EST_EAAction_ChecklistStatusOptions
	{
		staticentry_EAActionItem_Complete = 1,
		staticentry_EAActionItem_Waived = 2,
	}
}
