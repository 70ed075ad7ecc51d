/*
 * Course gender: Male is 1, Female 2 and Coed 3.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("46FB89D8-C3DA-4B65-B7D5-6A63E2C6E658")]
	public enum EST_CourseGender
	{
		staticentryCourseGenderMale = 1,
		staticentryCourseGenderFemale = 2,
		staticentryCourseGenderCoed = 3,
	}
}
