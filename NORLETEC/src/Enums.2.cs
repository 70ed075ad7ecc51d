/*
 * Defines integer-valued enumerations that name label stocks, truncation priorities, report option
 * IDs and mail field settings by number, each type tagged with a fixed COM GUID. None of them
 * holds state or logic. Every member has an explicit value, so the numbers, not the declaration
 * order, define what each name means. Several lists skip values or are written out of numeric
 * order, and one enum gives two names the same value.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	/// <summary>
	/// GuidAttribute pins the identity this type has when exposed through COM. Changing the GUID
	/// makes COM clients see it as a different type, even if the members stay the same.
	/// </summary>
	[Guid("5747BD82-AAD2-4DEA-8F85-96A6D37A2BBF")]
	public enum Ebbrep_LabelTypes
	{
		/// <summary>
		/// Zero is named here, so a default or unset value of this type reads as Cheshire rather
		/// than as an unnamed number.
		/// </summary>
		gartadex_ParameterLabelType_Cheshire = 0,
		gartadex_ParameterLabelType_Avery4013 = 1,
		gartadex_ParameterLabelType_Avery4014 = 2,
		gartadex_ParameterLabelType_Avery4015 = 3,
		gartadex_ParameterLabelType_Avery4021 = 4,
		gartadex_ParameterLabelType_Avery4022 = 5,
		gartadex_ParameterLabelType_Avery4027 = 6,
		gartadex_ParameterLabelType_Avery4029 = 7,
		/// <summary>
		/// Value 8 is skipped between Avery4029 (7) and Avery4031 (9). Casting 8 to this type still
		/// compiles and runs, but it matches no name, and Enum.IsDefined returns false for it.
		/// </summary>
		gartadex_ParameterLabelType_Avery4031 = 9,
		gartadex_ParameterLabelType_Avery4032 = 10,
		gartadex_ParameterLabelType_Avery4033 = 11,
		gartadex_ParameterLabelType_Avery4035 = 12,
		gartadex_ParameterLabelType_Avery4037 = 13,
		/// <summary>
		/// Value 14 is also skipped here. Across the whole list, 8, 14, 31 to 35, 37, 52, 53, 58
		/// and 59 have no member.
		/// </summary>
		gartadex_ParameterLabelType_Avery4060 = 15,
		gartadex_ParameterLabelType_Avery4061 = 16,
		gartadex_ParameterLabelType_Avery4062 = 17,
		gartadex_ParameterLabelType_Avery4065 = 18,
		gartadex_ParameterLabelType_Avery4067 = 19,
		gartadex_ParameterLabelType_Avery5160 = 20,
		gartadex_ParameterLabelType_Avery5161 = 21,
		gartadex_ParameterLabelType_Avery5162 = 22,
		gartadex_ParameterLabelType_Avery5163 = 23,
		gartadex_ParameterLabelType_Avery5196 = 24,
		gartadex_ParameterLabelType_Avery5197 = 25,
		gartadex_ParameterLabelType_Index1 = 26,
		gartadex_ParameterLabelType_Index2 = 27,
		gartadex_ParameterLabelType_Avery5388 = 28,
		gartadex_ParameterLabelType_RolodexCard = 29,
		gartadex_ParameterLabelType_AveryL7161 = 30,
		/// <summary>
		/// Avery4030 takes 36, far from Avery4029 at 7, so the numeric order of members doesn't
		/// follow the order of the stock numbers in their names.
		/// </summary>
		gartadex_ParameterLabelType_Avery4030 = 36,
		gartadex_ParameterLabelType_Avery5660 = 38,
		gartadex_ParameterLabelType_Avery5662 = 39,
		gartadex_ParameterLabelType_Avery5663 = 40,
		gartadex_ParameterLabelType_AveryL7159 = 54,
		gartadex_ParameterLabelType_AveryL7160 = 55,
		gartadex_ParameterLabelType_AveryDL24 = 56,
		gartadex_ParameterLabelType_AveryDL30 = 57,
		gartadex_ParameterLabelType_Avery5390 = 60,
		gartadex_ParameterLabelType_Avery5392 = 61,
		gartadex_ParameterLabelType_Avery5395 = 62,
		gartadex_ParameterLabelType_Avery5095 = 63,
		gartadex_ParameterLabelType_Avery5895 = 64,
		gartadex_ParameterLabelType_Avery5883 = 65,
		/// <summary>
		/// The envelope members, 41 to 51, are declared after 65. Enum.GetValues sorts by value, so
		/// it returns them between Avery5663 (40) and AveryL7159 (54), not at the end of the list.
		/// </summary>
		gartadex_ParameterLabelType_Envelope_Size10 = 41,
		gartadex_ParameterLabelType_Envelope_Size6and3Fourths = 42,
		gartadex_ParameterLabelType_Envelope_Monarch = 43,
		gartadex_ParameterLabelType_Envelope_Size9 = 44,
		gartadex_ParameterLabelType_Envelope_Size11 = 45,
		gartadex_ParameterLabelType_Envelope_Size12 = 46,
		gartadex_ParameterLabelType_Envelope_InternationalDL = 47,
		gartadex_ParameterLabelType_Envelope_InternationalC4 = 48,
		gartadex_ParameterLabelType_Envelope_InternationalC5 = 49,
		gartadex_ParameterLabelType_Envelope_InternationalC6 = 50,
		gartadex_ParameterLabelType_Envelope_InternationalC65 = 51,
	}

	[Guid("102AE3FF-72F6-40C3-AF16-A391805609F2")]
	public enum Ebbrep_Label_TruncationOrder
	{
		/// <summary>
		/// Values run from 1 to 54 without a gap, and there is no 0 member, so
		/// default(Ebbrep_Label_TruncationOrder) is 0 and matches no name.
		/// </summary>
		gartadex_Trunc_BlankRow = 1,
		gartadex_Trunc_AddressDescription = 2,
		gartadex_Trunc_Attributes = 3,
		gartadex_Trunc_Alias = 4,
		gartadex_Trunc_PhoneNumber = 5,
		gartadex_Trunc_Message = 6,
		gartadex_Trunc_EARecordType = 7,
		gartadex_Trunc_SSN = 8,
		gartadex_Trunc_TaxID = 9,
		gartadex_Trunc_EACurrentGrade = 10,
		gartadex_Trunc_EAClassOf = 11,
		gartadex_Trunc_EACurrentStatus = 12,
		gartadex_Trunc_EAYearApply = 13,
		gartadex_Trunc_EAGradeApply = 14,
		gartadex_Trunc_BirthDate = 15,
		gartadex_Trunc_VendorID = 16,
		gartadex_Trunc_ContactPosition = 17,
		gartadex_Trunc_AddressLine5 = 18,
		gartadex_Trunc_AddressLine4 = 19,
		gartadex_Trunc_AddressLine3 = 20,
		gartadex_Trunc_AddressLine2 = 21,
		gartadex_Trunc_VendorName = 22,
		gartadex_Trunc_SubsidiaryName = 23,
		gartadex_Trunc_AddressLine1 = 24,
		gartadex_Trunc_ContactName = 25,
		gartadex_Trunc_BarCode = 26,
		gartadex_Trunc_DisposalPrice = 27,
		gartadex_Trunc_DisposalMethod = 28,
		gartadex_Trunc_DisposalDate = 29,
		gartadex_Trunc_AcquisitionDate = 30,
		gartadex_Trunc_DateInService = 31,
		gartadex_Trunc_FAVendor = 32,
		gartadex_Trunc_AcquisitionValue = 33,
		gartadex_Trunc_ModelNumber = 34,
		gartadex_Trunc_AssetClass = 35,
		gartadex_Trunc_AssetDepartment = 36,
		gartadex_Trunc_AssetLocation = 37,
		gartadex_Trunc_SerialNumber = 38,
		gartadex_Trunc_Assetdesc = 39,
		gartadex_Trunc_AssetID = 40,
		gartadex_Trunc_AssetNo = 41,
		gartadex_Trunc_ARClientID = 42,
		gartadex_Trunc_ARClientName = 43,
		gartadex_Trunc_EAID = 44,
		gartadex_Trunc_EAName = 45,
		gartadex_Trunc_PYEmployeeName = 46,
		gartadex_Trunc_PYEmployeeID = 47,
		gartadex_Trunc_NickName = 48,
		gartadex_Trunc_CurrentStatus = 49,
		gartadex_Trunc_PrimaryDepartment = 50,
		gartadex_Trunc_PrimaryPosition = 51,
		gartadex_Trunc_Supervisor = 52,
		gartadex_Trunc_JobLevel = 53,
		gartadex_Trunc_StartDate = 54,
	}

	[Guid("B31151AD-A9B7-471E-9220-56D37A2BEB44")]
	public enum Ebbrep_LabelsCardsEnvs_GenTabControls
	{
		/// <summary>
		/// Both members equal 14, so code comparing against either name matches the same value.
		/// Converting 14 back to text with ToString or Enum.GetName may give either name.
		/// </summary>
		gartadex_LabelsCardsEnvs_GenTabControls_ExcludeDeceasedRelations = 14,
		gartadex_LabelsCardsEnvs_GenTabControls_ExcludeDeceased = 14,
	}

	[Guid("950D9B3C-2056-4FEC-877F-AA876C5AE566")]
	public enum Ebbrep_LevelOfDetail
	{
		/// <summary>
		/// Values run from 1 to 5 with no 0 member, so an uninitialized field of this type holds 0,
		/// which is not a named level.
		/// </summary>
		gartadex_LevelOfDetail_Category = 1,
		gartadex_LevelOfDetail_Fund = 2,
		gartadex_LevelOfDetail_AccountCode = 3,
		gartadex_LevelOfDetail_Account = 4,
		gartadex_LevelOfDetail_Segments = 5,
	}

	[Guid("DFE460D4-BEB2-48D8-9DAA-324F8E5F2BC6")]
	public enum Ebbrep_LineTypes
	{
		/// <summary>
		/// Here 0 is a named member, so an unset value of this type reads as gartadex_Line_Value.
		/// </summary>
		gartadex_Line_Value = 0,
		/// <summary>
		/// Only 0 and 1 are named, so any other integer cast to this type is accepted but has no
		/// name.
		/// </summary>
		gartadex_Line_Type = 1,
	}

	[Guid("1C6D4BF0-8DAD-492B-81EC-7704512346F0")]
	public enum Ebbrep_LocalStaticSBTables
	{
		/// <summary>
		/// Numbering starts at 1000, so 0 and every value below 1000 match no member. The six
		/// members run from 1000 to 1005 without a gap.
		/// </summary>
		gartadex_LocalStaticSBTable_DetailsToInclude = 1000,
		gartadex_LocalStaticSBTable_YTDDateInfoOptions = 1001,
		gartadex_LocalStaticSBTable_TRP_TransactionType = 1002,
		gartadex_LocalStaticSBTable_TRP_ReportBy = 1003,
		gartadex_LocalStaticSBTable_TRP_ReportIn = 1004,
		gartadex_LocalStaticSBTable_TRP_ShowDetails = 1005,
	}

	[Guid("4990BD81-F164-11D4-92F2-00B0D0273C9E")]
	public enum Ebbrep_MagneticMediaParameters
	{
		/// <summary>
		/// Values run from 1 to 11 without a gap, and 0 is unnamed.
		/// </summary>
		gartadex_MagneticMediaParameters_Create1099file = 1,
		gartadex_MagneticMediaParameters_FilePath = 2,
		gartadex_MagneticMediaParameters_CreateFor = 3,
		gartadex_MagneticMediaParameters_EFile = 4,
		gartadex_MagneticMediaParameters_TCC = 5,
		gartadex_MagneticMediaParameters_RC = 6,
		gartadex_MagneticMediaParameters_TestFile = 7,
		gartadex_MagneticMediaParameters_Combined = 8,
		gartadex_MagneticMediaParameters_Replacement = 9,
		gartadex_MagneticMediaParameters_MediaNumber = 10,
		gartadex_MagneticMediaParameters_PriorYear = 11,
	}

	[Guid("DE0C00E6-A5B5-4AC6-AC65-6B69257E44A1")]
	public enum Ebbrep_MailFieldOption_ParameterIDs
	{
		/// <summary>
		/// Numbering begins at 2, so value 1 has no member here. PhoneType is 2 both here and in
		/// Ebbrep_MailFieldOptions, but the two types are distinct, so moving a value between them
		/// needs an explicit cast.
		/// </summary>
		gartadex_MailFieldOptionsDO_PhoneType = 2,
		gartadex_MailFieldOptionsDO_AttributeValue = 3,
		gartadex_MailFieldOptionsDO_Message = 4,
		gartadex_MailFieldOptionsDO_NumRecordsToExport = 5,
		gartadex_MailFieldOptionsDO_OrderByField = 6,
		gartadex_MailFieldOptionsDO_OrderByDir = 7,
		gartadex_MailFieldOptionsDO_StartDate = 8,
		gartadex_MailFieldOptionsDO_EndDate = 9,
		gartadex_MailFieldOptionsDO_UseShortDescription = 10,
	}

	[Guid("F3B1B37A-0BC5-4148-A42C-6F2FA8634A77")]
	public enum Ebbrep_MailFieldOptions
	{
		/// <summary>
		/// Value 3 is skipped between PhoneType (2) and UserMessage (4), so casting 3 yields an
		/// unnamed value.
		/// </summary>
		gartadex_MailFieldOptions_AttributeToShow = 1,
		gartadex_MailFieldOptions_PhoneType = 2,
		gartadex_MailFieldOptions_UserMessage = 4,
		gartadex_MailFieldOptions_NumberOnly = 5,
		gartadex_MailFieldOptions_FilterCriteria = 6,
		gartadex_MailFieldOptions_CodeTableDisplay = 7,
	}

	[Guid("4315A3E5-2085-4B60-97F8-F028FBBC27A2")]
	public enum Ebbrep_MailFieldTypes
	{
		/// <summary>
		/// Values run from 1 to 25 without a gap, and 0 is unnamed.
		/// </summary>
		gartadex_MailFieldTypes_Description = 1,
		gartadex_MailFieldTypes_IsAddressField = 2,
		gartadex_MailFieldTypes_AttributeTypeID = 3,
		gartadex_MailFieldTypes_AttributeID = 4,
		gartadex_MailFieldTypes_Options_CodeTableID = 5,
		gartadex_MailFieldTypes_SelectedOption = 6,
		gartadex_MailFieldTypes_FieldOptionsID = 7,
		gartadex_MailFieldTypes_ValueNumber = 8,
		gartadex_MailFieldTypes_CollectionKey = 9,
		gartadex_MailFieldTypes_SortKey = 10,
		gartadex_MailFieldTypes_Options_TableType = 11,
		gartadex_MailFieldTypes_SaveSequence = 12,
		gartadex_MailFieldTypes_PhoneTypeID = 13,
		gartadex_MailFieldTypes_OptionFormID = 14,
		gartadex_MailFieldTypes_OptionFormKey = 15,
		gartadex_MailFieldTypes_OptionText = 16,
		gartadex_MailFieldTypes_FieldID = 17,
		gartadex_MailFieldTypes_ListSequence = 18,
		gartadex_MailFieldTypes_BarCode = 19,
		gartadex_MailFieldTypes_CategoryID = 20,
		gartadex_MailFieldTypes_CategoryName = 21,
		gartadex_MailFieldTypes_MetaObjectConstant = 22,
		gartadex_MailFieldTypes_MetaFieldConstant = 23,
		gartadex_MailFieldTypes_FormatDesc = 24,
		gartadex_MailFieldTypes_CodeTableID = 25,
	}

	[Guid("552DA271-0CC1-11D5-A688-00B0D0273C9E")]
	public enum Ebbrep_MailFormatParameters
	{
		/// <summary>
		/// Values run from 1 to 18 without a gap, grouped by name: MailDetail is 1 to 5,
		/// MailTruncation 6 to 10, MailReturnAddress 11 to 14 and MailAlignment 15 to 18.
		/// </summary>
		gartadex_Format_MailDetail_OmitPunctuation = 1,
		gartadex_Format_MailDetail_AllCaps = 2,
		gartadex_Format_MailDetail_NumLinesToSkipBeforeFirstLine = 3,
		gartadex_Format_MailDetail_NumSpacesToIncludeBeforeEachLine = 4,
		gartadex_Format_MailDetail_IncludeTotalNumOfLabels = 5,
		gartadex_Format_MailTruncation_CheckForHorzTrunc = 6,
		gartadex_Format_MailTruncation_CheckForVertTrunc = 7,
		gartadex_Format_MailTruncation_PrintBeforeLabelRun = 8,
		gartadex_Format_MailTruncation_CreateExceptionQuery = 9,
		gartadex_Format_MailTruncation_ExcludeRecordFromLabelRun = 10,
		gartadex_Format_MailReturnAddress_PrintRA = 11,
		gartadex_Format_MailReturnAddress_RAText = 12,
		gartadex_Format_MailReturnAddress_RAFontFace = 13,
		gartadex_Format_MailReturnAddress_RAFontSize = 14,
		gartadex_Format_MailAlignment_VerticalAlignment = 15,
		gartadex_Format_MailAlignment_VerticalUnits = 16,
		gartadex_Format_MailAlignment_HorizontalAlignment = 17,
		gartadex_Format_MailAlignment_HorizontalUnits = 18,
	}

	[Guid("D856C90D-DF67-4F95-B6B0-0BB03AB67E0C")]
	public enum Ebbrep_MailOutputControls
	{
		/// <summary>
		/// Members 1 to 5 carry the same numbers as the five MailDetail members of
		/// Ebbrep_MailFormatParameters, for example OmitPunctuation is 1 in both, but the types are
		/// separate and need a cast between them.
		/// </summary>
		gartadex_MailOutputControl_OmitPunctuation = 1,
		gartadex_MailOutputControl_PrintAllCaps = 2,
		gartadex_MailOutputControl_SkipLines = 3,
		gartadex_MailOutputControl_IncludeSpaces = 4,
		gartadex_MailOutputControl_IncludeTotalLabels = 5,
		gartadex_MailOutputControl_CombineSpouseLabels = 6,
		gartadex_MailOutputControl_CombineRelated = 7,
		gartadex_MailOutputControl_LabelForEachContact = 8,
		gartadex_MailOutputControl_OrgNameWhereNoContact = 9,
		gartadex_MailOutputControl_MessageOnSameLine = 10,
	}

	[Guid("1FC10C31-4EF2-49A8-B504-9D61D4250FAF")]
	public enum Ebbrep_MailParameters
	{
		/// <summary>
		/// This is the only member, so every value other than 1, including the default 0, is
		/// unnamed.
		/// </summary>
		gartadex_MailFields_FieldsToInclude = 1,
	}

	[Guid("CB49EB58-10B6-477E-AED4-8952D058FC65")]
	public enum Ebbrep_MailSaveFields
	{
		/// <summary>
		/// Members are declared out of numeric order. Enum.GetValues returns ValueNumber (6),
		/// Sequence (8), BarCode (9), FieldID (11) and so on up to CollectionKey (20). Values 1 to
		/// 5, 7, 10 and 14 to 17 have no member.
		/// </summary>
		gartadex_MailSaveField_Description = 18,
		gartadex_MailSaveField_OptionSetting = 19,
		gartadex_MailSaveField_CollectionKey = 20,
		gartadex_MailSaveField_FieldID = 11,
		gartadex_MailSaveField_OptionCodeTable = 12,
		gartadex_MailSaveField_AttributeType = 13,
		gartadex_MailSaveField_ValueNumber = 6,
		gartadex_MailSaveField_Sequence = 8,
		gartadex_MailSaveField_BarCode = 9,
	}
}
