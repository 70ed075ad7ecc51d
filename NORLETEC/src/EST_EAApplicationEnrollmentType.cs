/*
 * EA application and enrollment type: Application is 1, Enrollment is 2 and ApplicationEnrollment
 * is 3, which equals 1|2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("8FCD3563-C34E-4EAD-BD19-0FDF0D9EF441")]
	public enum EST_EAApplicationEnrollmentType
	{
		staticentry_EAApplicationEnrollmentType_Application = 1,
		staticentry_EAApplicationEnrollmentType_Enrollment = 2,
		staticentry_EAApplicationEnrollmentType_ApplicationEnrollment = 3,
	}
}
