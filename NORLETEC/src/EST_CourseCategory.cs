/*
 * Course categories Standard (1) and Mandatory (3). No member has the value 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("462840DF-1792-4546-8C61-802EDD6910C6")]
	public enum EST_CourseCategory
	{
		staticentryCourseCategoryStandard = 1,
		staticentryCourseCategoryMandatory = 3,
	}
}
