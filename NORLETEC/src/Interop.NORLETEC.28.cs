/*
 * Declares the integer option sets this program uses for scheduling, residence, student, degree,
 * electronic funds transfer and fixed-asset choices. Every member has an explicit value, so the
 * number behind a name never depends on declaration order or on where a member sits. All but one
 * enum carry a GuidAttribute from System.Runtime.InteropServices, which fixes the type's identity
 * when it is exposed to COM. No enum is marked Flags, so each value is a single choice, not a set
 * of bits. Only one enum has a member equal to 0, so for every other type default(T) and zeroed
 * fields hold no named member.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Values run from 1 to 3 with no zero member. MainAndGlobal is 3, which equals MainOnly |
    /// GlobalOnly. Because of that, a bitwise test such as HasFlag(GlobalOnly) on MainAndGlobal
    /// returns true, even though the type has no Flags attribute.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("623C3E6B-3C68-431F-B1E1-802AA0935FA4")]
    public enum EST_EANCStudentsCanEnterAlternates
    {
        
        staticentry_EANCStudentsCanEnterAlternates_MainOnly = 1,
        
        staticentry_EANCStudentsCanEnterAlternates_GlobalOnly = 2,
        
        staticentry_EANCStudentsCanEnterAlternates_MainAndGlobal = 3,
    }
    
    /// <summary>
    /// Values run from 1 to 3. A value read as 0 or above 3 matches no member, so it falls to a
    /// switch's default branch rather than to any named case.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("CC849CAD-FE6B-4917-BF5B-E1BB2875F9A8")]
    public enum EST_EAOrganizationClassifications
    {
        
        staticentry_EAOrganizationClassification_School = 1,
        
        staticentry_EAOrganizationClassification_College = 2,
        
        staticentry_EAOrganizationClassification_Other = 3,
    }
    
    /// <summary>
    /// Here the combined choice comes first: GradesandOtherCourses is 1, Grades is 2 and
    /// OtherCourses is 3. The numbers carry no bit meaning. For example, GradesandOtherCourses (1)
    /// &amp; Grades (2) is 0, while OtherCourses (3) &amp; Grades (2) is 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("563F2570-C2E9-4646-8BF2-A01B7EFC3884")]
    public enum EST_EAOtherCourseTypes
    {
        
        staticentry_EAOtherCourseTypes_GradesandOtherCourses = 1,
        
        staticentry_EAOtherCourseTypes_Grades = 2,
        
        staticentry_EAOtherCourseTypes_OtherCourses = 3,
    }
    
    /// <summary>
    /// The two start-day choices are 1 and 2. default(EST_EAPatternStartDays) is 0 and names
    /// neither of them.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("AE7F0BFB-25A9-4152-B5E3-76A5F6EC230D")]
    public enum EST_EAPatternStartDays
    {
        
        staticentry_PatternStartDays_FirstDay = 1,
        
        staticentry_PatternStartDays_SecondDay = 2,
    }
    
    /// <summary>
    /// Six patterns are numbered 1 through 6 in declaration order. The numbers are only
    /// identifiers, so any integer already stored would map to a different pattern if members were
    /// renumbered.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("38611498-8527-428C-95C8-1CA9A02A4EB4")]
    public enum EST_EAPatternTypes
    {
        
        staticentry_EAPatternTypes_SamePeriod = 1,
        
        staticentry_EAPatternTypes_Rotating = 2,
        
        staticentry_EAPatternTypes_Lab = 3,
        
        staticentry_EAPatternTypes_EveryOther = 4,
        
        staticentry_EAPatternTypes_MWF = 5,
        
        staticentry_EAPatternTypes_TR = 6,
    }
    
    /// <summary>
    /// The only member is 0, which is the default for the type, so an unset field of this type
    /// already equals NoGeoMarket. Any other integer cast to this type gives an unnamed value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A0571829-239E-4CF3-98A0-B07B1D8C3F09")]
    public enum EST_EARECRUITERCALCULATIONSExtraFilterOptions
    {
        
        staticentry_EARecruiterCalculationExtraFilterOptions_NoGeoMarket = 0,
    }
    
    /// <summary>
    /// Values run from 1 to 13 with no gaps. Enum.IsDefined on a cast integer therefore returns
    /// true for exactly 1 through 13 and false for 0, 14 or a negative number.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F70E6112-2D16-456B-A7FD-035D1E0F0796")]
    public enum EST_EARecordHistoryType
    {
        
        staticentry_EARecordHistory_Name = 1,
        
        staticentry_EARecordHistory_UserDefinedID = 2,
        
        staticentry_EARecordHistory_BillingStatus = 3,
        
        staticentry_EARecordHistory_CreditLimitAmount = 4,
        
        staticentry_EARecordHistory_DiscountPercentage = 5,
        
        staticentry_EARecordHistory_CurrentGrade = 6,
        
        staticentry_EARecordHistory_AddressIsPrimary = 7,
        
        staticentry_EARecordHistory_AddressContents = 8,
        
        staticentry_EARecordHistory_Nickname = 9,
        
        staticentry_EARecordHistory_CurrentSchool = 10,
        
        staticentry_EARecordHistory_Phone = 11,
        
        staticentry_EARecordHistory_SB_BillingOption = 12,
        
        staticentry_EARecordHistory_DegreeInfo = 13,
    }
    
    /// <summary>
    /// Only 1 and 2 are named here, so 0 or 3 cast to this type gives an unnamed value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("63054C51-B7AE-44D7-BAF8-C87495D252FD")]
    public enum EST_EARelationshipTypes
    {
        
        staticentry_EARelationshipType_Personal = 1,
        
        staticentry_EARelationshipType_Contact = 2,
    }
    
    /// <summary>
    /// Values run from 1 to 5. Male, Female, Same and Any share the values 1 to 4 with Male,
    /// Female, SameGender and AnyGender in EST_EAResidenceGender. Conflict at 5 has no counterpart
    /// in that enum, so casting it across gives an unnamed value there.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2DBE9252-A0C5-40DF-A8E3-A3D48974B331")]
    public enum EST_EAResidenceAssumedGender
    {
        
        staticentry_EAResAssumedGender_Male = 1,
        
        staticentry_EAResAssumedGender_Female = 2,
        
        staticentry_EAResAssumedGender_Same = 3,
        
        staticentry_EAResAssumedGender_Any = 4,
        
        staticentry_EAResAssumedGender_Conflict = 5,
    }
    
    /// <summary>
    /// Numeric order does not follow the names as a scale. NotFull is 5, after Full (3) and
    /// Overloaded (4). A range test such as value &lt;= PartiallyFilled therefore selects Empty and
    /// PartiallyFilled but not NotFull.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("9ED9B0F4-9B8B-4EB4-B9A0-7FC5832C569E")]
    public enum EST_EAResidenceAvailability
    {
        
        staticentry_EAResAvailability_Empty = 1,
        
        staticentry_EAResAvailability_PartiallyFilled = 2,
        
        staticentry_EAResAvailability_Full = 3,
        
        staticentry_EAResAvailability_Overloaded = 4,
        
        staticentry_EAResAvailability_NotFull = 5,
    }
    
    /// <summary>
    /// Values 1 to 4 line up with the first four members of EST_EAResidenceAssumedGender. A cast
    /// between the two types therefore keeps the matching name for each of 1 to 4.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("17FCD17B-5369-4113-9298-BAFFEE181606")]
    public enum EST_EAResidenceGender
    {
        
        staticentry_ResGender_Male = 1,
        
        staticentry_ResGender_Female = 2,
        
        staticentry_ResGender_SameGender = 3,
        
        staticentry_ResGender_AnyGender = 4,
    }
    
    /// <summary>
    /// The two facade kinds are 1 and 2, with no member for 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("50E45091-BC2C-43AE-846C-37244F1397A1")]
    public enum EST_EARoomFacadeType
    {
        
        staticentry_EARoomFacadeType_ClassRoom = 1,
        
        staticentry_EARoomFacadeType_Residence = 2,
    }
    
    /// <summary>
    /// RoomsAndResidences is 1, and the single kinds are 2 and 3, so the values are not bit masks.
    /// For example, Residences (3) &amp; Rooms (2) is 2, which is non-zero even though the choices
    /// differ.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0E2887AB-518A-4C44-993F-5CB5777CCCA9")]
    public enum EST_EARoomsListInclude
    {
        
        staticentry_EST_EARoomsListInclude_RoomsAndResidences = 1,
        
        staticentry_EST_EARoomsListInclude_Rooms = 2,
        
        staticentry_EST_EARoomsListInclude_Residences = 3,
    }
    
    /// <summary>
    /// The four ways of choosing students are numbered 1 to 4. EST_EEACourseLoadStudentsUsing
    /// reuses the first three names with the same values 1 to 3 but has no Class member. Casting
    /// Class (4) to that type therefore gives an unnamed value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("8011DF09-97DA-4E3B-B39F-71657362F4A9")]
    public enum EST_EAScheduleLoadStudentsUsing
    {
        
        staticentry_ScheduleLoadStudentsUsing_GradeLevel = 1,
        
        staticentry_ScheduleLoadStudentsUsing_Query = 2,
        
        staticentry_ScheduleLoadStudentsUsing_HRTeacher = 3,
        
        staticentry_ScheduleLoadStudentsUsing_Class = 4,
    }
    
    /// <summary>
    /// All, FirstOnly and Scheduled are 1 to 3. Each value is one exclusive choice, not a
    /// combination.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("48BF811A-E23C-492A-B892-31A4BF37A588")]
    public enum EST_EAScheduleMeetings
    {
        
        staticentry_EAMeetings_All = 1,
        
        staticentry_EAMeetings_FirstOnly = 2,
        
        staticentry_EAMeetings_Scheduled = 3,
    }
    
    /// <summary>
    /// Values run from 1 to 4. AllStudents is 1, and the three narrower views follow at 2 to 4.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2E893475-207D-4755-BC78-9B01A771ADDA")]
    public enum EST_EAScheduleRequestShowBy
    {
        
        staticentry_EAScheduleRequestShowBy_AllStudents = 1,
        
        staticentry_EAScheduleRequestShowBy_Enrolled = 2,
        
        staticentry_EAScheduleRequestShowBy_Unfulfilled = 3,
        
        staticentry_EAScheduleRequestShowBy_Withdrawn = 4,
    }
    
    /// <summary>
    /// The two room types are 1 and 2, with no zero member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("C03F0EC8-8EE7-4D62-94FB-49E535F0EAC9")]
    public enum EST_EAScheduleRoomTypes
    {
        
        staticentry_EAScheduleRoomType_Homeroom = 1,
        
        staticentry_EAScheduleRoomType_SpecificRoom = 2,
    }
    
    /// <summary>
    /// Time, Period and Block are 1 to 3. EST_EATimeTablesGridViewOptions uses the same 1 for Time
    /// and 2 for Period but has no Block. A cast of Block (3) into that type therefore gives an
    /// unnamed value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("9DE6E468-FEA4-4764-AF0A-39051F282AA3")]
    public enum EST_EAScheduleShowBy
    {
        
        staticentry_ShowBy_Time = 1,
        
        staticentry_ShowBy_Period = 2,
        
        staticentry_ShowBy_Block = 3,
    }
    
    /// <summary>
    /// All is 1, and the three filtered views are 2 to 4. Each value selects exactly one view.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A8ED4FF1-B33B-49C6-9914-EC813CA7A09F")]
    public enum EST_EAScheduleView
    {
        
        staticentry_EAScheduleView_All = 1,
        
        staticentry_EAScheduleView_NoTeacher = 2,
        
        staticentry_EAScheduleView_NoRoom = 3,
        
        staticentry_EAScheduleView_NoMeetings = 4,
    }
    
    /// <summary>
    /// The six change kinds are numbered 1 to 6. EnrollmentType sits at 2 between Add (1) and Drop
    /// (3), so no single numeric range covers only the add, drop and transfer kinds.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("AA0F6036-431A-4C9F-A4BE-D2EBDE9C8436")]
    public enum EST_EASchedulingChangesChangeType
    {
        
        staticentry_EASchedulingChangesChangeType_Add = 1,
        
        staticentry_EASchedulingChangesChangeType_EnrollmentType = 2,
        
        staticentry_EASchedulingChangesChangeType_Drop = 3,
        
        staticentry_EASchedulingChangesChangeType_Transfer = 4,
        
        staticentry_EASchedulingChangesChangeType_Withdrawn = 5,
        
        staticentry_EASchedulingChangesChangeType_WaitlistStatus = 6,
    }
    
    /// <summary>
    /// The numbers rise with the names: Low 1, Standard 2, High 3. A comparison such as priority
    /// &gt; Standard therefore selects only High.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("9ABE11A0-2FC1-4B1C-9A10-49147F7041BE")]
    public enum EST_EASchedulingPriorities
    {
        
        staticentry_EASchedulingPriority_Low = 1,
        
        staticentry_EASchedulingPriority_Standard = 2,
        
        staticentry_EASchedulingPriority_High = 3,
    }
    
    /// <summary>
    /// Nine rule options are numbered 1 to 9 with no gaps. Year is the last, at 9.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A9AD08E4-776E-426B-85B1-E560B7C44318")]
    public enum EST_EASchedulingRuleOptions
    {
        
        staticentry_EASchedulingRuleOption_Terms = 1,
        
        staticentry_EASchedulingRuleOption_Block = 2,
        
        staticentry_EASchedulingRuleOption_TimesOfDays = 3,
        
        staticentry_EASchedulingRuleOption_Days = 4,
        
        staticentry_EASchedulingRuleOption_Teacher = 5,
        
        staticentry_EASchedulingRuleOption_Rooms = 6,
        
        staticentry_EASchedulingRuleOption_Sections = 7,
        
        staticentry_EASchedulingRuleOption_Meetings = 8,
        
        staticentry_EASchedulingRuleOption_Year = 9,
    }
    
    /// <summary>
    /// Seven relations are numbered 1 to 7. ImmediatelyBefore (5) and ImmediatelyAfter (6) are
    /// separate values from Before (3) and After (4), so an equality check for Before does not
    /// match ImmediatelyBefore.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("1E9707EC-AE0C-489E-B1FC-173B3D797C7D")]
    public enum EST_EASchedulingRuleUsingOptions
    {
        
        staticentry_EASchedulingRuleUsingOption_Same = 1,
        
        staticentry_EASchedulingRuleUsingOption_Different = 2,
        
        staticentry_EASchedulingRuleUsingOption_Before = 3,
        
        staticentry_EASchedulingRuleUsingOption_After = 4,
        
        staticentry_EASchedulingRuleUsingOption_ImmediatelyBefore = 5,
        
        staticentry_EASchedulingRuleUsingOption_ImmediatelyAfter = 6,
        
        staticentry_EASchedulingRuleUsingOption_Consecutive = 7,
    }
    
    /// <summary>
    /// The four address options are numbered 1 to 4, with no zero member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("9073EA55-5DA3-4AA8-A613-5C7535939F0D")]
    public enum EST_EASecondaryAddressOptions
    {
        
        staticentry_EASecondaryAddressOptions_Local = 1,
        
        staticentry_EASecondaryAddressOptions_Parent = 2,
        
        staticentry_EASecondaryAddressOptions_OnCampus = 3,
        
        staticentry_EASecondaryAddressOptions_OffCampus = 4,
    }
    
    /// <summary>
    /// AllMail, SelectedMail and NoMail are 1 to 3. NoMail is a named value, not 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("8B8BF545-915E-4CDF-BD3F-A117AE4521A1")]
    public enum EST_EASendMailType
    {
        
        staticentry_EASendMailType_AllMail = 1,
        
        staticentry_EASendMailType_SelectedMail = 2,
        
        staticentry_EASendMailType_NoMail = 3,
    }
    
    /// <summary>
    /// Delete is 1 and UseDateCompleted is 2. Neither value is the default, 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2BB80301-7BAF-45CF-9AEF-564EDAE3CA28")]
    public enum EST_EAStatusDate
    {
        
        staticentry_EAStatusDate_Delete = 1,
        
        staticentry_EAStatusDate_UseDateCompleted = 2,
    }
    
    /// <summary>
    /// All is 1, Waitlisted is 2 and Requests is 3. All is a value of its own, not the union of the
    /// other two bits.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5FA589C5-683B-43FB-A33E-9F5D1B1583B7")]
    public enum EST_EAStudentCourseCollectionType
    {
        
        staticentry_EAStudentCourseCollectionType_All = 1,
        
        staticentry_EAStudentCourseCollectionType_Waitlisted = 2,
        
        staticentry_EAStudentCourseCollectionType_Requests = 3,
    }
    
    /// <summary>
    /// The four enrollment kinds are numbered 1 to 4, with no member for 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F9C2B72E-8D5A-4143-9962-1B09967F5A86")]
    public enum EST_EAStudentCourseEnrollmentType
    {
        
        staticentry_EAStudentCourseEnrollmentType_Regular = 1,
        
        staticentry_EAStudentCourseEnrollmentType_Audit = 2,
        
        staticentry_EAStudentCourseEnrollmentType_PassFail = 3,
        
        staticentry_EAStudentCourseEnrollmentType_IndependentStudy = 4,
    }
    
    /// <summary>
    /// The five filters are numbered 1 to 5. Values 4 and 5 are distinct filters in their own right
    /// and are not built from 2 and 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4DD9E8FE-5936-46E3-969F-9BA9475C34B8")]
    public enum EST_EAStudentCourseFltrEnrolledOrWaitlisted
    {
        
        staticentry_EAStudentCourseFltrEnrolledOrWaitlisted_Enrolled = 1,
        
        staticentry_EAStudentCourseFltrEnrolledOrWaitlisted_Waitlisted = 2,
        
        staticentry_EAStudentCourseFltrEnrolledOrWaitlisted_NotWaitlisted = 3,
        
        staticentry_EAStudentCourseFltrEnrolledOrWaitlisted_WaitlistedNotDropped = 4,
        
        staticentry_EAStudentCourseFltrEnrolledOrWaitlisted_AllExceptDroppedFromWaitlist = 5,
    }
    
    /// <summary>
    /// The five waitlist states are numbered 1 to 5. NoWaitlist is 1, so an unset field (0) does
    /// not read as NoWaitlist.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("141ED44A-615F-45CF-917E-574E6544EBC4")]
    public enum EST_EAStudentCourseWaitlistStatus
    {
        
        staticentry_EAStudentCourseWaitlistStatus_NoWaitlist = 1,
        
        staticentry_EAStudentCourseWaitlistStatus_ReadyToEnroll = 2,
        
        staticentry_EAStudentCourseWaitlistStatus_RegistrationOffered = 3,
        
        staticentry_EAStudentCourseWaitlistStatus_DroppedFromWaitlist = 4,
        
        staticentry_EAStudentCourseWaitlistStatus_EnrolledFromWaitlist = 5,
    }
    
    /// <summary>
    /// This type carries a GuidAttribute, while EST_EAStudentDegReqCreditWaiveExemptType below does
    /// not. Both declare the same member names with Waive = 1 and Exempt = 2, so a cast between
    /// them keeps the name for each value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("ADE5AECE-995A-4EE0-9A37-AAA13D848E02")]
    public enum EST_EAStudentDegReqCreditReplacementType
    {
        
        staticentry_EAStudentDegReqCreditWaiveExemptType_Waive = 1,
        
        staticentry_EAStudentDegReqCreditWaiveExemptType_Exempt = 2,
    }
    
    /// <summary>
    /// This is the one enum here without a GuidAttribute, so its COM identity is not fixed by an
    /// attribute the way the others are.
    /// </summary>
    public enum EST_EAStudentDegReqCreditWaiveExemptType
    {
        
        staticentry_EAStudentDegReqCreditWaiveExemptType_Waive = 1,
        
        staticentry_EAStudentDegReqCreditWaiveExemptType_Exempt = 2,
    }
    
    /// <summary>
    /// The four statuses are numbered 1 to 4. Planned is 4, after Unfulfilled, so numeric order
    /// does not track progress.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("7766C2CA-0830-418C-9FE6-81AD6BFC2BFB")]
    public enum EST_EAStudentDegreeReqStatus
    {
        
        staticentry_EAStudentDegreeReqStatus_InProgress = 1,
        
        staticentry_EAStudentDegreeReqStatus_Complete = 2,
        
        staticentry_EAStudentDegreeReqStatus_Unfulfilled = 3,
        
        staticentry_EAStudentDegreeReqStatus_Planned = 4,
    }
    
    /// <summary>
    /// Incomplete is 1 and Complete is 2. The default, 0, is neither.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("CD17F533-FF87-48F5-ABED-942550186F43")]
    public enum EST_EAStudentDegreeStatus
    {
        
        staticentry_EAStudentDegreeStatus_Incomplete = 1,
        
        staticentry_EAStudentDegreeStatus_Complete = 2,
    }
    
    /// <summary>
    /// The five kinds are numbered 1 to 5, from Degree through Option.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("33533F21-A003-468B-A071-51E09A28F2E3")]
    public enum EST_EAStudentDegreeType
    {
        
        staticentry_EAStudentDegreeType_Degree = 1,
        
        staticentry_EAStudentDegreeType_Major = 2,
        
        staticentry_EAStudentDegreeType_Minor = 3,
        
        staticentry_EAStudentDegreeType_Concentration = 4,
        
        staticentry_EAStudentDegreeType_Option = 5,
    }
    
    /// <summary>
    /// Grade, CreditsAttempted and CreditsAwarded are 1 to 3. Each change record takes exactly one
    /// of them.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("04D7526A-09DA-4884-B26D-A8551EC6D1B9")]
    public enum EST_EAStudentGradesChangesChangeType
    {
        
        staticentry_EAStudentGradesChangesChangeType_Grade = 1,
        
        staticentry_EAStudentGradesChangesChangeType_CreditsAttempted = 2,
        
        staticentry_EAStudentGradesChangesChangeType_CreditsAwarded = 3,
    }
    
    /// <summary>
    /// The members are ordinals, not minute counts. FiveMin is 1 and ThirtyMin is 4, so the numeric
    /// value alone does not give an interval length.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A39C1888-967D-43D4-9228-96D36A71EDB8")]
    public enum EST_EATimeIntervals
    {
        
        staticentry_Intervals_FiveMin = 1,
        
        staticentry_Intervals_TenMin = 2,
        
        staticentry_Intervals_FifteenMin = 3,
        
        staticentry_Intervals_ThirtyMin = 4,
        
        staticentry_Intervals_OneHour = 5,
    }
    
    /// <summary>
    /// Time is 1 and Period is 2, the same values as Time and Period in EST_EAScheduleShowBy.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0E76F435-1349-4489-B77E-BF52C87AA74F")]
    public enum EST_EATimeTablesGridViewOptions
    {
        
        staticentry_EATimeTablesGridViewOptions_Time = 1,
        
        staticentry_EATimeTablesGridViewOptions_Period = 2,
    }
    
    /// <summary>
    /// Days, Weeks and Months are 1 to 3. As with the intervals above, the value names the unit and
    /// is not a length.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("979F664C-A295-4072-B3A3-AA0D3067D940")]
    public enum EST_EATimeUnits
    {
        
        staticentry_TimeUnits_Days = 1,
        
        staticentry_TimeUnits_Weeks = 2,
        
        staticentry_TimeUnits_Months = 3,
    }
    
    /// <summary>
    /// ClassOrDay is 1 and DayOnly is 2, with no member for 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("EFF399CF-06AA-42EB-B8BD-537B38148AAB")]
    public enum EST_EATrackAttendanceBy
    {
        
        staticentry_EATrackAttendanceBy_ClassOrDay = 1,
        
        staticentry_EATrackAttendanceBy_DayOnly = 2,
    }
    
    /// <summary>
    /// The four grade types are numbered 1 to 4, with Standard first.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("8FEE0E81-9E93-4DE4-8391-C7F0C9A4AF6E")]
    public enum EST_EATranslationTableGradeType
    {
        
        staticentry_EATranslationTableGradeType_Standard = 1,
        
        staticentry_EATranslationTableGradeType_Pass = 2,
        
        staticentry_EATranslationTableGradeType_Fail = 3,
        
        staticentry_EATranslationTableGradeType_Audit = 4,
    }
    
    /// <summary>
    /// ByDay is 1 and ByBlock is 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("7D333EE7-A176-488A-9DE9-5DCB48571A0F")]
    public enum EST_EAViewTypes
    {
        
        staticentry_ViewType_ByDay = 1,
        
        staticentry_ViewType_ByBlock = 2,
    }
    
    /// <summary>
    /// Persisted is 1 and Cached is 2. The default, 0, selects neither.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("78B08F43-6D6B-48D0-A4E3-8972D09AA791")]
    public enum EST_EAWebSettingsPersistenceType
    {
        
        staticentry_EAWebSettingsPersistenceType_Persisted = 1,
        
        staticentry_EAWebSettingsPersistenceType_Cached = 2,
    }
    
    /// <summary>
    /// The ten statuses rise from 1 to 10. The first year is split into two members, so Second is 3
    /// rather than 2 and Fifth is 6. The graduate years occupy 7 to 10.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E5F2A5CC-C971-491E-88F8-45EA77B09FEB")]
    public enum EST_EAYearInSchoolStatus
    {
        
        staticentry_EAYearInSchoolStatus_FirstNeverAttended = 1,
        
        staticentry_EAYearInSchoolStatus_FirstAttendedBefore = 2,
        
        staticentry_EAYearInSchoolStatus_Second = 3,
        
        staticentry_EAYearInSchoolStatus_Third = 4,
        
        staticentry_EAYearInSchoolStatus_Fourth = 5,
        
        staticentry_EAYearInSchoolStatus_Fifth = 6,
        
        staticentry_EAYearInSchoolStatus_FirstYearGraduate = 7,
        
        staticentry_EAYearInSchoolStatus_SecondYearGraduate = 8,
        
        staticentry_EAYearInSchoolStatus_ThirdYearGraduate = 9,
        
        staticentry_EAYearInSchoolStatus_BeyondThirdYearGraduate = 10,
    }
    
    /// <summary>
    /// GradeLevel, Query and HRTeacher are 1 to 3, the same values as the matching names in
    /// EST_EAScheduleLoadStudentsUsing.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D204BA1C-0F60-4F2F-8EB5-7F8300E71D3D")]
    public enum EST_EEACourseLoadStudentsUsing
    {
        
        staticentry_CourseLoadStudentsUsing_GradeLevel = 1,
        
        staticentry_CourseLoadStudentsUsing_Query = 2,
        
        staticentry_CourseLoadStudentsUsing_HRTeacher = 3,
    }
    
    /// <summary>
    /// Amount, PercentOfNet and Remainder are 1 to 3. The value picks how an amount field is read;
    /// it is not the amount itself.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("DDB0820A-F024-4ADD-8C7A-878419D7CB3A")]
    public enum EST_EFTAmountType
    {
        
        staticentry_AmountType_Amount = 1,
        
        staticentry_AmountType_PercentOfNet = 2,
        
        staticentry_AmountType_Remainder = 3,
    }
    
    /// <summary>
    /// The bank file layouts are numbered 1 to 9. Unlike the other enums, these members carry no
    /// staticentry_ prefix. The value only identifies a layout, and digits inside a member name are
    /// not its value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("CCA1F170-2096-11DB-A98B-0800200C9A66")]
    public enum EST_EFTBankFileFormats
    {
        
        BankFormat_NZ_A = 1,
        
        BankFormat_NZ_B = 2,
        
        BankFormat_CN_CPA_1464 = 3,
        
        BankFormat_CN_CIBC_1464_Standard = 4,
        
        BankFormat_CN_Royal_Bank_1464 = 5,
        
        BankFormat_CN_National_Bank_1464_Standard = 6,
        
        BankFormat_CN_Toronto_Dominion_1464_Standard = 7,
        
        BankFormat_CN_Bank_of_Nova_Scotia = 8,
        
        BankFormat_CN_EXCEL_FORMAT = 9,
    }
    
    /// <summary>
    /// The four states are numbered 1 to 4. EFT is 1, so an unset field (0) matches none of them.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D490DFBA-88A0-4949-A292-395CE6678469")]
    public enum EST_EFTStatus
    {
        
        staticentry_EFTStatus_EFT = 1,
        
        staticentry_EFTStatus_PreNote = 2,
        
        staticentry_EFTStatus_Inactive = 3,
        
        staticentry_EFTStatus_PrintRegularCheck = 4,
    }
    
    /// <summary>
    /// UpTo is 1 and Above is 2. These are the only two conditions.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("1851BD63-168D-4C77-828D-0EB975D7E731")]
    public enum EST_ERApprovalRuleDetailCondition
    {
        
        staticentry_ERApprovalRuleDetailCondition_UpTo = 1,
        
        staticentry_ERApprovalRuleDetailCondition_Above = 2,
    }
    
    /// <summary>
    /// Separate is 1 and Single is 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("3C88F172-75D2-4463-B803-928F78D618E1")]
    public enum EST_ExportStyle
    {
        
        staticentry_ExportStyle_Separate = 1,
        
        staticentry_ExportStyle_Single = 2,
    }
    
    /// <summary>
    /// BeforeAndAfter is 3, which equals Before | After, so a bitwise test for Before on it returns
    /// true. Specific is 4, a separate choice that shares no bit with the others.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6B69765E-7632-4284-A044-C8C314978815")]
    public enum EST_ExtraMeetingOccurrence
    {
        
        staticentry_ExtraMeetingOccurrence_Before = 1,
        
        staticentry_ExtraMeetingOccurrence_After = 2,
        
        staticentry_ExtraMeetingOccurrence_BeforeAndAfter = 3,
        
        staticentry_ExtraMeetingOccurrence_Specific = 4,
    }
    
    /// <summary>
    /// Fifteen tables are numbered 1 to 15 with no gaps. The digits inside the member names are not
    /// their values; for example, the first member is 1.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FBE203AF-3602-45BE-AB52-F5887FC1F1E2")]
    public enum EST_FAACRSPercentageTables
    {
        
        staticentry_FAACRSPercentageTable_15Year = 1,
        
        staticentry_FAACRSPercentageTable_LowIncome_BeforeMay1985 = 2,
        
        staticentry_FAACRSPercentageTable_LowIncome_Before1987 = 3,
        
        staticentry_FAACRSPercentageTable_18Year_BeforeMay1985 = 4,
        
        staticentry_FAACRSPercentageTable_18Year_BeforeJune1984 = 5,
        
        staticentry_FAACRSPercentageTable_19Year = 6,
        
        staticentry_FAACRSPercentageTable_Alt_18Year_AfterJune1984 = 7,
        
        staticentry_FAACRSPercentageTable_Alt_18Year_BeforeJune1984 = 8,
        
        staticentry_FAACRSPercentageTable_Alt_19Year = 9,
        
        staticentry_FAACRSPercentageTable_Alt_Over35_18Year_AfterJune1984 = 10,
        
        staticentry_FAACRSPercentageTable_Alt_Over35_18Year_BeforeJune1984 = 11,
        
        staticentry_FAACRSPercentageTable_Alt_Over35_LowIncome = 12,
        
        staticentry_FAACRSPercentageTable_Alt_Over35_19Year = 13,
        
        staticentry_FAACRSPercentageTable_Alt_Over45_18Year_AfterJune1984 = 14,
        
        staticentry_FAACRSPercentageTable_Alt_Over45_18Year_BeforeJune1984 = 15,
    }
    
    /// <summary>
    /// The eleven history types are numbered 1 to 11. AssetID is 1, and RecoveryPeriod is last at
    /// 11.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("8464E152-2FAB-4906-9C90-2E56909F886D")]
    public enum EST_FAAssetHistoryType
    {
        
        staticentry_FAAssetHistoryType_AssetID = 1,
        
        staticentry_FAAssetHistoryType_Description = 2,
        
        staticentry_FAAssetHistoryType_Class = 3,
        
        staticentry_FAAssetHistoryType_Department = 4,
        
        staticentry_FAAssetHistoryType_DepreciationMethod = 5,
        
        staticentry_FAAssetHistoryType_UsefulLife = 6,
        
        staticentry_FAAssetHistoryType_PropertyClass = 7,
        
        staticentry_FAAssetHistoryType_SalvageValue = 8,
        
        staticentry_FAAssetHistoryType_Convention = 9,
        
        staticentry_FAAssetHistoryType_Rate = 10,
        
        staticentry_FAAssetHistoryType_RecoveryPeriod = 11,
    }
    
    /// <summary>
    /// The values skip 2 and 3: Blank is 1, then AssetNumber 4, AssetID 5 and SerialNumber 6. These
    /// match the same names in EST_FAAssetInventoryRecordField, whose 2 and 3 are Location and
    /// Department. Casting 2 into this type gives an unnamed value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5A1FF6F8-6446-4BE4-BE6D-9B30A598746C")]
    public enum EST_FAAssetInventoryAssetFields
    {
        
        staticentry_FAAssetInventoryAssetFields_Blank = 1,
        
        staticentry_FAAssetInventoryAssetFields_AssetNumber = 4,
        
        staticentry_FAAssetInventoryAssetFields_AssetID = 5,
        
        staticentry_FAAssetInventoryAssetFields_SerialNumber = 6,
    }
    
    /// <summary>
    /// Blank, Location and Department are 1 to 3, the same values and names as in
    /// EST_FAAssetInventoryRecordField.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B42331FE-8A43-4CBE-9702-45F1BA5CB360")]
    public enum EST_FAAssetInventoryAssetLocation
    {
        
        staticentry_FAAssetInventoryAssetLocation_Blank = 1,
        
        staticentry_FAAssetInventoryAssetLocation_Location = 2,
        
        staticentry_FAAssetInventoryAssetLocation_Department = 3,
    }
    
    /// <summary>
    /// This enum is the union of the two enums above. Values 1 to 3 share names with
    /// EST_FAAssetInventoryAssetLocation, and 1 and 4 to 6 share names with
    /// EST_FAAssetInventoryAssetFields. Either type therefore converts into this one by a plain
    /// cast without changing names.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("EB2B9E0A-AE47-44E4-A5D3-F1B5B16F9A1B")]
    public enum EST_FAAssetInventoryRecordField
    {
        
        staticentry_FAAssetInventoryAssetRecFld_Blank = 1,
        
        staticentry_FAAssetInventoryAssetRecFld_Location = 2,
        
        staticentry_FAAssetInventoryAssetRecFld_Department = 3,
        
        staticentry_FAAssetInventoryAssetRecFld_AssetNumber = 4,
        
        staticentry_FAAssetInventoryAssetRecFld_AssetID = 5,
        
        staticentry_FAAssetInventoryAssetRecFld_SerialNumber = 6,
    }
    
    /// <summary>
    /// TransactionDate is 1, PeriodEndDate is 2 and PeriodStartDate is 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E89D1007-D181-49CC-8844-E792F949C5D0")]
    public enum EST_FACalcDeprPostDate
    {
        
        staticentry_FACalcDeprPostDate_TransactionDate = 1,
        
        staticentry_FACalcDeprPostDate_PeriodEndDate = 2,
        
        staticentry_FACalcDeprPostDate_PeriodStartDate = 3,
    }
    
    /// <summary>
    /// PeriodEndDate and PeriodStartDate are 1 and 2 here, but 2 and 3 in EST_FACalcDeprPostDate. A
    /// plain cast between the two types changes the meaning; for example, PeriodEndDate (1) here
    /// becomes TransactionDate there.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5BF90042-5324-4370-AA47-A445026B2EA0")]
    public enum EST_FACalcDeprTranDate
    {
        
        staticentry_FACalcDeprTranDate_PeriodEndDate = 1,
        
        staticentry_FACalcDeprTranDate_PeriodStartDate = 2,
    }
    
    /// <summary>
    /// The four rates are numbered 1 to 4. The digits in a member name are not its value, so
    /// FAConventionRate_150 is 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D3A2284E-92A7-453D-9593-B880E765C340")]
    public enum EST_FAConventionRates
    {
        
        staticentry_FAConventionRate_125 = 1,
        
        staticentry_FAConventionRate_150 = 2,
        
        staticentry_FAConventionRate_175 = 3,
        
        staticentry_FAConventionRate_200 = 4,
    }
    
    /// <summary>
    /// The seven conventions are numbered 1 to 7 with no gaps.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F2E09B7C-192C-44EB-82C4-32EE6DE6EDFB")]
    public enum EST_FAConventions
    {
        
        staticentry_FAConvention_HalfYear = 1,
        
        staticentry_FAConvention_MidQuarter = 2,
        
        staticentry_FAConvention_MidMonth = 3,
        
        staticentry_FAConvention_FullYear = 4,
        
        staticentry_FAConvention_ZeroInFirstYear = 5,
        
        staticentry_FAConvention_FullMonth = 6,
        
        staticentry_FAConvention_ZeroInFirstMonth = 7,
    }
    
    /// <summary>
    /// The eleven methods are numbered 1 to 11. DoNotDepreciate is 10 and Custom is 11, and neither
    /// is 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("384A99F6-4EF0-4678-8062-8D7DAC416361")]
    public enum EST_FADepreciationMethods
    {
        
        staticentry_FADepreciationMethod_MACRS = 1,
        
        staticentry_FADepreciationMethod_MACRSADS = 2,
        
        staticentry_FADepreciationMethod_MACRS150 = 3,
        
        staticentry_FADepreciationMethod_ACRS = 4,
        
        staticentry_FADepreciationMethod_AlternateACRS = 5,
        
        staticentry_FADepreciationMethod_StraightLine = 6,
        
        staticentry_FADepreciationMethod_SumOfYearsDigits = 7,
        
        staticentry_FADepreciationMethod_DecliningBalance = 8,
        
        staticentry_FADepreciationMethod_DefinedAmounts = 9,
        
        staticentry_FADepreciationMethod_DoNotDepreciate = 10,
        
        staticentry_FADepreciationMethod_Custom = 11,
    }
    
    /// <summary>
    /// Asset is 1 and Transaction is 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4927C4F3-CF29-41BA-8CA6-B4BCE8329FED")]
    public enum EST_FAExportTypes
    {
        
        staticentry_FAExportTypes_Asset = 1,
        
        staticentry_FAExportTypes_Transaction = 2,
    }
    
    /// <summary>
    /// The seven reference kinds are numbered 1 to 7, from Acquisition through Disposal.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("CFC79224-24BE-48AD-ABE3-6425EA812E92")]
    public enum EST_FAJournalRefType
    {
        
        staticentry_FAJournalRefType_Acquisition = 1,
        
        staticentry_FAJournalRefType_Improvement = 2,
        
        staticentry_FAJournalRefType_AccumDepr = 3,
        
        staticentry_FAJournalRefType_PeriodDepr = 4,
        
        staticentry_FAJournalRefType_YTDDepr = 5,
        
        staticentry_FAJournalRefType_AnnualDepr = 6,
        
        staticentry_FAJournalRefType_Disposal = 7,
    }
    
    /// <summary>
    /// The digits in a member name are not its value: 03YearProperty is 1 and 19YearProperty is 7.
    /// The value is only a position in this list.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E95E2E47-DCCA-42D6-AF1F-EC79FAB15CCF")]
    public enum EST_FAPropertyClass
    {
        
        staticentry_FAPropertyClass_03YearProperty = 1,
        
        staticentry_FAPropertyClass_05YearProperty = 2,
        
        staticentry_FAPropertyClass_10YearProperty = 3,
        
        staticentry_FAPropertyClass_15YearProperty = 4,
        
        staticentry_FAPropertyClass_LowIncomeHousing = 5,
        
        staticentry_FAPropertyClass_18YearProperty = 6,
        
        staticentry_FAPropertyClass_19YearProperty = 7,
    }
    
    /// <summary>
    /// The fourteen handling kinds are numbered 1 to 14 with no gaps. Each value selects one kind
    /// of special treatment for a field.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A9F12023-F42C-418F-9610-2456F4CA1AC4")]
    public enum EST_FASTFieldSpecialHandleType
    {
        
        staticentry_FASTFieldSpecialHandleType_PostStatus = 1,
        
        staticentry_FASTFieldSpecialHandleType_APInvoiceStatus = 2,
        
        staticentry_FASTFieldSpecialHandleType_APState = 3,
        
        staticentry_FASTFieldSpecialHandleType_BankAccount = 4,
        
        staticentry_FASTFieldSpecialHandleType_Interfund = 5,
        
        staticentry_FASTFieldSpecialHandleType_RecordRelatedAddress = 6,
        
        staticentry_FASTFieldSpecialHandleType_AttributeType = 7,
        
        staticentry_FASTFieldSpecialHandleType_AttributeDesc = 8,
        
        staticentry_FASTFieldSpecialHandleType_PaymentMethod = 9,
        
        staticentry_FASTFieldSpecialHandleType_SalesTax = 10,
        
        staticentry_FASTFieldSpecialHandleType_AttributeDate = 11,
        
        staticentry_FASTFieldSpecialHandleType_AttributeComment = 12,
        
        staticentry_FASTFieldSpecialHandleType_CalculateAmount = 13,
        
        staticentry_FASTFieldSpecialHandleType_CalculateDiscount = 14,
    }
    
    /// <summary>
    /// APInvoice, SBPayment and SBCharge are 1 to 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("BA404C5A-0A3E-482D-9D79-0C452A5908C3")]
    public enum EST_FASTRecordTypes
    {
        
        staticentry_FASTRecordType_APInvoice = 1,
        
        staticentry_FASTRecordType_SBPayment = 2,
        
        staticentry_FASTRecordType_SBCharge = 3,
    }
    
    /// <summary>
    /// Distribution is 1 and 1099Distribution is 2. The digits in the second name are not its
    /// value.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("07650006-39F9-4003-BC75-392ABEA91E3A")]
    public enum EST_FASTSpecialHandleType
    {
        
        staticentry_FASTSpecialHandleType_Distribution = 1,
        
        staticentry_FASTSpecialHandleType_1099Distribution = 2,
    }
}
