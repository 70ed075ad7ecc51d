/*
 * A single BR journal reference type, Adjustment, with the value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("CC41084A-C859-4DDF-98DD-B330097FCF3E")]
	public enum EST_BRJournalRefType
	{
		staticentry_BRJournalRefType_Adjustment = 1,
	}
}
