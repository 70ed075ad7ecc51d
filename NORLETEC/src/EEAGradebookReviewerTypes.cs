/*
 * Gradebook reviewer types 1 to 5 under a COM GUID. NoOne is 1, so 0 is not the no-reviewer case.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("3B399A19-447B-4674-B2E1-C4517B281144")]
    public enum EEAGradebookReviewerTypes
    {
        staticentry_EAGradebookReviewerType_NoOne = 1,
        staticentry_EAGradebookReviewerType_Advisors = 2,
        staticentry_EAGradebookReviewerType_Administrators = 3,
        staticentry_EAGradebookReviewerType_DepartmentHeads = 4,
        staticentry_EAGradebookReviewerType_Peers = 5
    }
}
