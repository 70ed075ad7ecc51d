/*
 * Rule codes 1 to 3 for a single application enrollment. The plural enrollments enum holds rules
 * over the whole set and also numbers from 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("AB9C202B-2473-4F73-B454-F4991D8CF784")]
    public enum EEAApplicationEnrollmentRules
    {
        EAApplicationEnrollment_rul_DateEnrolledFromBeforeDateTo = 1,
        EAApplicationEnrollment_rul_ValidRecruiter = 2,
        EAApplicationEnrollment_rul_StudentHasEnrollmentInSchoolAndDateFrom = 3
    }
}
