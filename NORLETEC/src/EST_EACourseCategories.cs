/*
 * EA course categories: Standard is 1, TransferCourse 2 and Mandatory 3. EST_CourseCategory shares
 * 1 and 3 but has no 2.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("EFF399CF-06AA-42EB-B8BD-EA1F18148CBB")]
	public enum EST_EACourseCategories
	{
		staticentry_EACourseCategory_Standard = 1,
		staticentry_EACourseCategory_TransferCourse = 2,
		staticentry_EACourseCategory_Mandatory = 3,
	}
}
