/*
 * Default post status: NotPosted is 1 and DoNoPost is 3. No member has the value 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("8865B45B-8F98-4D92-8369-B1164DF78999")]
	public enum EST_DefaultPostStatus
	{
		staticentry_DefaultPostStatus_NotPosted = 1,
		staticentry_DefaultPostStatus_DoNoPost = 3,
	}
}
