/*
 * Declares the managed view of a COM interface whose methods are implemented by an external COM
 * object, so .NET code can call that object's lookup, combo-loading and update methods with
 * ordinary typed calls. No method bodies live here; the runtime builds the calls and converts
 * every argument and return value between .NET and COM types. Callers get an instance by casting a
 * COM object that supports this interface's IID. Many methods return extra results through ref
 * parameters marked In/Out, and many fill UI combos or grids that are passed in as IDispatch
 * references. Failing COM calls surface to managed callers as exceptions, because no method opts
 * out of HRESULT translation.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;
    using System.Security;
    using System.Security.Permissions;

    /// <summary>
    /// The Guid is the interface IID checked by QueryInterface when a COM object is cast to this
    /// type, so it must match the registered interface exactly. The TypeLibType value combines the
    /// dual, non-extensible and dispatchable flags. Because the interface is dual, early-bound
    /// calls use vtable slots in declaration order after the IDispatch slots, while late-bound
    /// callers use the DispIds. Reordering, inserting or removing declarations shifts every later
    /// slot and breaks early-bound calls.
    /// </summary>
    [ComImport, Guid("9BD99FB7-F8D7-4F48-9A21-064D6100568F"), TypeLibType((short) 0x10c0)]
    public interface IBBEA2
    {
        /// <summary>
        /// An object return is marshaled from a VARIANT, so its runtime type depends on what the
        /// COM implementation places in it and callers must test or cast it.
        /// </summary>
        [DispId(0x68030001)]
        object CourseRestrictionStartTermsInOrder([In] int lEA7CoursesID, [In] int lEA7SessionsID);
        [DispId(0x68030002)]
        void EA7UpdateTermCycleDaysMap([In] int lEA7SessionsID);
        [DispId(0x68030003)]
        int GetTermIDFromClassTermID([In] int lClassTermID);
        /// <summary>
        /// bool parameters and returns on a COM interface marshal as VARIANT_BOOL by default, so
        /// true travels as -1 and false as 0 on the COM side.
        /// </summary>
        [DispId(0x68030004)]
        bool MarkingColumnIsValidForSkill([In] int lEA7StudentcoursesID, [In] int lEA7MarkingColumnsID, [In] int lEA7CourseGradingSkillsID, [In] bool bCheckCourseGradingInfo);
        [DispId(0x68030005)]
        bool StudentHasEnrolledCourses([In] int lEA7StudentID);
        [DispId(0x68030006)]
        bool StudentHasGrades([In] int lEA7StudentID);
        /// <summary>
        /// sUserDefinedID is passed by value, so even with In and Out declared the caller's
        /// variable is never reassigned. When omitted from C# it arrives as null.
        /// </summary>
        [DispId(0x68030007)]
        string GetApplicantInfo([In] int lApplicantID, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] string sUserDefinedID);
        /// <summary>
        /// The int argument travels as a 32-bit COM long. The result is a VARIANT whose content is
        /// decided by the implementation.
        /// </summary>
        [DispId(0x68030008)]
        object GetIntegrationMappingFields([In] int lType);
        /// <summary>
        /// The SetupTempConflictChecking, GetTempConflicts, UpdateTempConflicts and
        /// CleanUpTempConflictChecking methods are declared as separate calls. Any ordering between
        /// them is enforced only by the COM implementation, not by anything in these declarations.
        /// </summary>
        [DispId(0x68030009)]
        void SetupTempConflictChecking([In] int lStudentID, [In] int lSessionID);
        [DispId(0x68030010)]
        object GetTempConflicts([In] int lTermID);
        [DispId(0x68030011)]
        void CleanUpTempConflictChecking();
        [DispId(0x68030012)]
        void UpdateTempConflicts([In] int lStudentCourseID, [In] int lClassTermID, [In] int lTermID, [In] int lSQLType);
        [DispId(0x68030013)]
        int GradeCommentMaxLength([In] int lEA7AcademicYearsID);
        [DispId(0x68030014)]
        bool CourseHasSkillRatingsForMarkingCol([In] int lEA7CourseGradingInfoSkillsID, [In] int lEA7MarkingColumnsID);
        /// <summary>
        /// DateTime parameters marshal as OLE DATE values, which are doubles counting days from 30
        /// December 1899. Because of that, very early dates and sub-millisecond precision do not
        /// round-trip.
        /// </summary>
        [DispId(0x68030015)]
        int GetTimeTableEntryByStartEndTime([In] int lSessionID, [In] int lCycleDaysID, [In] DateTime dtStartTime, [In] DateTime dtEndTime, [In] int lLengthInPeriods);
        /// <summary>
        /// The grid is passed by reference as an IDispatch pointer, so the caller's object must
        /// support IDispatch and the callee may replace the reference the caller holds. lRow is
        /// optional; if C# callers omit it, 0 is passed.
        /// </summary>
        [DispId(0x68030016)]
        void LoadGridComboWithClasses([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lCourseID, [In] int lTermID, [In] int lStartTermID, [In] int lSessionID, [In] int lCol, [In, Optional] int lRow);
        [DispId(0x68030017)]
        void LoadLettersCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In, MarshalAs(UnmanagedType.BStr)] string sLetterTypes);
        [DispId(0x68030018)]
        string GetLetterDescription([In] int lID);
        [DispId(0x68030019)]
        int GetRequestsByTermAndStartTerm([In] int lCourseID, [In] int lTermID, [In] int lStartTerm, [In] bool bStartTermCount);
        [DispId(0x68030020)]
        object GetTermIDsForSession([In] int lSessionID);
        /// <summary>
        /// The enum argument is marshaled as its underlying integer value. RHS is sent as a BSTR,
        /// so a null string crosses as a null BSTR.
        /// </summary>
        [DispId(0x68030021)]
        int GetRecordIDFromFacultyID([In] EBBFKTranslationTypes lTranslationType, [In, MarshalAs(UnmanagedType.BStr)] string RHS);
        [DispId(0x68030022)]
        string GetFacultyIDFromRecord([In] int lID);
        [DispId(0x68030023)]
        bool LetterIsActive([In] int lID);
        [DispId(0x68030024)]
        string GetStudentAdvisor([In] int lStudentID);
        /// <summary>
        /// This DispId breaks the 0x6803xxxx pattern used by its neighbours. Late-bound callers
        /// must use this exact value, while early-bound calls still go by declaration position.
        /// </summary>
        [DispId(0x60020018)]
        double GetTotalAccepted([In] int lID);
        [DispId(0x68030025)]
        double GetTotalGranted([In] int lID);
        [DispId(0x68030026)]
        double RemainingAmount([In] int lID);
        [DispId(0x68030027)]
        bool CourseRequestIsAlternate([In] int lEA7StudentsId, [In] int lEA7CoursesID);
        /// <summary>
        /// TypeLibFunc 0x40 is the hidden flag, so type-library browsers do not list this method,
        /// but it stays callable. sPassword is In/Out by reference, so a value written by the
        /// callee is copied back into the caller's string. lSystem is a ref enum whose default
        /// applies when a COM-aware C# caller omits it.
        /// </summary>
        [DispId(0x68030028), TypeLibFunc((short) 0x40)]
        string WebUserNameP([In] int lEA7RecordsID, [In] bool bFAWeb, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPassword, [In, Optional, DefaultParameterValue(EEltelixSystems.bbEltelix_RO_System)] ref EEltelixSystems lSystem);
        /// <summary>
        /// oRequests is marshaled as a plain interface pointer of type IBBDataCollection rather
        /// than as IDispatch. Because it is passed by reference, the callee may hand back a
        /// different collection object.
        /// </summary>
        [DispId(0x68030029)]
        object GetConflicts([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataCollection oRequests, [In] int lStudentID, [In] int lSessionID);
        [DispId(0x68030030)]
        object GetGradeAndRatedMarkingColumnsForClass([In] int lEA7ClassesID, [In] bool bExcludeViewOnly);
        /// <summary>
        /// sDescription is by reference but declared only as In, so it is copied to the callee and
        /// any change the callee makes is not copied back. bViewOnly is In/Out and optional, so
        /// callers can omit it or read the value it returns.
        /// </summary>
        [DispId(0x68030031)]
        int GetMarkingColumnFromSessionAndDescription([In] int lEA7SessionsID, [In, MarshalAs(UnmanagedType.BStr)] ref string sDescription, [In, Out, Optional] ref bool bViewOnly);
        /// <summary>
        /// Only In is declared on this ref BSTR, so the caller's sDate string is not updated by the
        /// call.
        /// </summary>
        [DispId(0x68030032)]
        bool IsFuzzyDate([In, MarshalAs(UnmanagedType.BStr)] ref string sDate);
        [DispId(0x68030033)]
        void LoadLettersComboIncludeLetter([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In, MarshalAs(UnmanagedType.BStr)] string sLetterTypes, [In] int lIncludeThisLetterID);
        [DispId(0x68030034)]
        int GetAddressIDFromAddressLinkID([In] int lAddressLinkID);
        [DispId(0x68030035)]
        int GetLunchIDfromClassTermsID([In] int lClassTermsID);
        [DispId(0x68030036)]
        void LoadLunchesCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] int lSessionID, [In] int lTermsid, [In] int lGradeLevel);
        [DispId(0x68030037)]
        int GetClassSize([In] int lEA7ClassTermID, [In] int lEA7TermsID, [In] int lEnrollmentStatus);
        /// <summary>
        /// The three optional ref parameters act as extra outputs. C# callers of COM interfaces may
        /// omit ref arguments, and the compiler then passes temporaries holding 0 and default
        /// DateTime values.
        /// </summary>
        [DispId(0x68030038)]
        int GetFirstCycleDaysID([In] int lClassTermsID, [In, Out, Optional] ref int lPeriod, [In, Out, Optional] ref System.DateTime dStart, [In, Out, Optional] ref System.DateTime dEnd);
        [DispId(0x68030039)]
        bool CourseHasAllowHistoricalEntry([In] int lSessionID, [In] int lCourseID);
        [DispId(0x68030040)]
        void LoadTermsComboForLunches([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] int lSchoolID, [In] int lSessionID);
        [DispId(0x68030041)]
        int GetClassTermsIDForLunch([In] int lTermsid, [In] int lLunchesID);
        [DispId(0x68030042)]
        int GetClassesIDFromClassTermsID([In] int lClassTermsID);
        [DispId(0x68030043)]
        bool IsStudentCourseEnrolled([In] int lStudentCourseID);
        [DispId(0x68030044)]
        bool IsStudentCourseAlternateEnrolled([In] int lStudentCourseID);
        [DispId(0x68030045)]
        bool IsCourseValidForSession([In] int lCourseID, [In] int lSessionID);
        /// <summary>
        /// bForStartTerm is marshaled as VARIANT_BOOL like every other bool here. The other three
        /// IDs cross as 32-bit integers.
        /// </summary>
        [DispId(0x68030046)]
        int GetCourseClassCountForTerm([In] int lCourseID, [In] int lTermID, [In] int lStartTermID, [In] bool bForStartTerm);
        [DispId(0x68030047)]
        object GetGradeAndRatedMarkingColumnsForClassBase1([In] int lEA7ClassesID, [In] bool bExcludeViewOnly);
        [DispId(0x68030048)]
        int GetFacultyIDFromUserId([In, MarshalAs(UnmanagedType.BStr)] string sFacultyUserId);
        [DispId(0x68030049)]
        string GetPeriodForClass([In] int lEA7CLASSTERMMEETINGSID, [In] int lEA7CycleDaysID);
        [DispId(0x68030050)]
        int GetFirstCycleDaysIDOfLunch([In] int lClassTermsID, [In, Out, Optional] ref int lPeriod, [In, Out, Optional] ref System.DateTime dStart, [In, Out, Optional] ref System.DateTime dEnd);
        /// <summary>
        /// Both strings are ref but In only, so their contents are sent to the callee and nothing
        /// is copied back.
        /// </summary>
        [DispId(0x68030051)]
        int GetSkillID([In, MarshalAs(UnmanagedType.BStr)] ref string sSkillDescription, [In, MarshalAs(UnmanagedType.BStr)] ref string sCategoryName);
        [DispId(0x68030052)]
        int GetStudentEnrollmentType([In] int lEA7StudentsId, [In] int lEA7CoursesID, [In] int lEA7SessionsID);
        [DispId(0x68030053)]
        void ProcessStudentDegrees();
        [DispId(0x68030054)]
        int GetSkillCategory([In] int lSkillID);
        [DispId(0x68030055)]
        int GetEnrollmentTypeFromStudentCourseID([In] int lEA7StudentcoursesID);
        [DispId(0x68030056)]
        void LoadGridComboWithClassificationByYearAndSession([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lCol, [In] int lYear, [In] int lSession);
        /// <summary>
        /// If C# callers omit the optional arguments, they receive these values: bUsingNumeric
        /// true, lGPAID 0 and lEnrollmentType 1. bUseInCourseAverage is an In/Out ref, so the
        /// callee can report a flag back to the caller.
        /// </summary>
        [DispId(0x68030057)]
        int TTEntriesGetTranslationEntryID([In] int lEA7TranslationsID, [In] double dValue, [In, Optional, DefaultParameterValue(true)] bool bUsingNumeric, [In, Optional] int lGPAID, [In, Optional, DefaultParameterValue(1)] int lEnrollmentType, [In, Out, Optional] ref bool bUseInCourseAverage);
        /// <summary>
        /// The optional In/Out refs bUseInGPACalcs, bUntranslatable and dNumberGrade let one call
        /// return several values besides the double result. For example, omitting all optional
        /// arguments sends bUsingNumeric true, lEnrollmentType 1 and bUseInGPACalcs false.
        /// </summary>
        [DispId(0x68030058)]
        double TTEntriesGetGPAEquivalent([In] int lEA7TranslationsID, [In] int lGPAID, [In] double dValue, [In, Optional, DefaultParameterValue(true)] bool bUsingNumeric, [In, Optional, DefaultParameterValue(1)] int lEnrollmentType, [In, Out, Optional, DefaultParameterValue(false)] ref bool bUseInGPACalcs, [In, Out, Optional] ref bool bUntranslatable, [In, Out, Optional] ref double dNumberGrade);
        /// <summary>
        /// Every parameter defaults to 0, so the method can be called with no arguments. Each 0 is
        /// passed to the implementation as an ordinary value.
        /// </summary>
        [DispId(0x68030059)]
        void UpdateStudentClassifications([In, Optional, DefaultParameterValue(0)] int lEA7StudentsId, [In, Optional, DefaultParameterValue(0)] int lEA7SessionsID, [In, Optional, DefaultParameterValue(0)] int lEA7ClassificationsID, [In, Optional, DefaultParameterValue(0)] int lEA7CoursesID);
        [DispId(0x68030060)]
        int TTEntriesGetTranslationEntryGradeTypeFromEntryID([In] int lEA7TranslationEntryID);
        /// <summary>
        /// Unlike the other letter loaders, this method takes no combo object and returns its
        /// result as a VARIANT.
        /// </summary>
        [DispId(0x68030061)]
        object LoadLettersComboForMailMerge([In, MarshalAs(UnmanagedType.BStr)] string sLetterTypes);
        [DispId(0x68030062)]
        string CoursesGetDepartmentString([In] int lEA7CoursesID);
        [DispId(0x68030063)]
        string CoursesGetTypeString([In] int lEA7CoursesID);
        /// <summary>
        /// lDegType is an enum passed by reference but In only. bUseShortDesc is an optional ref
        /// that defaults to false.
        /// </summary>
        [DispId(0x68030064)]
        void LoadComboWithActiveDegreesTE([In] ref EST_EAStudentDegreeType lDegType, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In, Optional, DefaultParameterValue(false)] ref bool bUseShortDesc);
        /// <summary>
        /// C# default values such as = false compile to Optional plus DefaultParameterValue
        /// metadata, so they behave like the attribute-based defaults used elsewhere in this
        /// interface.
        /// </summary>
        [DispId(0x68030065)]
        void LoadComboWithValidChildMajorsOptions([In] int lParentEA7DegreesID, [In] EST_EAMajorType lChildType, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] bool bUseShortDesc = false, [In] bool bUseEA7DegreesID = false, [In] bool bWithIndividualized = false, [In] bool bAttachDate = false);
        /// <summary>
        /// Both time strings are In/Out refs, so the caller's variables may be replaced with
        /// converted text. sEndTime may be omitted, in which case C# passes a temporary holding
        /// null.
        /// </summary>
        [DispId(0x68030066)]
        void TimeConversion([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sStartTime, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sEndTime);
        [DispId(0x68030067)]
        bool TrackSchedulingChanges([In] int lEA7SessionsID);
        [DispId(0x68030068)]
        bool IsPrimaryCourseRule([In] int lEA7CourseID);
        [DispId(0x68030069)]
        void MarkAllStudentsForDegreeRecalc();
        /// <summary>
        /// bTwoWay is an optional In/Out ref defaulting to false that the callee can set as a
        /// second result.
        /// </summary>
        [DispId(0x6803006A)]
        int GetPrimaryCourseForCourseRule([In] int lEA7CourseID, [In, Out, Optional, DefaultParameterValue(false)] ref bool bTwoWay);
        /// <summary>
        /// lEA7SecCourseID defaults to 0 when omitted, and 0 is passed through like any other ID.
        /// </summary>
        [DispId(0x6803006B)]
        string GetMultiCourseRuleCourseIDs([In] int lEA7PriCourseID, [In] int lEA7SecCourseID = 0);
        [DispId(0x6803006C)]
        bool IsPrimaryCourseRule2([In] int lEA7CourseID1, [In] int lEA7CourseID2);
        /// <summary>
        /// The return type is the IBBStandardCollection interface itself, not a VARIANT, so the
        /// result is already typed and can be used without a cast.
        /// </summary>
        [DispId(0x6803006D)]
        IBBStandardCollection GetDependentMultiCourseRules([In] int lEA7CourseID);
        /// <summary>
        /// sTerms is optional and passed by value as a BSTR; when omitted it is sent as null.
        /// </summary>
        [DispId(0x6803006E)]
        double GetCourseCreditsForSession([In] int lEA7CoursesID, [In] int lEA7SessionsID, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sTerms);
        [DispId(0x68030070)]
        bool AttendanceCodeAllowsDailyEntry([In] int lAttendanceCodeID);
        [DispId(0x68030071)]
        int GetEA7COURSESIDByEA7STUDENTCOURSESID([In] int lEA7StudentcoursesID);
        [DispId(0x68030072)]
        string GetStudentClassificationForDate([In] int lEA7StudentsId, [In] DateTime dtCurrentDate);
        [DispId(0x68030073)]
        bool RuleHasDifferentStartTerm([In] int lEA7SchedulingRulesID);
        /// <summary>
        /// Only sOrganizationName must be supplied. Every other ref may be omitted or used to read
        /// back values set by the callee, and the two trailing bools default to false.
        /// </summary>
        [DispId(0x68030074)]
        int GetOrganizationID([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sOrganizationName, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUserDefinedID, [In, Out, Optional] ref int lClassification, [In, Out, Optional] ref int lOrganizationType, [In, Out, Optional] ref bool bHasDups, [In, Optional] bool bUseUserDefinedID, [In, Optional] bool bUsePatternMatch);
        /// <summary>
        /// The ID is passed In/Out by reference, so after the call the caller's variable may hold a
        /// different value than before.
        /// </summary>
        [DispId(0x68030075)]
        bool TimeTablesInUse([In, Out] ref int lTimeTablesID);
        /// <summary>
        /// This method is also marked hidden. bIgnoreSBR is an optional ref whose default is false.
        /// </summary>
        [DispId(0x68030076), TypeLibFunc((short) 0x40)]
        void ProcessStudentDegreesEx([In, Optional, DefaultParameterValue(false)] ref bool bIgnoreSBR);
        [DispId(0x68030077)]
        void LoadEAHoldCodesGridCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lColumn, [In] bool bSkipRights = false, [In] bool bSkipBlank = false);
        [DispId(0x68030078)]
        string GetHoldCodeDefaultReason([In] int lEA7HoldCodeID);
        /// <summary>
        /// The seven optional In/Out refs after the three IDs act as out-values. Callers can omit
        /// any of them, or pass variables to collect the translation name, credits, flags, IDs and
        /// column text in a single call.
        /// </summary>
        [DispId(0x68030079)]
        int CourseGradingInfoGetTranslationTable([In] int lSessionID, [In] int lCourseID, [In] int lMarkingColumnID, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTranslationName, [In, Out, Optional] ref int lValuesAllowed, [In, Out, Optional] ref double dAttemptedCredits, [In, Out, Optional] ref bool bAward, [In, Out, Optional] ref int lEA7CourseAvgCalcsID, [In, Out, Optional] ref int lEA7CourseGradingInfoGradesID, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sColumnId);
        [DispId(0x68030080)]
        void LoadComboWithResidenceHalls([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] bool bIncludeInactive = false, [In] bool bClearCombo = false, [In] bool bAddBlankItem = false);
        /// <summary>
        /// The method returns a string and can also fill three optional refs. bResidenceInactive
        /// defaults to false when omitted.
        /// </summary>
        [DispId(0x68030081)]
        string GetResidenceIDByEA7RESIDENCESID([In] int lEA7ResidencesID, [In, Out, Optional] ref int lEA7ResidenceHallsID, [In, Out, Optional, DefaultParameterValue(false)] ref bool bResidenceInactive, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescription);
        /// <summary>
        /// sResidenceID is In/Out, so the caller's string may be rewritten by the callee.
        /// bMultipleFound is an optional ref the callee can set alongside the returned ID.
        /// </summary>
        [DispId(0x68030082)]
        int GetEA7RESIDENCEIDbyResidenceID([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sResidenceID, [In, Out, Optional] ref int lEA7ResidenceHallsID, [In, Out, Optional] ref bool bMultipleFound, [In, Out, Optional, DefaultParameterValue(false)] ref bool bResidenceInactive);
        /// <summary>
        /// The two collections are optional In/Out interface pointers, so callers can pass null or
        /// omit them, or pass variables the callee can fill or replace. sReturnMsg is an In/Out
        /// BSTR, so text the callee writes is copied back into the caller's variable.
        /// </summary>
        [DispId(0x68030083)]
        int GetCurrentHoldsForStudent([In] int lEA7StudentsId, [In] EST_EAHoldCodeRestriction lHoldToCheck, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBStandardCollection oReasons, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBStandardCollection oContacts, [In, Optional, DefaultParameterValue(false)] bool bCountOnly, [In, Optional, DefaultParameterValue(false)] bool bReturnMsg, [In, Optional, DefaultParameterValue(false)] bool bAddHeaderFooter, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string sStudentName, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sReturnMsg);
        [DispId(0x68030084)]
        void LoadGridComboWithResidenceHalls([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lCol, [In] bool bIncludeInactive = false, [In] bool bClearCombo = false, [In] bool bAddBlankItem = false);
        /// <summary>
        /// Every flag defaults to false. lIncludeThisSchoolID is an optional ref defaulting to 0.
        /// </summary>
        [DispId(0x68030085)]
        void LoadSchoolsBBBox([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBox, [In, Optional, DefaultParameterValue(false)] bool bRefresh, [In, Optional, DefaultParameterValue(false)] bool bSingleSchool, [In, Optional, DefaultParameterValue(false)] bool bIncludeOptionForAll, [In, Optional, DefaultParameterValue(false)] bool bClearCombo, [In, Optional, DefaultParameterValue(false)] bool bIncludeInactive, [In, Optional, DefaultParameterValue(0)] ref int lIncludeThisSchoolID);
        /// <summary>
        /// The return attribute makes the result marshal as an IDispatch pointer instead of a
        /// VARIANT, so it arrives as a COM object usable through late binding or a cast.
        /// </summary>
        [DispId(0x68030086)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetResidenceOccupantInfo([In] int lEA7ResidenceHallsID, [In] int lEA7SessionsID, [In] int lSchoolsID, [In] int lEA7ResidencesID);
        /// <summary>
        /// lEA7ResidencesID defaults to 0 when omitted.
        /// </summary>
        [DispId(0x68030087)]
        bool RAHasOtherRoomsForSession([In] int lEA7RecordsID, [In] int lEA7SessionsID, [In] int lEA7ResidenceHallsID, [In] int lEA7ResidencesID = 0);
        [DispId(0x68030088)]
        bool StudentGradeHasGradeChanges([In] int lEA7StudentGradesID);
        /// <summary>
        /// lGender is optional without an explicit default, so omitting it passes the enum's zero
        /// value.
        /// </summary>
        [DispId(0x68030089)]
        bool IsSingleGender([In, Optional] EST_EAGender lGender);
        /// <summary>
        /// DefaultParameterValue on ref parameters supplies the starting values (0, an empty string
        /// and false) when callers omit them. Any value the callee writes is copied back only when
        /// the caller passes its own variable.
        /// </summary>
        [DispId(0x6803008A)]
        int ResidenceLifeIDForStudentAndSession([In] int lEA7StudentsId, [In] int lEA7SessionsID, [In, Out, Optional, DefaultParameterValue(0)] ref int lEA7ResidencesID, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sResidenceName, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPrivateRoom);
        [DispId(0x6803008B)]
        string ResidenceHallFromEA7ResidenceHallsID([In] int lEA7ResidenceHallsID, [In, Out, Optional, DefaultParameterValue(false)] ref bool bHallInactive);
        /// <summary>
        /// lResidentsCount is an In/Out ref that can return a count alongside the bool result.
        /// lEA7SessionsID defaults to 0.
        /// </summary>
        [DispId(0x6803008C)]
        bool ResidenceInUse([In] int lEA7ResidencesID, [In, Optional, DefaultParameterValue(0)] int lEA7SessionsID, [In, Out, Optional, DefaultParameterValue(0)] ref int lResidentsCount);
        [DispId(0x6803008D)]
        bool RoommateReciprocalRequestExists([In] int lAppEA7RecordsID, [In] int lRoommateEA7RecordsID, [In, Out, Optional, DefaultParameterValue(0)] ref int lEA7ApplicantRoommatesID);
        [DispId(0x6803008E)]
        bool MultipleClassNamesExist([In] int lCourseID, [In] int lYearID, [In, Optional] int lTermID);
        [DispId(0x6803008F)]
        string GetClassNamesFromStudentCourse([In] int lStudentCourseID, [In, Optional] int lTermID);
        [DispId(0x68030090)]
        string GetClassNameFromClassTerm([In] int lClassTermID);
        /// <summary>
        /// Every ref parameter is optional and In/Out, so a caller passes whichever identifiers it
        /// has and reads back any that the callee fills in. bSkipTEJoins is a plain In flag
        /// defaulting to false.
        /// </summary>
        [DispId(0x68030091)]
        void SchoolYearSessionForEA7SessionsIDOrTEIDs([In, Out, Optional, DefaultParameterValue(0)] ref int lSchoolsID, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sSchoolName, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sSchoolDescription, [In, Out, Optional, DefaultParameterValue(0)] ref int lEA7AcademicYearsID, [In, Out, Optional, DefaultParameterValue(0)] ref int lYearTEID, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sYearName, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sYearDescription, [In, Out, Optional, DefaultParameterValue(0)] ref int lEA7SessionsID, [In, Out, Optional, DefaultParameterValue(0)] ref int lSessionTEID, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sSessionName, [In] bool bSkipTEJoins = false);
        [DispId(0x68030092)]
        string GetClassTermMeetingsText([In] int lEA7ClassTermsID);
        [DispId(0x68030093)]
        int GetEA7ResidenceHallsIDFromHallName([In, MarshalAs(UnmanagedType.BStr)] ref string sResidenceName, [In, Out, Optional, DefaultParameterValue(false)] ref bool bHallInactive);
        [DispId(0x68030094)]
        int GetEA7ResidencesIDFromEA7RoomsID([In] int lEA7RoomsID);
        /// <summary>
        /// sStudentStatus is passed by value as a BSTR and only the bool result comes back.
        /// </summary>
        [DispId(0x68030095)]
        bool CheckResLifeStatusBusinessRule([In, MarshalAs(UnmanagedType.BStr)] string sStudentStatus);
        [DispId(0x68030096)]
        void UpdateRAInOtherRoomsForSession([In] int lNewRAID, [In] int lOldRAID, [In] int lEA7SessionsID, [In] int lEA7ResidenceHallsID, [In] int lEA7ResidencesID = 0);
        [DispId(0x68030097)]
        string GetClassSectionNameStringFromClassID([In] int lEA7ClassesID, [In, Optional] bool bAnyTerm);
        [DispId(0x68030098)]
        int GetEA7RESIDENCEHALLSIDFromEA7RESIDENCESID([In] int lEA7ResidencesID);
        [DispId(0x68030099)]
        bool RecordIsHeadResidentOrResidenceAssistant([In] int lEA7RecordsID, [In, Optional] int lEA7SessionsID);
        /// <summary>
        /// The SQLAgent methods take no arguments, or only an optional ref in
        /// SQLAgentDegAuditScript. Each one returns or acts only through the COM implementation,
        /// and any required call order among them is not expressed here.
        /// </summary>
        [DispId(0x6803009A)]
        int SQLAgentDegAuditJobRunning();
        [DispId(0x6803009B)]
        bool SQLAgentDegAuditCanSetup();
        [DispId(0x6803009C)]
        bool SQLAgentDegAuditSetup();
        /// <summary>
        /// bAdmin defaults to true and is In/Out, so the callee may change the caller's variable.
        /// </summary>
        [DispId(0x6803009D)]
        string SQLAgentDegAuditScript([In, Out, Optional, DefaultParameterValue(true)] ref bool bAdmin);
        [DispId(0x6803009E)]
        bool SQLAgentDegAuditRun();
        [DispId(0x6803009F)]
        bool SQLAgentServerHasAgent();
        [DispId(0x680300A0)]
        bool SQLAgentRunning();
        [DispId(0x680300A1)]
        void SQLAgentDegAuditDisable();
        /// <summary>
        /// sStudentWhere defaults to an empty string when omitted and is sent as a BSTR.
        /// </summary>
        [DispId(0x680300A2)]
        void ProcessStudentDegreesImmediate([In, MarshalAs(UnmanagedType.BStr)] string sStudentWhere = "");
        /// <summary>
        /// StudentData is marshaled as a VARIANT because of UnmanagedType.Struct, and it is passed
        /// by reference so the callee can replace it. The value it holds after the call depends on
        /// the implementation.
        /// </summary>
        [DispId(0x680300A3)]
        void GetStudentNames([In] int lNumStudents, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object StudentData);
        /// <summary>
        /// sFacultyIDList is an optional In/Out BSTR that can carry a second string back.
        /// bSortByCycleDay defaults to false.
        /// </summary>
        [DispId(0x680300A4)]
        string GetTeacherListByClassWithSort([In] int lClassID, [In, Optional] int lTermID, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sFacultyIDList, [In] bool bSortByCycleDay = false);
        [DispId(0x680300A5)]
        string GetRoomListByClassWithSort([In] int lClassID, [In, Optional] int lTermID, [In] bool bSortByCycleDay = false);
        /// <summary>
        /// sDate is optional and passed by value, so null is sent when it is omitted.
        /// </summary>
        [DispId(0x680300A6)]
        string GetBestTestScore([In] int lEA7RecordsID, [In] int lTestType, [In] int lSubtest, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sDate);
        [DispId(0x680300A7)]
        bool IsFacultyLinkedToUserRecord([In] int lEA7RecordsID);
        [DispId(0x680300A8)]
        string GetResidencePhoneNumber([In] int lEA7ResidencesID);
        [DispId(0x680300A9)]
        int GetTranslatedEnrollmentType([In] int lEnrollmentTypeTEID);
        /// <summary>
        /// bIncludeInactive defaults to false. The combo reference may be replaced by the callee,
        /// as with the other loaders that take a ref IDispatch.
        /// </summary>
        [DispId(0x680300AC)]
        void LoadYearCombo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] int lSchoolID, [In] bool bIncludeInactive = false);
        [DispId(0x680300AD)]
        void LoadGridComboWithStudentClasses([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lEA7StudentsId, [In] int lEA7SessionsID, [In] int lCol, [In, Optional] int lRow);
        [DispId(0x680300AE)]
        bool GradeReviewersSelected();
        [DispId(0x680300AF)]
        int GetAcademicYearFromSession([In] int lSessionID);
        [DispId(0x680300BA)]
        bool GradeReviewerSelectedForSchool([In] int lSchoolID);
        [DispId(0x680300BB)]
        object GetApplicantInfoFromNameCityState([In, MarshalAs(UnmanagedType.BStr)] string sFirstName, [In, MarshalAs(UnmanagedType.BStr)] string sLastName, [In, MarshalAs(UnmanagedType.BStr)] string sAddressType, [In, MarshalAs(UnmanagedType.BStr)] string sCity, [In, MarshalAs(UnmanagedType.BStr)] string sState);
        [DispId(0x680300BC)]
        int GetEA7TracksIDFromDescription([In, MarshalAs(UnmanagedType.BStr)] string sTrackDesc, [In] int lSchoolsID);
        [DispId(0x680300BD)]
        object GetApplicantInfoFromNameCityStateCountry([In, MarshalAs(UnmanagedType.BStr)] string sFirstName, [In, MarshalAs(UnmanagedType.BStr)] string sLastName, [In, MarshalAs(UnmanagedType.BStr)] string sAddressType, [In, MarshalAs(UnmanagedType.BStr)] string sCity, [In, MarshalAs(UnmanagedType.BStr)] string sState, [In, MarshalAs(UnmanagedType.BStr)] string sCountry);
        /// <summary>
        /// lEA7StudentsId defaults to -1, not 0, when omitted. That value is sent to the
        /// implementation unchanged.
        /// </summary>
        [DispId(0x680300BE)]
        int GetClassNumberWaitlistedByStatus([In] int lEA7ClassTermID, [In] int lEA7TermsID, [In] int lWaitlistStatus, [In] int lEA7StudentsId = -1);
        /// <summary>
        /// The DateTime result comes back from an OLE DATE. bDateDefined is an In/Out ref, so
        /// callers should read it after the call rather than relying on the returned date alone.
        /// </summary>
        [DispId(0x680300BF)]
        DateTime GetTermEndWaitListDate([In] int lTermsid, [In, Out] ref bool bDateDefined);
        /// <summary>
        /// Although the method name refers to a combo, the first parameter is named oGrid and, like
        /// the grid loaders, takes a column and an optional row, with lRow passed as 0 when
        /// omitted.
        /// </summary>
        [DispId(0x680300C0)]
        void LoadComboWithWaitlistClasses([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGrid, [In] int lEA7CoursesID, [In] int lEA7SessionsID, [In] int lCol, [In, Optional] int lRow);
        [DispId(0x680300C1)]
        int GetClassNumberEnrolled([In] int lEA7ClassTermID, [In] int lEA7TermsID, [In] int lEnrollmentStatus);
        [DispId(0x680300C2)]
        void LoadComboWithStudentClasses([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] int lEA7StudentsId, [In] int lSchoolID, [In] int lYearID, [In] int lSessionID);
        /// <summary>
        /// lParentRecordType is an optional In/Out ref that can return a second value next to the
        /// returned ID.
        /// </summary>
        [DispId(0x680300C3)]
        int GetParentIDFromAddressLinkID([In] int lAddressLinkID, [In, Out, Optional] ref int lParentRecordType);
        [DispId(0x680300C4)]
        string GetAddressTypeFromAddressLinkID([In] int lAddressLinkID);
        [DispId(0x680300C5)]
        bool MultipleStartTermsExist([In] int lCourseID, [In] int lEA7SessionsID);
        [DispId(0x680300C6)]
        bool CourseWaitlistedStudentsExist([In] int lEA7CourseID);
        [DispId(0x680300C7)]
        bool SchoolHasGradeLevel([In] int lSchoolsID, [In] int lTEGradeLevel);
        /// <summary>
        /// bLoadTE defaults to true while the other trailing flags default to false. bUseShortDesc
        /// is an optional ref and lDegType is an In-only ref enum.
        /// </summary>
        [DispId(0x680300C8)]
        void LoadComboWithActiveDegrees([In] ref EST_EAStudentDegreeType lDegType, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In, Optional, DefaultParameterValue(false)] ref bool bUseShortDesc, [In] bool bWithIndividualized = false, [In] bool bAttachDate = false, [In] bool bLoadTE = true);
        [DispId(0x680300C9)]
        string GetDegreeDateRangeText([In, MarshalAs(UnmanagedType.BStr)] string sFromDate, [In, MarshalAs(UnmanagedType.BStr)] string sToDate);
        /// <summary>
        /// bClearCombo defaults to true, so unless the caller passes false it is sent as true. The
        /// remaining flags default to false.
        /// </summary>
        [DispId(0x680300CA)]
        void LoadTranslationGradesComboEx([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] bool bClearCombo = true, [In] bool bIncludeBlank = false, [In] bool bIncludeInactive = false, [In] bool bEntriesExistInAll = false, [In] bool bOmitAuditGrades = false);
    }
}
