/*
 * EA class conflict status: OK is 1, Conflict 2, Full 3 and ConflictFull 4. 4 is a value of its
 * own, not 2|3.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("225006DA-D84D-4D5C-8CF2-286268D958B7")]
	public enum EST_EAClassConflictStatus
	{
		staticentry_EAClassConflictStatus_OK = 1,
		staticentry_EAClassConflictStatus_Conflict = 2,
		staticentry_EAClassConflictStatus_Full = 3,
		staticentry_EAClassConflictStatus_ConflictFull = 4,
	}
}
