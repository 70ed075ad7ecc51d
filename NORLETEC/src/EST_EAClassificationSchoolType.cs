/*
 * EA classification school type: all schools (1) or a specific school (2).
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("13C2525E-5706-483C-A703-8143883A9EBB")]
	public enum EST_EAClassificationSchoolType
	{
		staticentry_EAClassificationSchoolType_AllSchools = 1,
		staticentry_EAClassificationSchoolType_SpecificSchool = 2,
	}
}
