/*
 * Declares COM-visible enumerations that give integer codes to record fields, validation and
 * deletion rules, UI style bits and per-area setting choices; there is no executable code. Every
 * enum but one carries a Guid attribute, so its identity in an exported COM type library stays
 * fixed from build to build. Nearly every enum sets its first member to 1 and lets later members
 * count up by one, so a default-initialized variable of one of these types holds 0, which matches
 * no named member. Because the values are positional, inserting or reordering a member renumbers
 * every member after it.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("A4B87D9F-BDCD-44EF-B4B4-5AFB2E6CE518")]
	public enum ETRANSACTIONADJUSTMENTSFields
	{
		/// <summary>
		/// The explicit 1 anchors the sequence, and each later member is one more than the one
		/// before. ADJUSTMENTDATE is 2, PARENTID is 3, and so on down to NEWUNITPRICE at 27.
		/// </summary>
		TRANSACTIONADJUSTMENTS_fld_ADJUSTMENTSID = 1,
		TRANSACTIONADJUSTMENTS_fld_ADJUSTMENTDATE,
		TRANSACTIONADJUSTMENTS_fld_PARENTID,
		TRANSACTIONADJUSTMENTS_fld_NEWTRANSACTIONAMOUNT,
		TRANSACTIONADJUSTMENTS_fld_CURRENTTRANSACTIONAMOUNT,
		TRANSACTIONADJUSTMENTS_fld_POSTSTATUS,
		TRANSACTIONADJUSTMENTS_fld_POSTDATE,
		TRANSACTIONADJUSTMENTS_fld_REASON,
		TRANSACTIONADJUSTMENTS_fld_NOTES,
		TRANSACTIONADJUSTMENTS_fld_ENTEREDBYNAME,
		TRANSACTIONADJUSTMENTS_fld_ADDEDBYID,
		TRANSACTIONADJUSTMENTS_fld_DATEADDED,
		TRANSACTIONADJUSTMENTS_fld_LASTCHANGEDBYID,
		TRANSACTIONADJUSTMENTS_fld_DATECHANGED,
		TRANSACTIONADJUSTMENTS_fld_INTERFUNDSETS7ID,
		TRANSACTIONADJUSTMENTS_fld_ORIGINALPOSTDATE,
		TRANSACTIONADJUSTMENTS_fld_SYSTEMMASK,
		/// <summary>
		/// The value 0x40 is the TypeLibVarFlags hidden flag. It hides CREATEDBYPROCESS in the
		/// exported type library but does not affect its value, which stays 18 in the count.
		/// </summary>
		[TypeLibVar(0x40)]
		TRANSACTIONADJUSTMENTS_fld_CREATEDBYPROCESS,
		/// <summary>
		/// Counting continues past the hidden member, so QUANTITY is 19 and the following members
		/// run up to 27.
		/// </summary>
		TRANSACTIONADJUSTMENTS_fld_QUANTITY,
		TRANSACTIONADJUSTMENTS_fld_UNITPRICE,
		TRANSACTIONADJUSTMENTS_fld_CATEGORY,
		TRANSACTIONADJUSTMENTS_fld_TRADEDISCOUNTPERCENT,
		TRANSACTIONADJUSTMENTS_fld_UNITOFMEASURE,
		TRANSACTIONADJUSTMENTS_fld_QUANTITYDECIMALS,
		TRANSACTIONADJUSTMENTS_fld_PRICEDECIMALS,
		TRANSACTIONADJUSTMENTS_fld_NEWQUANTITY,
		TRANSACTIONADJUSTMENTS_fld_NEWUNITPRICE
	}
	[Guid("1C2B1A8F-E9AE-437E-8DD5-EB12D03D73DE")]
	public enum ETableEntryFields2
	{
		/// <summary>
		/// These values are set explicitly instead of counting up from 1. They are 14, 15 and 0x10,
		/// and 0x10 is 16, so the three members form a single consecutive run.
		/// </summary>
		TableEntry_fld_SHARED = 14,
		TableEntry_fld_INTEGRATIONID = 15,
		TableEntry_fld_INTEGRATIONDATECHANGED = 0x10
	}
	[Guid("6229345B-C4B7-4F57-8D56-B8796AF14859")]
	public enum ETableEntryShortLongDefault
	{
		/// <summary>
		/// UseShort is 1, UseLong is 2 and UseDefault is 3. No member has the value 0.
		/// </summary>
		ETableEntry_UseShort = 1,
		ETableEntry_UseLong,
		ETableEntry_UseDefault
	}
	[Guid("6A8F606B-E1DF-469C-B841-69EF373136E3")]
	public enum ETableEntryWarningRules
	{
		/// <summary>
		/// Warning rules have their own numbering. ChangeToNotShared is 1 and
		/// ChangeInUseStaticEntry is 2.
		/// </summary>
		TableEntry_WarnRul_ChangeToNotShared = 1,
		TableEntry_WarnRul_ChangeInUseStaticEntry
	}
	[Guid("DB5193CA-0A4A-4AD3-986C-7C41AB58ED63")]
	public enum ETransactionAdjustmentDeletionRules
	{
		/// <summary>
		/// A single-member enum. NotPosted is 1, and that is its only valid value.
		/// </summary>
		TransactionAdjustment_deleterul_NotPosted = 1
	}
	[Guid("DE76AD0B-B3AC-469D-8377-51D26D4DAFF6")]
	public enum ETransactionAdjustmentRules
	{
		/// <summary>
		/// ValidPostDate is 1, ValidInterfundSet is 2, ValidAmount is 3 and DistributionsChanged is
		/// 4. These numbers overlap the deletion and warning rule codes, so the enum type tells
		/// which rule a given number means.
		/// </summary>
		TransactionAdjustment_rul_ValidPostDate = 1,
		TransactionAdjustment_rul_ValidInterfundSet,
		TransactionAdjustment_rul_ValidAmount,
		TransactionAdjustment_rul_DistributionsChanged
	}
	[Guid("918284BA-203A-4CE8-9E09-857301A80D58")]
	public enum ETransactionAdjustmentWarningRules
	{
		TransactionAdjustment_warnrul_PostDateDoesNotMatchAdjustmentDate = 1
	}
	[Guid("EE87DB90-01FE-11D5-9349-00C04F231689")]
	public enum EUIStyle
	{
		/// <summary>
		/// Each member is a distinct power of two, from 1 up to 0x100 (256). Styles can therefore
		/// be combined with bitwise OR and tested with AND. For example, CHECKLIST | HEADING gives
		/// 9, and 9 &amp; UISTYLE_HEADING is nonzero. The enum has no Flags attribute, so a
		/// combined value formats as a number rather than as member names.
		/// </summary>
		UISTYLE_CHECKLIST = 1,
		UISTYLE_VEGRID = 2,
		UISTYLE_VAEDGRID = 4,
		UISTYLE_HEADING = 8,
		UISTYLE_DEPENDENTCHECKLIST = 0x10,
		UISTYLE_CUSTOM = 0x20,
		UISTYLE_REVERSEUILOGIC = 0x40,
		UISTYLE_SINGLECHECK = 0x80,
		UISTYLE_VVEVGRID = 0x100
	}
	[Guid("E5A4B188-D001-11D3-90B5-00C04F37AA48")]
	public enum EUSERDeleteRules
	{
		/// <summary>
		/// NOTSUPERVISOR is 1, NOTCURRENTUSER is 2 and NOTAPPROVERINUSE is 3. The same integers
		/// appear in the user field and specific-rule enums, so a bare number is meaningful only
		/// together with its enum type.
		/// </summary>
		USER_rul_NOTSUPERVISOR = 1,
		USER_rul_NOTCURRENTUSER,
		USER_rul_NOTAPPROVERINUSE
	}
	[Guid("E5A4B189-D001-11D3-90B5-00C04F37AA48")]
	public enum EUSERFields
	{
		/// <summary>
		/// Fifty-five positional field codes. USER_ID is 1, PASSWORD is 3, and the count ends with
		/// BBNCCLIENTUSERSID at 55. Adding a member anywhere except the end shifts every code after
		/// it.
		/// </summary>
		USER_fld_USER_ID = 1,
		USER_fld_NAME,
		USER_fld_PASSWORD,
		USER_fld_HASSUPERVISORRIGHTS,
		USER_fld_CAN_CHANGE_OPTIONS,
		USER_fld_CODETABLE_LONG_DESC,
		USER_fld_SHOW_SAVE_MESSAGE,
		USER_fld_SHOW_TOOLTIPS,
		USER_fld_SHOW_SHELLICONS,
		USER_fld_SHELL_START_PAGE,
		USER_fld_SHOW_TIP_OF_DAY,
		USER_fld_WELCOME_SCREEN_BIT_MASK,
		USER_fld_FLY_COLOR,
		USER_fld_REQUIRED_FLD_COLOR,
		USER_fld_SHOW_PAGE_GRAPHICS,
		USER_fld_CHANGE_PASSWORD,
		USER_fld_CONFIRM_DUPS,
		USER_fld_DESCRIPTION,
		USER_fld_ENTER_KEY,
		USER_fld_GRAPH_TYPE,
		USER_fld_USESHORTFUNDDESC,
		USER_fld_USEAUTOCOMPLETE,
		USER_fld_WP_DATA_PATH,
		USER_fld_WP_NAME,
		USER_fld_WP_PATH,
		USER_fld_SPREADSHEET_DATA_PATH,
		USER_fld_SPREADSHEET_NAME,
		USER_fld_SPREADSHEET_PATH,
		USER_fld_EXPORT_DATA_PATH,
		USER_fld_PHONE_FORMAT,
		USER_fld_SPREADLOCKCOLOR,
		USER_fld_CURRENT_TIP,
		USER_fld_GLACCOUNTMASKOPTION,
		USER_fld_GLACCOUNTMASK,
		USER_fld_INACTIVE,
		USER_fld_ACCOUNTSECURITY,
		USER_fld_PROJECTSECURITY,
		USER_fld_OUTLOOK_NAME,
		USER_fld_RELEASENUMBER,
		USER_fld_VIEWONLY,
		USER_fld_SYSTEMUSEFLAG,
		USER_fld_UITYPE,
		USER_fld_ONLINEPRODUCTS,
		USER_fld_FACULTYID,
		USER_fld_FACULTYNAME,
		USER_fld_HASADMINRIGHTS,
		USER_fld_EMPLOYEESECURITY,
		USER_fld_HASFAWEBSUPERVISORRIGHTS,
		USER_fld_STUDENTSECURITY,
		USER_fld_APPLICANTSECURITY,
		USER_fld_USEWINDOWSAUTHENTICATION,
		USER_fld_USEEEFE7AUTHENTICATION,
		USER_fld_LOGON,
		USER_fld_SID,
		USER_fld_BBNCCLIENTUSERSID
	}
	[Guid("E5A4B187-D001-11D3-90B5-00C04F37AA48")]
	public enum EUSERSpecificRules
	{
		/// <summary>
		/// Twelve rule codes, from NAME_UNIQUE at 1 to ValidPassword at 12. The three
		/// authentication and SID rules at the end are 9, 10 and 11.
		/// </summary>
		USER_rul_NAME_UNIQUE = 1,
		USER_rul_VALID_USERNAMEVALID,
		USER_rul_VALID_BACKENDUSERNAME,
		USER_rul_VALID_ACCT_SECURITY,
		USER_rul_VALID_PROJ_SECURITY,
		USER_rul_VALID_EMP_SECURITY,
		USER_rul_VALID_STUD_SECURITY,
		USER_rul_VALID_APP_SECURITY,
		USER_rul_AuthenticationTypeValid,
		USER_rul_UniqueSID,
		USER_rul_ValidSID,
		USER_rul_ValidPassword
	}
	[Guid("DC1C167F-9FC0-4458-A92D-0FF6680B8B64")]
	public enum EUserFavoritesFields
	{
		/// <summary>
		/// The first member uses different letter case from the others but is still 1. The
		/// remaining members count up to LINKINFO at 13.
		/// </summary>
		UserFavorites_fld_UserFavoritesID = 1,
		USERFAVORITES_fld_USERSID,
		USERFAVORITES_fld_ACTION,
		USERFAVORITES_fld_DATAOBJECT,
		USERFAVORITES_fld_RECORDID,
		USERFAVORITES_fld_DESCRIPTION,
		USERFAVORITES_fld_SEQUENCE,
		USERFAVORITES_fld_DATEADDED,
		USERFAVORITES_fld_DATECHANGED,
		USERFAVORITES_fld_ADDEDBYID,
		USERFAVORITES_fld_LASTCHANGEDBYID,
		USERFAVORITES_fld_ALLUSERS,
		USERFAVORITES_fld_LINKINFO
	}
	[Guid("166D14D6-EE36-4E07-9F7A-31C0D0C6DBDC")]
	public enum EVAddSettings1099_Default
	{
		/// <summary>
		/// Each of the four address-setting enums has exactly one member with the value 1. A value
		/// of that type is therefore either 1 or an unnamed number.
		/// </summary>
		VAddSetting1099_Default_Default_Address_fo_1099s = 1
	}
	[Guid("8DA3F6D8-9E75-4BE8-94F4-85D64FA8AFD0")]
	public enum EVAddSettingsInvoice_Default
	{
		VAddSettingInvoice_Default_Default_Address_for_Invoices = 1
	}
	[Guid("F0D52F9C-EB43-44BA-952B-40A2F2DBFD96")]
	public enum EVAddSettingsPrimary
	{
		VAddSettingPrimary_Primary_Address = 1
	}
	[Guid("67EA6894-DF50-42B0-A3BB-BB7F958D65E0")]
	public enum EVAddSettingsPurchase_Order_Default
	{
		VAddSettingPurchase_Order_Default_Default_Address_for_Purchase_Orders = 1
	}
	[Guid("CE4F2235-AC51-4E63-BBDB-EB0A969B8881")]
	public enum EVBanksSettingsEFT_Status
	{
		/// <summary>
		/// EFT is 1, PreNote is 2 and Inactive is 3.
		/// </summary>
		VBanksSettingEFT_Status_EFT = 1,
		VBanksSettingEFT_Status_PreNote,
		VBanksSettingEFT_Status_Inactive
	}
	[Guid("20F92901-F12D-4D3C-83CB-EF0C0B83BD25")]
	public enum EVBanksSettingsType
	{
		/// <summary>
		/// Checking is 1, Savings is 2 and Other is 3.
		/// </summary>
		VBanksSettingType_Checking = 1,
		VBanksSettingType_Savings,
		VBanksSettingType_Other
	}
	[Guid("D52C6A41-B86C-48C7-8743-034EFF9C5A33")]
	public enum EVendorAddress_DefaultTypes
	{
		/// <summary>
		/// None is the explicit code 1, not 0. Primary, Invoice, PurchaseOrder and 1099 follow as 2
		/// through 5.
		/// </summary>
		eVADefault_None = 1,
		eVADefault_Primary,
		eVADefault_Invoice,
		eVADefault_PurchaseOrder,
		eVADefault_1099
	}
	[Guid("8FE06A9D-4E9E-40D8-B6D2-88493795A823")]
	public enum E_SBR_EA_APPLICANT_BaseAgeOnItems
	{
		/// <summary>
		/// SystemDate is 1, AcademicYear is 2 and SpecificDate is 3. The student enum further down
		/// uses the same numbers, but the two are separate types, so moving a value from one to the
		/// other needs a cast.
		/// </summary>
		E_SBR_EA_APPLICANT_SystemDate = 1,
		E_SBR_EA_APPLICANT_AcademicYear,
		E_SBR_EA_APPLICANT_SpecificDate
	}
	[Guid("B9375966-6C6D-412C-A98A-A826308CC682")]
	public enum E_SBR_EA_APPLICANT_DupeCheckActionItems
	{
		/// <summary>
		/// WarnUser is 1 and DoNotAllow is 2. The faculty, individual, organization and student
		/// duplicate-check enums use the same pair of numbers.
		/// </summary>
		E_SBR_EA_APPLICANT_WarnUser = 1,
		E_SBR_EA_APPLICANT_DoNotAllow
	}
	[Guid("EB7A3DA6-CCE8-4A24-9D0D-DAE5273FEBA3")]
	public enum E_SBR_EA_APPSTUDENT_DisplayClassOfUsing
	{
		E_SBR_EA_APPSTUDENT_DisplayClassOfUsingYYYY = 1,
		E_SBR_EA_APPSTUDENT_DisplayClassOfUsingYY
	}
	[Guid("A84D143F-E6FB-4F2C-880B-17CB06F49E8B")]
	public enum E_SBR_EA_ATTENDANCE_AttendanceTakenByItems
	{
		E_SBR_EA_ATTENDANCE_AttendanceTakenByItem_Homeroom = 1,
		E_SBR_EA_ATTENDANCE_AttendanceTakenByItem_Class
	}
	[Guid("CD216E3D-ABC8-42A5-9344-030FE260AA34")]
	public enum E_SBR_EA_ATTENDANCE_CalculationTypes
	{
		E_SBR_EA_ATTENDANCE_CalculationType_RelativeLength = 1,
		E_SBR_EA_ATTENDANCE_CalculationType_NumberOfClasses
	}
	[Guid("83091567-9838-4BF8-A827-EE6AC575070B")]
	public enum E_SBR_EA_ATTENDANCE_ClassForDayWarnItems
	{
		/// <summary>
		/// Warn is 1, AlwaysAllow is 2 and NeverAllow is 3, the same as the day-for-class enum that
		/// follows.
		/// </summary>
		E_SBR_EA_ATTENDANCE_ClassForDayWarnItem_Warn = 1,
		E_SBR_EA_ATTENDANCE_ClassForDayWarnItem_AlwaysAllow,
		E_SBR_EA_ATTENDANCE_ClassForDayWarnItem_NeverAllow
	}
	[Guid("2AF632CB-DE95-42F9-8D21-A93B12F9846D")]
	public enum E_SBR_EA_ATTENDANCE_DayForClassWarnItems
	{
		E_SBR_EA_ATTENDANCE_DayForClassWarnItem_Warn = 1,
		E_SBR_EA_ATTENDANCE_DayForClassWarnItem_AlwaysAllow,
		E_SBR_EA_ATTENDANCE_DayForClassWarnItem_NeverAllow
	}
	[Guid("CE3CBD31-1D90-4CDA-B7E6-073930FD90E3")]
	public enum E_SBR_EA_COURSEREQUEST_AddAutomatically
	{
		E_SBR_EA_COURSEREQUEST_AddAutomatically_Always = 1,
		E_SBR_EA_COURSEREQUEST_AddAutomatically_Ask
	}
	[Guid("265D9F63-9355-452B-B49C-6EC777BAE6B1")]
	public enum E_SBR_EA_COURSEREQUEST_RemoveAutomatically
	{
		E_SBR_EA_COURSEREQUEST_RemoveAutomatically_Always = 1,
		E_SBR_EA_COURSEREQUEST_RemoveAutomatically_Ask
	}
	[Guid("B047AC7D-3FBE-4081-853C-B57CAD286892")]
	public enum E_SBR_EA_FACULTY_DupeCheckActionItems
	{
		E_SBR_EA_FACULTY_WarnUser = 1,
		E_SBR_EA_FACULTY_DoNotAllow
	}
	[Guid("2DE87F41-9318-4F2E-B484-C63C8D997085")]
	public enum E_SBR_EA_GRADES_CommentInput
	{
		E_SBR_EA_GRADES_CommentInput_Freeform = 1,
		E_SBR_EA_GRADES_CommentInput_ByCommentNumber
	}
	[Guid("CC1099CC-9607-4C2A-BB80-856F9D064B5B")]
	public enum E_SBR_EA_GRADES_CommentSeparator
	{
		/// <summary>
		/// The six separators are numbered 1 through 6, from CarriageReturn up to EndOfSentence.
		/// </summary>
		E_SBR_EA_GRADES_CommentSeparator_CarriageReturn = 1,
		E_SBR_EA_GRADES_CommentSeparator_Space,
		E_SBR_EA_GRADES_CommentSeparator_Comma,
		E_SBR_EA_GRADES_CommentSeparator_Semicolon,
		E_SBR_EA_GRADES_CommentSeparator_Period,
		E_SBR_EA_GRADES_CommentSeparator_EndOfSentence
	}
	[Guid("51034AB9-77AD-4E28-AE5E-67C0B3981BB4")]
	public enum E_SBR_EA_GRADES_CreditForCourses
	{
		/// <summary>
		/// HighestGrade is 1 and MostRecent is 2. The GPA enum below keeps the same two values and
		/// adds AllClasses as 3.
		/// </summary>
		E_SBR_EA_GRADES_CreditForCourses_HighestGrade = 1,
		E_SBR_EA_GRADES_CreditForCourses_MostRecent
	}
	[Guid("05B73B35-5F11-4E70-BD6C-5A17F4084B1A")]
	public enum E_SBR_EA_GRADES_GPAForCourses
	{
		E_SBR_EA_GRADES_GPAForCourses_HighestGrade = 1,
		E_SBR_EA_GRADES_GPAForCourses_MostRecent,
		E_SBR_EA_GRADES_GPAForCourses_AllClasses
	}
	[Guid("96C4C0CF-B6F9-4EDF-B95B-CE20BBC15BE0")]
	public enum E_SBR_EA_INDIVIDUAL_DupeCheckActionItems
	{
		E_SBR_EA_INDIVIDUAL_WarnUser = 1,
		E_SBR_EA_INDIVIDUAL_DoNotAllow
	}
	[Guid("9F913B38-9949-4ACE-97D5-A8DBDC82B577")]
	public enum E_SBR_EA_NETCLASSROOM_WhenGeneratingUserName
	{
		/// <summary>
		/// LastFirst is 1, FirstLast is 2 and Random is 3.
		/// </summary>
		E_SBR_EA_NETCLASSROOM_WhenGeneratingUserName_LastFirst = 1,
		E_SBR_EA_NETCLASSROOM_WhenGeneratingUserName_FirstLast,
		E_SBR_EA_NETCLASSROOM_WhenGeneratingUserName_Random
	}
	[Guid("3A7A6148-9ED2-4A98-8551-553B07B16608")]
	public enum E_SBR_EA_ORGANIZATION_CopyShareAddressesItems
	{
		E_SBR_EA_ORGANIZATION_CopyAndShare = 1,
		E_SBR_EA_ORGANIZATION_DoNotCopyAndShare
	}
	[Guid("09E65AD0-BC0E-47CE-A3E7-1866A56239D4")]
	public enum E_SBR_EA_ORGANIZATION_DupeCheckActionItems
	{
		E_SBR_EA_ORGANIZATION_WarnUser = 1,
		E_SBR_EA_ORGANIZATION_DoNotAllow
	}
	[Guid("590D8948-4AAA-4982-959A-E06E46E196BC")]
	public enum E_SBR_EA_SCHEDULE_AddingRoomOrTeacherToMeeting
	{
		/// <summary>
		/// AlwaysReflect is 1, AskToReflect is 2 and DoNotReflect is 3.
		/// </summary>
		E_SBR_EA_SCHEDULE_AddingRoomOrTeacherToMeeting_AlwaysReflect = 1,
		E_SBR_EA_SCHEDULE_AddingRoomOrTeacherToMeeting_AskToReflect,
		E_SBR_EA_SCHEDULE_AddingRoomOrTeacherToMeeting_DoNotReflect
	}
	[Guid("169419D4-D103-401D-B55E-33C202801D6F")]
	public enum E_SBR_EA_SCHEDULE_GenerateClassIDUsing
	{
		E_SBR_EA_SCHEDULE_GenerateClassIDUsing_Numbers = 1,
		E_SBR_EA_SCHEDULE_GenerateClassIDUsing_Letters
	}
	[Guid("03B955F8-69A8-4C36-9740-7FFA460077B8")]
	public enum E_SBR_EA_SCHEDULE_LimitNonHomeroomUnit
	{
		E_SBR_EA_SCHEDULE_LimitNonHomeroomUnit_Classes = 1,
		E_SBR_EA_SCHEDULE_LimitNonHomeroomUnit_Periods
	}
	[Guid("A4276B9F-9124-4772-B8AA-0ECB242AEF93")]
	public enum E_SBR_EA_SCHEDULE_NewClassRestrictedPattern
	{
		E_SBR_EA_SCHEDULE_NewClassRestrictedPattern_AlwaysCreate = 1,
		E_SBR_EA_SCHEDULE_NewClassRestrictedPattern_AskCreate
	}
	[Guid("8B1681DA-999A-40C6-9A14-C249C4E59C0B")]
	public enum E_SBR_EA_SCHEDULE_ReflectClassSchedChangesAcross
	{
		E_SBR_EA_SCHEDULE_ReflectClassSchedChangesAcross_InAllTerms = 1,
		E_SBR_EA_SCHEDULE_ReflectClassSchedChangesAcross_InSubsequentTerms
	}
	[Guid("08F3E3A3-22CA-4A18-9983-79453D0ACCEA")]
	public enum E_SBR_EA_SCHEDULE_StudentMultiSectionChoice
	{
		E_SBR_EA_SCHEDULE_StudentMultiSectionChoice_SameTeacher = 1,
		E_SBR_EA_SCHEDULE_StudentMultiSectionChoice_DifferentTeacher
	}
	[Guid("A69B777A-7519-4500-94CC-0EDB6670647C")]
	public enum E_SBR_EA_SMALLCOLLEGE_DEGAUDPROCESSBKG
	{
		/// <summary>
		/// RealTime is 1, Background is 2 and Script is 3.
		/// </summary>
		E_SBR_EA_SMALLCOLLEGE_DEGAUDPROCESSBKG_RealTime = 1,
		E_SBR_EA_SMALLCOLLEGE_DEGAUDPROCESSBKG_Background,
		E_SBR_EA_SMALLCOLLEGE_DEGAUDPROCESSBKG_Script
	}
	[Guid("B99F9452-39AC-4190-9993-6C70E71A9038")]
	public enum E_SBR_EA_STUDENT_BaseAgeOnItems
	{
		E_SBR_EA_STUDENT_SystemDate = 1,
		E_SBR_EA_STUDENT_AcademicYear,
		E_SBR_EA_STUDENT_SpecificDate
	}
	[Guid("16351C4A-A808-4150-81A9-1BB6F7490BFE")]
	public enum E_SBR_EA_STUDENT_DupeCheckActionItems
	{
		E_SBR_EA_STUDENT_WarnUser = 1,
		E_SBR_EA_STUDENT_DoNotAllow
	}
	[Guid("868A7E93-B9C5-4AC0-9A6A-360033BDBD78")]
	public enum E_SBR_EA_STUDENT_GenerateNewProgression
	{
		/// <summary>
		/// NextYear is 1, CurrentYear is 2 and None is 3. In the update enum below, None is 2, so
		/// the same name carries a different number in each type.
		/// </summary>
		E_SBR_EA_STUDENT_GenerateProgression_NextYear = 1,
		E_SBR_EA_STUDENT_GenerateProgression_CurrentYear,
		E_SBR_EA_STUDENT_GenerateProgression_None
	}
	[Guid("B5D163B1-A877-46CC-BB89-E8DC311ABC19")]
	public enum E_SBR_EA_STUDENT_UpdateExistingProgression
	{
		E_SBR_EA_STUDENT_UpdateProgression_NextYear = 1,
		E_SBR_EA_STUDENT_UpdateProgression_None
	}
	[Guid("3CD0C0FD-A2B8-463A-90E8-B8C0044437DF")]
	public enum E_SBR_EA_WAITLIST_EnrollType
	{
		/// <summary>
		/// AutoEnroll is 1, NotifyStudent is 2 and FacultyDecision is 3.
		/// </summary>
		E_SBR_EA_WAITLIST_EnrollType_AutoEnroll = 1,
		E_SBR_EA_WAITLIST_EnrollType_NotifyStudent,
		E_SBR_EA_WAITLIST_EnrollType_FacultyDecision
	}
	[Guid("A1C519C3-71AA-448B-B6D7-51D16FDA94D9")]
	public enum E_SBR_EA_WAITLIST_MaxType
	{
		E_SBR_EA_WAITLIST_MaxType_Credits = 1,
		E_SBR_EA_WAITLIST_MaxType_Classes
	}
	[Guid("EABB5D93-F660-463B-A12E-D2C94A8226B7")]
	public enum E_SBR_EA_WAITLIST_MultiCourseType
	{
		E_SBR_EA_WAITLIST_MultiCourseType_Multiple = 1,
		E_SBR_EA_WAITLIST_MultiCourseType_OnlyOne
	}
	[Guid("CC543193-C8AD-48D4-ADD5-376DACCCBCBF")]
	public enum E_SBR_EA_WAITLIST_ScoreType
	{
		E_SBR_EA_WAITLIST_ScoreType_Date = 1,
		E_SBR_EA_WAITLIST_ScoreType_Year
	}
	[Guid("ABCFBF71-18A0-11D5-A77F-00B0D0273C9F")]
	public enum E_SBR_GL_AcctBdgtDecreaseAction
	{
		/// <summary>
		/// The decrease choices run from 1 to 3. Proportional is 2 here and is also 2 in the
		/// increase enum below, where None takes 1.
		/// </summary>
		E_SBR_GL_AcctBdgtDecreaseAction_ZeroAcctBdgt = 1,
		E_SBR_GL_AcctBdgtDecreaseAction_Proportional,
		E_SBR_GL_AcctBdgtDecreaseAction_ZeroProjBdgt
	}
	[Guid("ABCFBF70-18A0-11D5-A77F-00B0D0273C9F")]
	public enum E_SBR_GL_AcctBdgtIncreaseAction
	{
		E_SBR_GL_AcctBdgtIncreaseAction_None = 1,
		E_SBR_GL_AcctBdgtIncreaseAction_Proportional
	}
	public enum E_SBR_GL_AutoCreateAccount
	{
		/// <summary>
		/// Never is 1, Always is 2 and Ask is 3. Unlike the enums around it, this one has no Guid
		/// attribute.
		/// </summary>
		E_SBR_GL_AutoCreateAccount_Never = 1,
		E_SBR_GL_AutoCreateAccount_Always,
		E_SBR_GL_AutoCreateAccount_Ask
	}
	[Guid("D7F7B3D5-4CDB-4F23-AFF8-FFCB4FAA9820")]
	public enum E_SBR_GL_ProjAcctRestrict
	{
		/// <summary>
		/// GLTranEnforce is 1 and AllocICEnforce is 2.
		/// </summary>
		E_SBR_GL_ProjAcctRestrict_GLTranEnforce = 1,
		E_SBR_GL_ProjAcctRestrict_AllocICEnforce
	}
	[Guid("04B30F61-3BC2-4AA1-99EF-D72576D19FE7")]
	public enum E_SBR_Queue_MailFormat
	{
		/// <summary>
		/// MIME is 1 and UUEncode is 2.
		/// </summary>
		E_SBR_Queue_MailFormat_MIME = 1,
		E_SBR_Queue_MailFormat_UUEncode
	}
	[Guid("BC7EF673-C3B4-496F-B6C7-DD8B0E5E3EC7")]
	public enum EaptrSettingsGeneral
	{
		/// <summary>
		/// The four payment-selection states are numbered 1 through 4, ending with
		/// Not_Selected_and_Past_Due.
		/// </summary>
		aptrSettingGeneral_Selected_for_Full_Payment = 1,
		aptrSettingGeneral_Selected_for_Partial_Payment,
		aptrSettingGeneral_Not_Selected,
		aptrSettingGeneral_Not_Selected_and_Past_Due
	}
	[Guid("85942A4F-413D-4F0E-B490-2CE8C4BCF445")]
	public enum EarpaySettingsComponents
	{
		arpaySettingComponents_Includes_misc_component = 1
	}
	[Guid("9CBEFAB9-7722-44E0-A294-4BCA2D6F1F36")]
	public enum EarpaySettingsStatus
	{
		arpaySettingStatus_Voided_payment = 1
	}
	[Guid("E24603B2-9574-4FD8-85D3-51F6C4D7A854")]
	public enum EattributeActionFields
	{
		/// <summary>
		/// Members 1 through 8 have the same names and values as the first eight attribute fields
		/// below. ACTION takes 9, where the attribute fields have ATTRIBUTETYPENAME.
		/// </summary>
		AttributeAction_fld_ATTRIBUTESID = 1,
		AttributeAction_fld_ATTRIBUTETYPESID,
		AttributeAction_fld_VALUE,
		AttributeAction_fld_COMMENTS,
		AttributeAction_fld_SEQUENCE,
		AttributeAction_fld_ATTRIBUTEDATE,
		AttributeAction_fld_PARENTID,
		AttributeAction_fld_IMPORTID,
		AttributeAction_fld_ACTION
	}
	[Guid("E5A4B182-D001-11D3-90B5-00C04F37AA48")]
	public enum EattributeFields
	{
		/// <summary>
		/// Sixteen positional field codes, from ATTRIBUTESID at 1 to DATECHANGED at 16. The audit
		/// fields take 13 through 16.
		/// </summary>
		Attribute_fld_ATTRIBUTESID = 1,
		Attribute_fld_ATTRIBUTETYPESID,
		Attribute_fld_VALUE,
		Attribute_fld_COMMENTS,
		Attribute_fld_SEQUENCE,
		Attribute_fld_ATTRIBUTEDATE,
		Attribute_fld_PARENTID,
		Attribute_fld_IMPORTID,
		Attribute_fld_ATTRIBUTETYPENAME,
		Attribute_fld_SHORTDESCRIPTION,
		Attribute_fld_ATTRIBUTEDATATYPE,
		Attribute_fld_PARENTRECORDTYPE,
		Attribute_fld_ADDEDBYID,
		Attribute_fld_DATEADDED,
		Attribute_fld_LASTCHANGEDBYID,
		Attribute_fld_DATECHANGED
	}
	[Guid("443C74DB-A93D-4B3E-BEC4-CDF42077D06F")]
	public enum Ebbrep_1099Act_SpecificParams
	{
		/// <summary>
		/// Seven parameter codes, from DateType at 1 to IncludeStateDetail at 7. The member names
		/// carry a prefix different from the enum name.
		/// </summary>
		gartadex_1099Act_DateType = 1,
		gartadex_1099Act_StartDate,
		gartadex_1099Act_EndDate,
		gartadex_1099Act_IncludeNon1099Vendors,
		gartadex_1099Act_IncludeVendorsWithBelowAct,
		gartadex_1099Act_IncludeVendorsWithZeroAct,
		gartadex_1099Act_IncludeStateDetail
	}

}
