/*
 * Day format choices start at 0, so default(EST_DayFMT) is staticentryDDDD.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("EEABE57D-3730-4724-8A52-C1F385BB6AF8")]
	public enum EST_DayFMT
	{
		staticentryDDDD = 0,
		staticentryDD = 1,
	}
}
