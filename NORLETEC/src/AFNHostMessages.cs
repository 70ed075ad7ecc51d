/*
 * Names host message codes for COM; its single member is 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("E5A4B16A-D001-11D3-90B5-00C04F37AA48")]
	public enum AFNHostMessages
	{
		afnmsg_ShowingNewPage = 1
	}
}
