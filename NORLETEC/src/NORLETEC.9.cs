/*
 * Declares the integer-backed option sets for course, class creation, degree, event scheduling,
 * grading, hold code, export and web portal settings. The types hold no state and call nothing;
 * they only fix names and numbers. All but two carry a fixed Guid for COM type libraries. Every
 * set numbers its members from 1 with no zero member, so a default-initialised field holds 0,
 * which no member names. Two sets use powers of two so that several choices fit in one integer;
 * the rest hold one choice per value.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid attribute fixes this type's identity in an exported COM type library, so changing
    /// or reusing it makes existing clients bind to a different or clashing type; each Guid-marked
    /// enum below keeps its own.
    /// </summary>
    [Guid("0C1BD6C7-30A4-4CEE-862B-31B04121629A")]
    public enum EST_EACourseMultipleCreditsEarned : int
    {
        /// <summary>
        /// Values start at 1, so default(EST_EACourseMultipleCreditsEarned) is 0 and matches
        /// neither member; code reading an unset field must treat 0 as unset rather than as
        /// IfDifferentTopics.
        /// </summary>
        staticentry_EACourseMultipleCreditsEarned_IfDifferentTopics = 1,
        staticentry_EACourseMultipleCreditsEarned_RegardlessOfTopic = 2,
    }

    [Guid("A4783031-5766-49DB-88BB-3CBFBE6639B7")]
    public enum EST_EACoursePrequisitesCheckFor : int
    {
        /// <summary>
        /// C# lets any int be cast to this type, so a value such as 4 from a COM caller arrives
        /// unchanged; Enum.IsDefined returns true only for 1 to 3.
        /// </summary>
        staticentry_EACoursePrerequisitesCheckFor_Enrollment = 1,
        staticentry_EACoursePrerequisitesCheckFor_FullCreditEarned = 2,
        staticentry_EACoursePrerequisitesCheckFor_FullCreditEarnedWithGrade = 3,
    }

    [Guid("CF305A3B-5960-4F4E-92B6-13E5B8308DEA")]
    public enum EST_EACourseRestrictionsBaseMeetingsOn : int
    {
        /// <summary>
        /// Uses the same numbers 1 and 2 as EST_EACourseRestrictionsRestrictBy below, but the two
        /// are separate types, so the compiler refuses to mix them without an explicit cast.
        /// </summary>
        staticentry_EACourseRestrictionsBaseMeetingsOn_PatternValues = 1,
        staticentry_EACourseRestrictionsBaseMeetingsOn_SpecificValue = 2,
    }

    [Guid("B4DCDDAB-C7FB-45BE-A9F2-683CF830FC3B")]
    public enum EST_EACourseRestrictionsRestrictAvailByPattern : int
    {
        /// <summary>
        /// Day and Block are exclusive choices, not bits: 1 | 2 gives 3, which names no member of
        /// this type.
        /// </summary>
        staticentry_EACourseRestrictionsRestrictAvailByPattern_Day = 1,
        staticentry_EACourseRestrictionsRestrictAvailByPattern_Block = 2,
    }

    [Guid("D36032E8-13B7-49CF-82BC-CACAA6D8D5AC")]
    public enum EST_EACourseRestrictionsRestrictBy : int
    {
        /// <summary>
        /// Pattern is 1 and Meeting is 2; other two-choice sets here reuse the same numbers, so a
        /// stored integer alone does not say which setting it belongs to.
        /// </summary>
        staticentry_EACourseRestrictionsRestrictBy_Pattern = 1,
        staticentry_EACourseRestrictionsRestrictBy_Meeting = 2,
    }

    [Guid("C7B9F0FB-59D8-4EBE-AF62-A8F20B6C879C")]
    public enum EST_EACourseRoomsAvailableBy : int
    {
        /// <summary>
        /// Only 1 and 2 are named; a switch over this type needs a default branch, because the type
        /// does not limit which integers it can hold.
        /// </summary>
        staticentry_EACourseRoomsAvailableBy_RoomType = 1,
        staticentry_EACourseRoomsAvailableBy_SpecificRoom = 2,
    }

    [Guid("E99DDFD8-2F24-47B5-A387-D108CA467CE5")]
    public enum EST_EACourseWhenToUse : int
    {
        /// <summary>
        /// Relational comparisons on this type compare the underlying ints, so Always &lt; Try &lt;
        /// Ignore holds only while this 1, 2, 3 numbering is kept.
        /// </summary>
        staticentry_EACourseWhenToUse_Always = 1,
        staticentry_EACourseWhenToUse_Try = 2,
        staticentry_EACourseWhenToUse_Ignore = 3,
    }

    [Guid("704D20DD-28AB-41ED-AAFD-A0C825DEA0C1")]
    public enum EST_EACreateClassesCalculatedHigherThanMaximum : int
    {
        /// <summary>
        /// Numbered the same as EST_EACreateClassesCalculatedLowerThanMinimum: DoNotCreate 1,
        /// Calculated 2, the bound 3, Target 4. Casting 3 from this type to that one turns Maximum
        /// into Minimum, so any shared handling depends on both lists staying aligned.
        /// </summary>
        staticentry_EACreateClassesCalculatedHigherThanMaximum_DoNotCreate = 1,
        staticentry_EACreateClassesCalculatedHigherThanMaximum_Calculated = 2,
        staticentry_EACreateClassesCalculatedHigherThanMaximum_Maximum = 3,
        staticentry_EACreateClassesCalculatedHigherThanMaximum_Target = 4,
    }

    [Guid("E2C308D9-5392-4BA9-AB71-63371E8D44A1")]
    public enum EST_EACreateClassesCalculatedLowerThanMinimum : int
    {
        staticentry_EACreateClassesCalculatedLowerThanMinimum_DoNotCreate = 1,
        staticentry_EACreateClassesCalculatedLowerThanMinimum_Calculated = 2,
        staticentry_EACreateClassesCalculatedLowerThanMinimum_Minimum = 3,
        /// <summary>
        /// Target is 4 here and in the higher-than-maximum set, but 1 in EST_EACreateClassesUsing
        /// and 3 in EST_EACreateClassesWithoutCourseRequests, so the same member name does not
        /// carry the same integer across these types.
        /// </summary>
        staticentry_EACreateClassesCalculatedLowerThanMinimum_Target = 4,
    }

    [Guid("1804154B-4E40-44A9-9564-B93107AF61F1")]
    public enum EST_EACreateClassesUsing : int
    {
        /// <summary>
        /// Target 1 and Calculated 2 reverse the order used by the two bound-handling sets above,
        /// where Calculated is 2 and Target is 4.
        /// </summary>
        staticentry_EACreateClassesUsing_Target = 1,
        staticentry_EACreateClassesUsing_Calculated = 2,
    }

    [Guid("7C1BEF1D-96FC-4908-84FB-B5006063C4DE")]
    public enum EST_EACreateClassesWithoutCourseRequests : int
    {
        /// <summary>
        /// DoNotCreate is 1 here as in the two bound-handling sets, while Minimum and Target move
        /// to 2 and 3.
        /// </summary>
        staticentry_EACreateClassesWithoutCourseRequests_DoNotCreate = 1,
        staticentry_EACreateClassesWithoutCourseRequests_Minimum = 2,
        staticentry_EACreateClassesWithoutCourseRequests_Target = 3,
    }

    [Guid("6D8081F9-BE3F-4AEE-8AED-68467BEDC2EB")]
    public enum EST_EACreditsAwardedInOptions : int
    {
        /// <summary>
        /// A two-choice setting; 0 and any value above 2 name neither option.
        /// </summary>
        staticentry_EACreditsAwardedInOptions_SameMarkingColumns = 1,
        staticentry_EACreditsAwardedInOptions_DifferentMarkingColumns = 2,
    }

    [Guid("10D31791-8D44-44E4-9D2E-C0E09667B6CC")]
    public enum EST_EADegreeMinGradeType : int
    {
        /// <summary>
        /// LetterGrade is 1 and NumericGrade is 2, the same split that EST_EAGradingValuesAllowed
        /// uses for Grade and Numeric.
        /// </summary>
        staticentry_EADegreeMinGradeType_LetterGrade = 1,
        staticentry_EADegreeMinGradeType_NumericGrade = 2,
    }

    [Guid("5CBA09A6-B15A-4E0E-AB81-6C0E3DBCFB52")]
    public enum EST_EADegreeRecordType : int
    {
        /// <summary>
        /// TypeLibVarFlags.FHidden marks this member hidden in the exported type library, so COM
        /// object browsers do not list it; the value 1 is still accepted when passed in, and .NET
        /// code sees an ordinary member.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        staticentry_EADegreeRecordType_Degree = 1,
        /// <summary>
        /// Hidden the same way as Degree above; with both members hidden, browsers show this type
        /// with no visible entries.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        staticentry_EADegreeRecordType_MajorMinor = 2,
    }

    [Guid("F345AAA7-7F8B-46F7-97A8-9933162DE15F")]
    public enum EST_EADegreeReqCompletedUsing : int
    {
        /// <summary>
        /// Two exclusive ways of completing a requirement, numbered 1 and 2.
        /// </summary>
        staticentry_EADegreeReqCompletedUsing_RequiredCredits = 1,
        staticentry_EADegreeReqCompletedUsing_CompletedTasks = 2,
    }

    [Guid("99D43E9D-EC0B-4681-AD38-5AE19F36CE8F")]
    public enum EST_EADegreeReqMinimumCreditsForGroupType : int
    {
        /// <summary>
        /// SameForAllGroups 1 and SpecificToEachGroup 2 are single choices, not combinable bits.
        /// </summary>
        staticentry_EADegreeReqMinimumCreditsForGroupType_SameForAllGroups = 1,
        staticentry_EADegreeReqMinimumCreditsForGroupType_SpecificToEachGroup = 2,
    }

    [Guid("9026E486-D635-4B64-866A-5FA7B850D358")]
    public enum EST_EADegreeReqRequirementFulfilledType : int
    {
        /// <summary>
        /// IncludedGroups 1 and SpecifiedNumberOfGroups 2; a zero value selects neither.
        /// </summary>
        staticentry_EADegreeReqRequirementFulfilledType_IncludedGroups = 1,
        staticentry_EADegreeReqRequirementFulfilledType_SpecifiedNumberOfGroups = 2,
    }

    [Guid("8896802C-F96E-4B43-BE3E-E61ADDE3324A")]
    public enum EST_EADegreeType : int
    {
        /// <summary>
        /// Undergraduate 1 and Graduate 2; the default 0 names neither.
        /// </summary>
        staticentry_EADegreeType_Undergraduate = 1,
        staticentry_EADegreeType_Graduate = 2,
    }

    [Guid("5F09F3E8-7CF1-496F-AC63-50A94E1597B8")]
    public enum EST_EADetermineMCGradesUsing : int
    {
        /// <summary>
        /// CategoryAverages 1 and AssignmentGrades 2 are exclusive choices.
        /// </summary>
        staticentry_EADetermineMCGradesUsing_CategoryAverages = 1,
        staticentry_EADetermineMCGradesUsing_AssignmentGrades = 2,
    }

    [Guid("40E1D681-B34D-4E53-8431-DF4793B9B4CE")]
    public enum EST_EAEducationType : int
    {
        /// <summary>
        /// Four sequential values, 1 to 4, with Other as the last; each value names one choice.
        /// </summary>
        staticentry_EAEducationType_Past = 1,
        staticentry_EAEducationType_Concurrent = 2,
        staticentry_EAEducationType_Future = 3,
        staticentry_EAEducationType_Other = 4,
    }

    [Guid("D6DB7B2C-4878-42BA-B80D-E72ED7A584EC")]
    public enum EST_EAEnrollmentStatus : int
    {
        /// <summary>
        /// NotEnrolled is 1, not 0, so an uninitialised status reads as 0 and does not equal
        /// NotEnrolled.
        /// </summary>
        staticentry_EAEnrollmentStatus_NotEnrolled = 1,
        staticentry_EAEnrollmentStatus_Enrolled = 2,
        staticentry_EAEnrollmentStatus_Withdrawn = 3,
    }

    [Guid("BCBEEAC6-70AE-4244-A922-6CB1A7719111")]
    public enum EST_EAEnterMeetingBy : int
    {
        /// <summary>
        /// Time 1 and Period 2 match the numbering of EST_EAGridViewUsingOpts, but the types stay
        /// distinct and need an explicit cast to convert.
        /// </summary>
        staticentry_EAEnterMeetingBy_Time = 1,
        staticentry_EAEnterMeetingBy_Period = 2,
    }

    [Guid("22738BDC-E393-4496-9BAA-29A2C7373961")]
    public enum EST_EAEventSchedEndType : int
    {
        /// <summary>
        /// EndBy, EndAfter and NoEndDate are numbered 1 to 3; any value outside that range,
        /// including the default 0, selects none of them.
        /// </summary>
        staticentry_EAEventSchedEndType_EndBy = 1,
        staticentry_EAEventSchedEndType_EndAfter = 2,
        staticentry_EAEventSchedEndType_NoEndDate = 3,
    }

    [Guid("255CD52F-5D20-43CD-8881-663ABD49761A")]
    public enum EST_EAEventSchedFrequency : int
    {
        /// <summary>
        /// Numbered from Annually = 1 to Daily = 5; the values are sequential, so only one
        /// frequency can be held at a time.
        /// </summary>
        staticentry_EAEventSchedFrequency_Annually = 1,
        staticentry_EAEventSchedFrequency_Monthly = 2,
        staticentry_EAEventSchedFrequency_SemiMonthly = 3,
        staticentry_EAEventSchedFrequency_Weekly = 4,
        staticentry_EAEventSchedFrequency_Daily = 5,
    }

    [Guid("EB911A8C-DA7C-48B7-9B88-FE428C697B5D")]
    public enum EST_EAEventSchedFrequencyOption : int
    {
        /// <summary>
        /// SpecificDate 1 and SpecificDay 2 are exclusive choices.
        /// </summary>
        staticentry_EAEventSchedFrequencyOption_SpecificDate = 1,
        staticentry_EAEventSchedFrequencyOption_SpecificDay = 2,
    }

    [Guid("456C36B4-4CEE-41A8-8585-66A582111F5A")]
    public enum EST_EAEventSchedWhichDay_First : int
    {
        /// <summary>
        /// The First and Second variants are separate types that both use 1 for a month boundary
        /// and 2 for SpecificDay; FirstDayOfMonth and LastDayOfMonth share the value 1 but are not
        /// interchangeable.
        /// </summary>
        staticentry_EAEventSchedWhichDay_First_FirstDayOfMonth = 1,
        staticentry_EAEventSchedWhichDay_First_SpecificDay = 2,
    }

    [Guid("82FE2986-BFDF-4F39-9626-63F5DC5C8D5D")]
    public enum EST_EAEventSchedWhichDay_Second : int
    {
        staticentry_EAEventSchedWhichDay_Second_LastDayOfMonth = 1,
        staticentry_EAEventSchedWhichDay_Second_SpecificDay = 2,
    }

    [Guid("F2C1E100-354F-4A61-93BE-312CF3F7E25A")]
    public enum EST_EAEventSchedulingEntriesOptions : int
    {
        /// <summary>
        /// Three sequential options from NoEntries 1 to MarkEntriesNotInSessionAndSkip 3; the
        /// members' names omit the Options suffix of the type name, so code must use them as
        /// written.
        /// </summary>
        staticentry_EAEventSchedulingEntries_NoEntries = 1,
        staticentry_EAEventSchedulingEntries_MarkEntriesNotInSession = 2,
        staticentry_EAEventSchedulingEntries_MarkEntriesNotInSessionAndSkip = 3,
    }

    [Guid("D2BF2699-9B6A-46A8-A9F2-3DE7D2DB0309")]
    public enum EST_EAExportTypes : int
    {
        /// <summary>
        /// Seven sequential values, 1 to 7, one per record kind; they are not powers of two, so one
        /// value selects one kind.
        /// </summary>
        staticentry_EAExportTypes_Applicant = 1,
        staticentry_EAExportTypes_FacultyStaff = 2,
        staticentry_EAExportTypes_Organization = 3,
        staticentry_EAExportTypes_Individual = 4,
        staticentry_EAExportTypes_Student = 5,
        staticentry_EAExportTypes_Course = 6,
        staticentry_EAExportTypes_Class = 7,
    }

    [Guid("74BE0096-5529-4FF2-A306-CD961BE4C433")]
    public enum EST_EAFeeTypes : int
    {
        /// <summary>
        /// FixedAmount 1 and AmountPerCredit 2 are exclusive.
        /// </summary>
        staticentry_EAFeeType_FixedAmount = 1,
        staticentry_EAFeeType_AmountPerCredit = 2,
    }

    [Guid("80753AE0-4E62-4BBB-A328-7CCEBECE100A")]
    public enum EST_EAFindFree : int
    {
        /// <summary>
        /// TeachersAndRooms is 1 in its own right, not the union of TeachersOnly 2 and RoomsOnly 3.
        /// </summary>
        staticentry_EAFindFree_TeachersAndRooms = 1,
        staticentry_EAFindFree_TeachersOnly = 2,
        staticentry_EAFindFree_RoomsOnly = 3,
    }

    [Guid("4B32E39C-108B-4784-89FF-3E721CED06B3")]
    public enum EST_EAGender : int
    {
        /// <summary>
        /// Coed is 3, which equals Male | Female numerically; this set holds one choice per value,
        /// so code should compare against Coed directly rather than test bits.
        /// </summary>
        staticentry_Gender_Male = 1,
        staticentry_Gender_Female = 2,
        staticentry_Gender_Coed = 3,
    }

    [Guid("AD457E85-BC53-495E-910E-A732F82B834D")]
    public enum EST_EAGradeCommentsEntry : int
    {
        /// <summary>
        /// Freeform 1 and Numeric 2 are exclusive.
        /// </summary>
        staticentry_EAGradeCommentsEntry_Freeform = 1,
        staticentry_EAGradeCommentsEntry_Numeric = 2,
    }

    [Guid("B0416E53-9FFC-4035-80F1-2F51434F53E9")]
    public enum EST_EAGradePostStatus : int
    {
        /// <summary>
        /// Three sequential states, 1 to 3; a relational test such as status &lt; Posted relies on
        /// this order.
        /// </summary>
        staticentry_EAGradePostStatus_NotYetPosted = 1,
        staticentry_EAGradePostStatus_ReadyToPost = 2,
        staticentry_EAGradePostStatus_Posted = 3,
    }

    [Guid("A6FD474C-FF7A-4069-9F66-482C692F4D5B")]
    public enum EST_EAGradeSortByType : int
    {
        /// <summary>
        /// Eight sequential sort keys, 1 to 8, each a single choice.
        /// </summary>
        staticentry_EAGradeSortByType_LastName = 1,
        staticentry_EAGradeSortByType_FirstName = 2,
        staticentry_EAGradeSortByType_StudentID = 3,
        staticentry_EAGradeSortByType_ScheduleOrder = 4,
        staticentry_EAGradeSortByType_Course = 5,
        staticentry_EAGradeSortByType_Class = 6,
        staticentry_EAGradeSortByType_TeacherSchool = 7,
        staticentry_EAGradeSortByType_PrintPriority = 8,
    }

    [Guid("15254F7C-03D7-4D52-BFA6-8ED8DBBEE298")]
    public enum EST_EAGradebookCommentStatus : int
    {
        /// <summary>
        /// Four sequential states from NotReady 1 to Approved 4.
        /// </summary>
        staticentry_EAGradebookCommentStatus_NotReady = 1,
        staticentry_EAGradebookCommentStatus_ReadyForReview = 2,
        staticentry_EAGradebookCommentStatus_EditingNeeded = 3,
        staticentry_EAGradebookCommentStatus_Approved = 4,
    }

    /// <summary>
    /// This enum and EST_EAGradebookSort carry no Guid attribute, so a type library exporter
    /// derives their GUIDs from the type and assembly names; renaming either type or moving it to
    /// another assembly changes the identity COM clients see.
    /// </summary>
    public enum EST_EAGradebookReviewerTypes : int
    {
        staticentry_EAGradebookReviewerType_NoOne = 1,
        staticentry_EAGradebookReviewerType_Advisors = 2,
        staticentry_EAGradebookReviewerType_Administrators = 3,
        staticentry_EAGradebookReviewerType_DepartmentHeads = 4,
        staticentry_EAGradebookReviewerType_Peers = 5,
    }

    public enum EST_EAGradebookSort : int
    {
        /// <summary>
        /// Custom is 1, followed by two ascending and descending pairs, first name 2 and 3 and last
        /// name 4 and 5.
        /// </summary>
        staticentry_EAGradebookSort_Custom = 1,
        staticentry_EAGradebookSort_FirstAZ = 2,
        staticentry_EAGradebookSort_FirstZA = 3,
        staticentry_EAGradebookSort_LastAZ = 4,
        staticentry_EAGradebookSort_LastZA = 5,
    }

    [Guid("B53BE6E0-FD80-4F33-A4BC-8CD9B20C68D0")]
    public enum EST_EAGradesShowColumns : int
    {
        /// <summary>
        /// AllColumns is its own value 5, not a combination of the others; values are sequential
        /// and single-choice.
        /// </summary>
        staticentry_EAGradesShowColumns_GradeOnly = 1,
        staticentry_EAGradesShowColumns_GradeAndCredits = 2,
        staticentry_EAGradesShowColumns_CommentsOnly = 3,
        staticentry_EAGradesShowColumns_GradeAndComments = 4,
        staticentry_EAGradesShowColumns_AllColumns = 5,
    }

    [Guid("B4D5B18D-66F4-43D3-9CC7-6129EB5C9E58")]
    public enum EST_EAGradingTypes : int
    {
        /// <summary>
        /// Four sequential grading kinds, 1 to 4; member names are used exactly as spelled.
        /// </summary>
        staticentry_EAGradingTypes_GradesandSkills = 1,
        staticentry_EAGradingTypes_GPA = 2,
        staticentry_EAGradingTypes_Peformance = 3,
        staticentry_EAGradingTypes_Ranking = 4,
    }

    [Guid("6F2B2919-3651-4E25-AEAE-97B4CA99050B")]
    public enum EST_EAGradingValuesAllowed : int
    {
        /// <summary>
        /// Both is 3, which equals Grade | Numeric numerically, yet it is a separate member to
        /// compare against directly.
        /// </summary>
        staticentry_EAGradingValuesAllowed_Grade = 1,
        staticentry_EAGradingValuesAllowed_Numeric = 2,
        staticentry_EAGradingValuesAllowed_Both = 3,
    }

    [Guid("298047ED-0C8B-429E-A7FD-BA1092C30861")]
    public enum EST_EAGridViewUsingOpts : int
    {
        /// <summary>
        /// Time is 1 and Period is 2; the second member's name starts with a capital letter, and C#
        /// names are case-sensitive, so it must be referenced exactly as written.
        /// </summary>
        staticentry_EAGridViewUsingOpts_Time = 1,
        Staticentry_EAGridViewUsingOpts_Period = 2,
    }

    [Guid("728A09C2-1C89-4266-BC8F-D3F422F64E75")]
    public enum EST_EAHoldCodeDateFilter : int
    {
        /// <summary>
        /// Six sequential date ranges ending with AllDates 6; each value is one range.
        /// </summary>
        staticentry_EAHoldCodeDateFilter_Today = 1,
        staticentry_EAHoldCodeDateFilter_ThisWeek = 2,
        staticentry_EAHoldCodeDateFilter_ThisMonth = 3,
        staticentry_EAHoldCodeDateFilter_ThisCalendarYear = 4,
        staticentry_EAHoldCodeDateFilter_ThisBillingCycle = 5,
        staticentry_EAHoldCodeDateFilter_AllDates = 6,
    }

    [Guid("5792EE9F-3397-4B83-ABAD-E8F42E96E99E")]
    public enum EST_EAHoldCodeRestriction : int
    {
        /// <summary>
        /// Members are distinct powers of two, so a set of restrictions fits in one int: ReportCard
        /// | Housing = 1 | 8 = 9, and (value &amp; 8) != 0 tests Housing. All seven together give
        /// 127.
        /// </summary>
        staticentry_EAHoldCodeRestriction_ReportCard = 1,
        staticentry_EAHoldCodeRestriction_SendTranscripts = 2,
        /// <summary>
        /// The type has no Flags attribute, so ToString on a combined value such as 9 returns the
        /// digits rather than member names, and Enum.IsDefined returns false for it; combined
        /// values must be checked bit by bit.
        /// </summary>
        staticentry_EAHoldCodeRestriction_RegisterForClasses = 4,
        staticentry_EAHoldCodeRestriction_Housing = 8,
        staticentry_EAHoldCodeRestriction_AccessNetClassroom = 16,
        staticentry_EAHoldCodeRestriction_AccessGradesInNetClassroom = 32,
        staticentry_EAHoldCodeRestriction_AccessScheduleInNetClassroom = 64,
    }

    [Guid("B8DCAA36-247F-48CC-BAB8-00D467999E4F")]
    public enum EST_EAIncludeExclude : int
    {
        /// <summary>
        /// Include 1 and Exclude 2 share their numbers with EST_EAIncludeExcludeWithAll, which adds
        /// IncludeAll 3.
        /// </summary>
        staticentry_EAIncludeExclude_Include = 1,
        staticentry_EAIncludeExclude_Exclude = 2,
    }

    [Guid("885E86E8-C7A5-4E0B-9A86-D1731E7DE5AA")]
    public enum EST_EAIncludeExcludeWithAll : int
    {
        /// <summary>
        /// Values 1 and 2 line up with EST_EAIncludeExclude, so a cast from that type keeps its
        /// meaning, but IncludeAll 3 has no counterpart there.
        /// </summary>
        staticentry_EAIncludeExcludeWithAll_Include = 1,
        staticentry_EAIncludeExcludeWithAll_Exclude = 2,
        staticentry_EAIncludeExcludeWithAll_IncludeAll = 3,
    }

    [Guid("656041C1-D456-48EB-BFED-A7DB30BCC314")]
    public enum EST_EAInsuranceEnterMethod : int
    {
        /// <summary>
        /// ManuallyEnter 1 and LinkToOrganization 2 are exclusive.
        /// </summary>
        staticentry_EAInsuranceEnterMethod_ManuallyEnter = 1,
        staticentry_EAInsuranceEnterMethod_LinkToOrganization = 2,
    }

    [Guid("2A68C594-8E2B-4F57-9CE6-518E932A4E9D")]
    public enum EST_EALunchesMeetUsing : int
    {
        /// <summary>
        /// Periods 1 and PartialPeriods 2 are exclusive.
        /// </summary>
        staticentry_EALunchesMeetUsing_Periods = 1,
        staticentry_EALunchesMeetUsing_PartialPeriods = 2,
    }

    [Guid("D17CCBCB-124C-4D82-BF0C-AC505AC4D979")]
    public enum EST_EAMajorType : int
    {
        /// <summary>
        /// Four sequential kinds, 1 to 4; each value names one kind.
        /// </summary>
        staticentry_EAMajorType_Major = 1,
        staticentry_EAMajorType_Minor = 2,
        staticentry_EAMajorType_Concentration = 3,
        staticentry_EAMajorType_Option = 4,
    }

    [Guid("41389F92-6D31-403E-AAE6-68680CB3FB42")]
    public enum EST_EAMarkColCalcOptions : int
    {
        /// <summary>
        /// Three sequential options from 1 to 3, each a single setting.
        /// </summary>
        staticentry_EAMarkColCalcOptions_CanCreateCustomized = 1,
        staticentry_EAMarkColCalcOptions_CanOnlyAssignSupervisorCalcs = 2,
        staticentry_EAMarkColCalcOptions_AutomaticallyUseSupervisorCalcs = 3,
    }

    [Guid("9DE6E468-FEA4-4764-AF0A-A723BC892B41")]
    public enum EST_EAMasterScheduleDisplayBy : int
    {
        /// <summary>
        /// Course 1, Faculty 2 and Room 3 are exclusive display choices.
        /// </summary>
        staticentry_EAMasterScheduleDisplayBy_Course = 1,
        staticentry_EAMasterScheduleDisplayBy_Faculty = 2,
        staticentry_EAMasterScheduleDisplayBy_Room = 3,
    }

    [Guid("DE92D780-8A64-43B1-82C4-009412408ED4")]
    public enum EST_EAMedicalImmunizationStatus : int
    {
        /// <summary>
        /// Required 1, Exempt 2 and Optional 3; the default 0 names none.
        /// </summary>
        staticentry_EAMedicalImmunizationStatus_Required = 1,
        staticentry_EAMedicalImmunizationStatus_Exempt = 2,
        staticentry_EAMedicalImmunizationStatus_Optional = 3,
    }

    [Guid("C88A6E2B-9B89-4243-B706-9D0318C19EB4")]
    public enum EST_EANCAdditionalCourseInformation : int
    {
        /// <summary>
        /// Sixteen sequential values, 1 to 16; being sequential rather than powers of two, one
        /// value names one item of information.
        /// </summary>
        staticentry_EANCAdditionalCourseInformation_CourseDescription = 1,
        staticentry_EANCAdditionalCourseInformation_CourseNotes = 2,
        staticentry_EANCAdditionalCourseInformation_NumberOfClasses = 3,
        staticentry_EANCAdditionalCourseInformation_TargetClassSize = 4,
        staticentry_EANCAdditionalCourseInformation_LengthInTerms = 5,
        staticentry_EANCAdditionalCourseInformation_StartTerms = 6,
        staticentry_EANCAdditionalCourseInformation_Gender = 7,
        staticentry_EANCAdditionalCourseInformation_CourseType = 8,
        staticentry_EANCAdditionalCourseInformation_CourseCategory = 9,
        staticentry_EANCAdditionalCourseInformation_GradeLevels = 10,
        staticentry_EANCAdditionalCourseInformation_TargetRoomCapacity = 11,
        staticentry_EANCAdditionalCourseInformation_ClassStatus = 12,
        staticentry_EANCAdditionalCourseInformation_SeatsRemaining = 13,
        staticentry_EANCAdditionalCourseInformation_Prerequisites = 14,
        staticentry_EANCAdditionalCourseInformation_CreditsPossible = 15,
        staticentry_EANCAdditionalCourseInformation_Corequisites = 16,
    }

    [Guid("ECCBED1B-F326-415B-8C88-17A4C3FF0FC1")]
    public enum EST_EANCColorOptions : int
    {
        /// <summary>
        /// Fifteen sequential values, 1 to 15, each naming one colour setting.
        /// </summary>
        staticentry_EANCColorOption_PrimaryColor = 1,
        staticentry_EANCColorOption_TableHeaderColor = 2,
        staticentry_EANCColorOption_TableDetailColor = 3,
        staticentry_EANCColorOption_TableHeaderTextColor = 4,
        staticentry_EANCColorOption_TableDetailTextColor = 5,
        staticentry_EANCColorOption_MessageTextColor = 6,
        staticentry_EANCColorOption_ToolbarColor = 7,
        staticentry_EANCColorOption_PageColor = 8,
        staticentry_EANCColorOption_LinkColor = 9,
        staticentry_EANCColorOption_VLinkColor = 10,
        staticentry_EANCColorOption_NavHighlightColor = 11,
        staticentry_EANCColorOption_NavHighlightTextColor = 12,
        staticentry_EANCColorOption_LogoutHelpMenuColor = 13,
        staticentry_EANCColorOption_TableSubDetailColor = 14,
        staticentry_EANCColorOption_TableSubDetailTextColor = 15,
    }

    [Guid("E0383844-195C-41FC-9A52-8DFD12C705C1")]
    public enum EST_EANCCourseInfo : int
    {
        /// <summary>
        /// Five sequential values from ClassID 1 to AttemptedCredits 5.
        /// </summary>
        staticentry_EANCCourseInfo_ClassID = 1,
        staticentry_EANCCourseInfo_CourseID = 2,
        staticentry_EANCCourseInfo_CourseName = 3,
        staticentry_EANCCourseInfo_ClassName = 4,
        staticentry_EANCCourseInfo_AttemptedCredits = 5,
    }

    [Guid("0BBA7B73-7D9B-4048-8E0A-E931D267311E")]
    public enum EST_EANCDisplayClassesUsing : int
    {
        /// <summary>
        /// Nine sequential display formats, 1 to 9; each value names one complete format rather
        /// than a combination of parts.
        /// </summary>
        staticentry_EANCDisplayClassesUsing_SectionNumberFirstMeetingTeacherRoom = 1,
        staticentry_EANCDisplayClassesUsing_SectionNumberTeacherRoom = 2,
        staticentry_EANCDisplayClassesUsing_SectionNnumberFirstMeetingRoom = 3,
        staticentry_EANCDisplayClassesUsing_SectionNumberFirstMeetingTeacher = 4,
        staticentry_EANCDisplayClassesUsing_SectionNumberFirstMeeting = 5,
        staticentry_EANCDisplayClassesUsing_SectionNumber = 6,
        staticentry_EANCDisplayClassesUsing_SectionNumberAllMeetingsTeacherRoom = 7,
        staticentry_EANCDisplayClassesUsing_SectionNumberAllMeetingsTeacher = 8,
        staticentry_EANCDisplayClassesUsing_SectionNumberAllMeetingsRoom = 9,
    }

    [Guid("1CFF005C-A0A9-4464-91B7-226729723777")]
    public enum EST_EANCDisplayCourseCatalog : int
    {
        /// <summary>
        /// CourseCatalog 1 and MasterSchedule 2 are exclusive.
        /// </summary>
        staticentry_EANCDisplayCourseCatalog_CourseCatalog = 1,
        staticentry_EANCDisplayCourseCatalog_MasterSchedule = 2,
    }

    [Guid("E1538B01-E41C-42AD-AE3D-9F8460C4D309")]
    public enum EST_EANCDisplayCoursesUsing : int
    {
        /// <summary>
        /// CourseIDCourseName is 3, numerically CourseID | CourseName, but it is its own member and
        /// should be compared directly.
        /// </summary>
        staticentry_EANCDisplayCoursesUsing_CourseID = 1,
        staticentry_EANCDisplayCoursesUsing_CourseName = 2,
        staticentry_EANCDisplayCoursesUsing_CourseIDCourseName = 3,
    }

    [Guid("6A94E3EE-046C-4715-A161-DC52DC59D423")]
    public enum EST_EANCDisplayFirstMeetingUsing : int
    {
        /// <summary>
        /// Three exclusive formats numbered 1 to 3.
        /// </summary>
        staticentry_EANCDisplayFirstMeetingUsing_CycleDayPeriodID = 1,
        staticentry_EANCDisplayFirstMeetingUsing_CycleDayStartTime = 2,
        staticentry_EANCDisplayFirstMeetingUsing_Block = 3,
    }

    [Guid("CBF47EB4-E84A-44B1-A430-F8D4F3B4FB44")]
    public enum EST_EANCExceptionsToCheck : int
    {
        /// <summary>
        /// Powers of two like EST_EAHoldCodeRestriction, so checks combine: AlreadyTaken |
        /// LacksPrerequisite = 2 | 32 = 34, and all seven give 127. The same limits on ToString and
        /// Enum.IsDefined apply to combined values.
        /// </summary>
        staticentry_EANCExceptionsToCheck_DifferentGender = 1,
        staticentry_EANCExceptionsToCheck_AlreadyTaken = 2,
        staticentry_EANCExceptionsToCheck_AlreadyRequested = 4,
        staticentry_EANCExceptionsToCheck_DifferentGradeLevel = 8,
        staticentry_EANCExceptionsToCheck_DifferentSchool = 16,
        staticentry_EANCExceptionsToCheck_LacksPrerequisite = 32,
        staticentry_EANCExceptionsToCheck_InvalidCourseRule = 64,
    }

    [Guid("FEC07FE7-F4E7-4B34-B656-73A5C49B5C01")]
    public enum EST_EANCFacultyFormat : int
    {
        /// <summary>
        /// Six sequential formats, 1 to 6; the members use a staticlocalentry prefix, unlike the
        /// staticentry prefix used elsewhere here.
        /// </summary>
        staticlocalentry_EANCFacultyFormat_FullName = 1,
        staticlocalentry_EANCFacultyFormat_FirstLast = 2,
        staticlocalentry_EANCFacultyFormat_TitleLast = 3,
        staticlocalentry_EANCFacultyFormat_TitleFirstLastSuffix = 4,
        staticlocalentry_EANCFacultyFormat_TitleLastSuffix = 5,
        staticlocalentry_EANCFacultyFormat_NickLast = 6,
    }

    [Guid("090B8455-06BA-4F2C-9F87-00B230B7A029")]
    public enum EST_EANCFeaturesAvailable : int
    {
        /// <summary>
        /// Twenty-two sequential values, 1 to 22, not powers of two, so they cannot be OR-ed into
        /// one integer the way hold restrictions can; a set of features needs a collection.
        /// </summary>
        staticentry_EANCFeaturesAvailable_Schedule = 1,
        staticentry_EANCFeaturesAvailable_Grades = 2,
        staticentry_EANCFeaturesAvailable_Attendance = 3,
        staticentry_EANCFeaturesAvailable_Conduct = 4,
        staticentry_EANCFeaturesAvailable_ChangeAddress = 5,
        staticentry_EANCFeaturesAvailable_ChangePassword = 6,
        staticentry_EANCFeaturesAvailable_CourseCatalog = 7,
        staticentry_EANCFeaturesAvailable_SchoolCalendar = 8,
        staticentry_EANCFeaturesAvailable_FacultyEmail = 9,
        staticentry_EANCFeaturesAvailable_Transcripts = 10,
        staticentry_EANCFeaturesAvailable_ReportCards = 11,
        staticentry_EANCFeaturesAvailable_Assignments = 12,
        staticentry_EANCFeaturesAvailable_DailyGrades = 13,
        staticentry_EANCFeaturesAvailable_RunningTotal = 14,
        staticentry_EANCFeaturesAvailable_Registration = 15,
        staticentry_EANCFeaturesAvailable_ViewDegreeAudit = 16,
        staticentry_EANCFeaturesAvailable_CreateWhatIfScenarios = 17,
        staticentry_EANCFeaturesAvailable_DeclareDegreeMajor = 18,
        staticentry_EANCFeaturesAvailable_ChangeDegreeMajor = 19,
        staticentry_EANCFeaturesAvailable_Statements = 20,
        staticentry_EANCFeaturesAvailable_Actions = 21,
        staticentry_EANCFeaturesAvailable_ClassAnnouncements = 22,
    }

    [Guid("1F20B0E7-5586-49E9-98E0-81767C582A47")]
    public enum EST_EANCIncludeOnlyCourses : int
    {
        /// <summary>
        /// MandatoryAndStandard 1 and Standard 2 are exclusive choices.
        /// </summary>
        staticentry_EANCIncludeOnlyCourses_MandatoryAndStandard = 1,
        staticentry_EANCIncludeOnlyCourses_Standard = 2,
    }

    [Guid("76EC6C58-7D1C-4284-81DD-92A29759F56A")]
    public enum EST_EANCMeetingDisplayInformation : int
    {
        /// <summary>
        /// Covers the same items as EST_EANCMeetingInfo but numbers them differently, for example
        /// Room 1 here against RoomID 7 there, while CycleDay is 8 in both; converting between the
        /// two must map member by member, not cast the integer.
        /// </summary>
        staticentry_EANCMeetingDisplayInformation_Room = 1,
        staticentry_EANCMeetingDisplayInformation_Teachers = 2,
        staticentry_EANCMeetingDisplayInformation_CycleDayDescription = 3,
        staticentry_EANCMeetingDisplayInformation_CycleDayCode = 4,
        staticentry_EANCMeetingDisplayInformation_MeetingTimes = 5,
        staticentry_EANCMeetingDisplayInformation_BlockID = 6,
        staticentry_EANCMeetingDisplayInformation_PeriodID = 7,
        staticentry_EANCMeetingDisplayInformation_CycleDay = 8,
    }

    [Guid("D9CB23EA-753E-48E9-B9AA-A053921894DC")]
    public enum EST_EANCMeetingInfo : int
    {
        /// <summary>
        /// See EST_EANCMeetingDisplayInformation above: the numbering differs, so a cast between
        /// the two types changes the meaning of most values.
        /// </summary>
        staticentry_EANCMeetingInfo_CycleDayCode = 1,
        staticentry_EANCMeetingInfo_CycleDayDesc = 2,
        staticentry_EANCMeetingInfo_BlockID = 3,
        staticentry_EANCMeetingInfo_PeriodID = 4,
        staticentry_EANCMeetingInfo_MeetingTimes = 5,
        staticentry_EANCMeetingInfo_Teacher = 6,
        staticentry_EANCMeetingInfo_RoomID = 7,
        staticentry_EANCMeetingInfo_CycleDay = 8,
    }

    [Guid("FA799091-26B1-4E4D-A989-AF6C21901B06")]
    public enum EST_EANCSortRequestsBy : int
    {
        /// <summary>
        /// Four sequential sort keys, 1 to 4.
        /// </summary>
        staticentry_EANCSortRequestsBy_Department = 1,
        staticentry_EANCSortRequestsBy_CourseID = 2,
        staticentry_EANCSortRequestsBy_CourseName = 3,
        staticentry_EANCSortRequestsBy_CourseType = 4,
    }

    [Guid("9571E9F8-B9B3-45D8-B0E1-54AE9A9848CF")]
    public enum EST_EANCStudentsCan : int
    {
        /// <summary>
        /// EnterRequests 1, EnrollInClasses 2 and EnterWaitlists 3 are sequential, so one value
        /// names a single capability.
        /// </summary>
        staticentry_EANCStudentsCan_EnterRequests = 1,
        staticentry_EANCStudentsCan_EnrollInClasses = 2,
        staticentry_EANCStudentsCan_EnterWaitlists = 3,
    }
}
