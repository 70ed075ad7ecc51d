/*
 * EA checklist item status: Pending is 1, Complete 2 and Waived 3. Complete and Waived are each
 * one higher than in EST_EAAction_ChecklistStatusOptions.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("AD457E85-BC53-495E-910E-FB9BF82DA371")]
	public enum EST_EACheckListItemStatus
	{
		staticentry_EACheckListItemStatus_Pending = 1,
		staticentry_EACheckListItemStatus_Complete = 2,
		staticentry_EACheckListItemStatus_Waived = 3,
	}
}
