namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("CB046003-2AD6-4949-BF72-30911640C333"), TypeLibType(0x10c0), ComImport]
    public interface IBBStudentCoursesCOMFacade
    {
        /// <summary>
        /// Every parameter is optional, but only lSessionTE, lAcadYearTE, lDisplayCourseUsing,
        /// lStudentsCan and bFAWebMode declare defaults: zero, the CourseID and EnterRequests enum
        /// members, and false. The two enum parameters are passed by value; all others go by
        /// reference with In only, so callers pass variables rather than literals when supplying
        /// them.
        /// </summary>
        [DispId(0x68030001)]
        void SetProperties([Optional, In] ref int lcolType, [Optional, In] ref int lviewBy, [Optional, In] ref int lRecordID, [Optional, In] ref int lExcludeEnrollmentStatus, [Optional, In] ref int lEA7SessionsID, [Optional, In] ref int lEA7ClassesID, [Optional, In] ref int lEA7TermsID, [Optional, In] ref int StudentFilter, [Optional, In] ref bool bIncludeAlternates, [Optional, In] ref bool bExcludeGlobalAlternates, [Optional, In] ref bool bExcludePartialEnrollments, [Optional, In] ref bool bExcludePartialRequests, [Optional, In] ref bool bExcludeGradeOnlyRecords, [Optional, In] ref bool bExcludeLunches, [Optional, In] ref bool bIgnoreTryRules, [Optional, In] ref bool bUseBulkLocking, [Optional, In] ref bool bNCMode, [Optional, DefaultParameterValue(0), In] ref int lSessionTE, [Optional, DefaultParameterValue(0), In] ref int lAcadYearTE, [Optional, DefaultParameterValue(EST_EANCDisplayCoursesUsing.staticentry_EANCDisplayCoursesUsing_CourseID), In] EST_EANCDisplayCoursesUsing lDisplayCourseUsing, [Optional, DefaultParameterValue(EST_EANCStudentsCan.staticentry_EANCStudentsCan_EnterRequests), In] EST_EANCStudentsCan lStudentsCan, [Optional, DefaultParameterValue(false), In] ref bool bFAWebMode);
    }
}
