/*
 * Rule codes 1 to 3 over the application and enrollment set: exactly one active, one per school
 * grade level and one per academic year.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("FBE5122F-EDF7-4263-BA95-29E4400A1293")]
    public enum EEAApplicationsEnrollmentsRules
    {
        EAApplicationsEnrollments_rul_ExactlyOneActive = 1,
        EAApplicationsEnrollments_rul_OneEnrollmentPerSchoolGradeLevel = 2,
        EAApplicationsEnrollments_rul_OneApplicationPerAcadYear = 3
    }
}
