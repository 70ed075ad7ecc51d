/*
 * Date separators slash, period, hyphen and colon, numbered 1 to 4.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("208F37CB-FB11-43B9-BA3D-2834AB917DC0")]
	public enum EST_DateSeparator
	{
		staticentryGLDateSeparator_Slash = 1,
		staticentryGLDateSeparator_Period = 2,
		staticentryGLDateSeparator_Hyphen = 3,
		staticentryGLDateSeparator_Colon = 4,
	}
}
