/*
 * Declares int-valued enumerations that name report parameters, filter criteria, dialog tabs,
 * legend items, status values and shutdown choices. Each carries a fixed Guid, so COM type-library
 * export gives it a stable identity. None holds state or logic: they only name integer constants
 * that other code compares, stores or passes across the interop boundary. Most start at 1, four
 * start at 0, and the Criteria enums use negative values. Renumbering a member changes the integer
 * that COM callers see, because they receive only the number.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Values run from 1 to 3 with no 0 member, so default(Ebbrep_ReqList_SortOptions) is an
    /// unnamed value and Enum.IsDefined returns false for it; most enums below share this trait.
    /// </summary>
    [Guid("8752120E-AEA0-452B-85C1-811E4AFCE2C2")]
    public enum Ebbrep_ReqList_SortOptions
    {
        gartaDex_ReqList_SortOption_RequistionNumber = 1,
        gartaDex_ReqList_SortOption_ApprovalStatus = 2,
        gartaDex_ReqList_SortOption_TotalAmount = 3
    }

    /// <summary>
    /// Each date has a DateType, StartDate and EndDate triple, followed by the amount filter. Each
    /// key here sits one below its counterpart in Ebbrep_ReqProfile_SpecificParams:
    /// SubmittedOn_DateType is 1 here, but SubmitDate_DateType is 2 there. The numbers of the two
    /// enums are therefore not interchangeable.
    /// </summary>
    [Guid("E0AB8761-F2D5-4ED3-A374-1C2AF8BAD810")]
    public enum Ebbrep_ReqList_SpecificParams
    {
        gartaDex_ReqList_SubmittedOn_DateType = 1,
        gartaDex_ReqList_SubmittedOn_StartDate = 2,
        gartaDex_ReqList_SubmittedOn_EndDate = 3,
        gartaDex_ReqList_DateNeeded_DateType = 4,
        gartaDex_ReqList_DateNeeded_StartDate = 5,
        gartaDex_ReqList_DateNeeded_EndDate = 6,
        gartaDex_ReqList_IncludeTotalAmount = 7,
        gartaDex_ReqList_TotalAmountFrom = 8,
        gartaDex_ReqList_TotalAmountTo = 9
    }

    /// <summary>
    /// Report name and output query take the positive values 1 and 2, while every other criterion
    /// is negative, from -1 down to -12. The sign alone separates those two entries from the rest.
    /// </summary>
    [Guid("3D610AE6-079C-41C0-81E7-42F08CCE707F")]
    public enum Ebbrep_ReqProfile_Criteria
    {
        gartaDex_ReqProfile_Criteria_ReportName = 1,
        gartaDex_ReqProfile_Criteria_OutputQuery = 2,
        gartaDex_ReqProfile_Criteria_SubmitDate = -1,
        gartaDex_ReqProfile_Criteria_DateNeeded = -2,
        gartaDex_ReqProfile_Criteria_IncludeAmount = -3,
        gartaDex_ReqProfile_Criteria_Requisitions = -4,
        gartaDex_ReqProfile_Criteria_ReqStatus = -5,
        gartaDex_ReqProfile_Criteria_Departments = -6,
        gartaDex_ReqProfile_Criteria_SubmittedBy = -7,
        gartaDex_ReqProfile_Criteria_Owner = -8,
        gartaDex_ReqProfile_Criteria_WaitingFor = -9,
        gartaDex_ReqProfile_Criteria_DeliverTo = -10,
        gartaDex_ReqProfile_Criteria_LineItemStatus = -11,
        gartaDex_ReqProfile_Criteria_RequisitionAttributes = -12
    }

    /// <summary>
    /// Values 1 to 10 line up name for name with Ebbrep_ReqProfile_SpecificParams.
    /// DateCombo_SubmitDate here and SubmitDate_DateType there are both 2, and TotalAmountTo is 10
    /// in both. An int cast between the two enums keeps that correspondence only up to 10.
    /// </summary>
    [Guid("2EA137AE-3046-4E40-827A-724BED18BBF4")]
    public enum Ebbrep_ReqProfile_GenTabControls
    {
        gartaDex_ReqProfile_GenTabControls_SectionsToInclude = 1,
        gartaDex_ReqProfile_GenTabControls_DateCombo_SubmitDate = 2,
        gartaDex_ReqProfile_GenTabControls_StartDate_SubmitDate = 3,
        gartaDex_ReqProfile_GenTabControls_EndDate_SubmitDate = 4,
        gartaDex_ReqProfile_GenTabControls_DateCombo_Needed = 5,
        gartaDex_ReqProfile_GenTabControls_StartDate_Needed = 6,
        gartaDex_ReqProfile_GenTabControls_EndDate_Needed = 7,
        gartaDex_ReqProfile_GenTabControls_IncludeTotalAmount = 8,
        gartaDex_ReqProfile_GenTabControls_TotalAmountFrom = 9,
        gartaDex_ReqProfile_GenTabControls_TotalAmountTo = 10
    }

    [Guid("4242A5C1-35BA-4EEB-B2C2-30F0A51A2B19")]
    public enum Ebbrep_ReqProfile_SortOptions
    {
        gartaDex_ReqProfile_SortOption_ReqNumber = 1,
        gartaDex_ReqProfile_SortOption_ReqStatus = 2,
        gartaDex_ReqProfile_SortOption_SubmitBy = 3,
        gartaDex_ReqProfile_SortOption_Owner = 4,
        gartaDex_ReqProfile_SortOption_WaitingFor = 5,
        gartaDex_ReqProfile_SortOption_DeliverTo = 6
    }

    [Guid("B1D30CA7-0C57-4E5F-9B78-3E939D6B1C41")]
    public enum Ebbrep_ReqProfile_SpecificParams
    {
        gartaDex_ReqProfile_SectionsToInclude = 1,
        gartaDex_ReqProfile_SubmitDate_DateType = 2,
        gartaDex_ReqProfile_SubmitDate_StartDate = 3,
        gartaDex_ReqProfile_SubmitDate_EndDate = 4,
        gartaDex_ReqProfile_Needed_DateType = 5,
        gartaDex_ReqProfile_Needed_StartDate = 6,
        gartaDex_ReqProfile_Needed_EndDate = 7,
        gartaDex_ReqProfile_IncludeTotalAmount = 8,
        gartaDex_ReqProfile_TotalAmountFrom = 9,
        gartaDex_ReqProfile_TotalAmountTo = 10,
        /// <summary>
        /// Keys 11 to 15 have no counterpart in Ebbrep_ReqProfile_GenTabControls, whose last member
        /// is 10.
        /// </summary>
        gartaDex_ReqProfile_ControlReportID = 11,
        gartaDex_ReqProfile_Distribution = 12,
        gartaDex_ReqProfile_Characteristics = 13,
        gartaDex_ReqProfile_ShowLIHistory = 14,
        gartaDex_ReqProfile_ShowLINotes = 15
    }

    /// <summary>
    /// The PO date filter is a DateType, StartDate and EndDate triple numbered 1 to 3, the same
    /// layout the other SpecificParams enums use for each date range.
    /// </summary>
    [Guid("6819F23F-8DB4-48ED-8DE2-616DEA53E49F")]
    public enum Ebbrep_ReqRegister_SpecificParams
    {
        gartadex_ReqRegister_PODateType = 1,
        gartadex_ReqRegister_POStartDate = 2,
        gartadex_ReqRegister_POEndDate = 3
    }

    /// <summary>
    /// Every criterion is negative, but negating one gives the matching
    /// Ebbrep_RetranslateCurrency_SpecificParams key only for the first. CurrencyType is -1 here
    /// and 1 there. The single ActivityDateRange criterion at -2 corresponds to two keys,
    /// ActivityStartDate 2 and ActivityEndDate 3. That shift puts Subsidiaries at -3 here and at 4
    /// there.
    /// </summary>
    [Guid("97BD542D-80D5-472B-8ECF-E7B6FFAB51DE")]
    public enum Ebbrep_RetranslateCurrency_Criteria
    {
        gartadex_RetranslateCurrency_Critieria_CurrencyType = -1,
        gartadex_RetranslateCurrency_Critieria_ActivityDateRange = -2,
        gartadex_RetranslateCurrency_Critieria_Subsidiaries = -3,
        gartadex_RetranslateCurrency_Critieria_Batches = -4,
        gartadex_RetranslateCurrency_Critieria_BatchesCreatedBy = -5
    }

    [Guid("E1C2D93F-31E0-4A6D-AD21-F245E468B768")]
    public enum Ebbrep_RetranslateCurrency_SpecificParams
    {
        gartadex_RetranslateCurrency_CurrencyType = 1,
        gartadex_RetranslateCurrency_ActivityStartDate = 2,
        gartadex_RetranslateCurrency_ActivityEndDate = 3,
        gartadex_RetranslateCurrency_Subsidiaries = 4,
        gartadex_RetranslateCurrency_Batches = 5,
        gartadex_RetranslateCurrency_BatchesCreatedBy = 6,
        /// <summary>
        /// Preview has no counterpart in Ebbrep_RetranslateCurrency_Criteria.
        /// </summary>
        gartadex_RetranslateCurrency_Preview = 7
    }

    [Guid("F1238503-D040-47F7-A37A-1AA0EEC6B772")]
    public enum Ebbrep_ReturnAddress
    {
        gartadex_ReturnAddress_PrintReturnAddress = 1,
        gartadex_ReturnAddress_Address = 2,
        gartadex_ReturnAddress_Font = 3,
        gartadex_ReturnAddress_FontSize = 4
    }

    [Guid("87147185-5FED-449F-ABAD-18CF6CBAAD16")]
    public enum Ebbrep_SalutationOptions
    {
        gartadex_SalutationOption_FullName = 1,
        gartadex_SalutationOption_PrimaryAddressee = 2,
        gartadex_SalutationOption_PrimarySalutation = 3
    }

    [Guid("3DEE1CDA-8E62-4856-8C70-98204D880853")]
    public enum Ebbrep_SalutationReport_SpecificParams
    {
        gartadex_Salutation_ControlReportID = 1,
        gartadex_Salutation_SystemMask = 2
    }

    [Guid("A50CE669-328B-4FDE-9D63-C90081776FF0")]
    public enum Ebbrep_SalutationSources
    {
        gartadex_SalutationSource_Record = 1,
        gartadex_SalutationSource_Config = 2
    }

    [Guid("1EBD5CC7-674A-4188-903E-D3047A8E4852")]
    public enum Ebbrep_ShowMatchOptions
    {
        gartadex_ShowMatchOption_AllRecords = 1,
        gartadex_ShowMatchOption_People = 2,
        gartadex_ShowMatchOption_Orgs = 3
    }

    /// <summary>
    /// PromptAll is 0, so an unassigned field or default(Ebbrep_ShutDownOptions) reads as PromptAll
    /// rather than as an undefined value.
    /// </summary>
    [Guid("A303EEC1-D5B8-11D3-90BA-00C04F37AA48")]
    public enum Ebbrep_ShutDownOptions
    {
        gartadex_ShutDown_PromptAll = 0,
        gartadex_ShutDown_PromptForUnfinishedJobs = 1,
        gartadex_ShutDown_CloseAll = 2,
        gartadex_ShutDown_PromptOnceAndCloseAll = 3,
        gartadex_ShutDown_StopCloseIfReportsAreProcessing = 4
    }

    /// <summary>
    /// Ok is 0, so a zeroed or default result reads as success; the three nonzero values are the
    /// only other outcomes named.
    /// </summary>
    [Guid("A303EEC2-D5B8-11D3-90BA-00C04F37AA48")]
    public enum Ebbrep_ShutDownReturnValues
    {
        gartadex_ShutDown_Ok = 0,
        gartadex_ShutDown_UserCanceled = 1,
        gartadex_ShutDown_AttemptingShutDown = 2,
        gartadex_ShutDown_ReportsAreProcessing = 3
    }

    /// <summary>
    /// Alpha is 0 and is therefore the value of an unset field of this type.
    /// </summary>
    [Guid("EE53A1E1-F906-11D3-9055-00C04F6501E7")]
    public enum Ebbrep_SortOrder
    {
        gartadex_SortOrder_Alpha = 0,
        gartadex_SortOrder_LoadSeq = 1
    }

    [Guid("471F954E-DE52-409A-A092-26B7958A4919")]
    public enum Ebbrep_StatementBodyFormats
    {
        gartadex_StatementBodyFormat_DetailByAccount = 1,
        gartadex_StatementBodyFormat_DetailByAccountAndCharacteristic = 2,
        gartadex_StatementBodyFormat_SummaryByCharacteristic = 3
    }

    [Guid("616D6AAF-D608-4E15-A566-94607E422D53")]
    public enum Ebbrep_StatementFooterFormats
    {
        gartadex_StatementFooterFormat_Summary = 1,
        gartadex_StatementFooterFormat_Detail = 2
    }

    [Guid("F397E051-C234-4B8D-9EAB-6BFF59E98191")]
    public enum Ebbrep_SubreportColumnFormats
    {
        gartadex_SubreportColumnFormat_Single = 1,
        gartadex_SubreportColumnFormat_Double = 2
    }

    [Guid("9A2FBE75-F0CC-41B2-B9F3-A0BCF3CEBCD0")]
    public enum Ebbrep_SubsidiaryFileImportReport_Criteria
    {
        /// <summary>
        /// The single criterion is -1 and its key in
        /// Ebbrep_SubsidiaryFileImportReport_SpecificParams is 1. Here, unlike the currency
        /// retranslation pair, negation maps a criterion to its key.
        /// </summary>
        gartadex_SubsidiaryFileImportReport_Criteria_ImportName = -1
    }

    [Guid("CF90A0BA-3277-4211-82B8-B9AF09371947")]
    public enum Ebbrep_SubsidiaryFileImportReport_SpecificParams
    {
        gartadex_SubsidiaryFileImportReport_ImportName = 1
    }

    /// <summary>
    /// Tab keys run without gaps from 1 to 31. A loop from gartadex_Tab_General to
    /// gartadex_TAB_EA_ContactPhoneTypes therefore meets each named tab exactly once.
    /// </summary>
    [Guid("86B1B7D1-0804-11D4-9055-00C04F6501E7")]
    public enum Ebbrep_TabKeys
    {
        gartadex_Tab_General = 1,
        gartadex_Tab_Filters = 2,
        gartadex_Tab_Columns = 3,
        gartadex_Tab_MultiColHeadings = 4,
        gartadex_Tab_Format = 5,
        gartadex_Tab_MagneticMedia = 6,
        gartadex_Tab_Attributes = 7,
        gartadex_Tab_FieldsToInclude = 8,
        gartadex_Tab_TransactionDetail = 9,
        gartadex_Tab_Clients = 10,
        gartadex_Tab_APFilters = 11,
        gartadex_Tab_ARFilters = 12,
        gartadex_Tab_GLFilters = 13,
        gartadex_Tab_Details = 14,
        gartadex_Tab_SummaryNotes = 15,
        gartadex_Tab_MarkingColumn = 16,
        gartadex_Tab_EA_Status_Columns = 17,
        gartadex_Tab_EA_RelationshipFilters = 18,
        gartadex_Tab_EA_Contacts_Columns = 19,
        gartadex_Tab_EA_Meetings = 20,
        gartadex_Tab_EA_Contacts = 21,
        gartadex_Tab_EA_Address = 22,
        gartadex_Tab_EA_RelationAddress = 23,
        gartadex_Tab_AutoPay = 24,
        gartadex_Tab_EA_Mail_Checklists = 25,
        gartadex_Tab_EA_Mail_OtherSchoolsApplied = 26,
        gartadex_Tab_TransactionSummary = 27,
        gartadex_TAB_PY_Address = 28,
        gartadex_TAB_PY_EmergencyContact = 29,
        gartadex_TAB_EA_Letters_ResidenceLifeFilters = 30,
        gartadex_TAB_EA_ContactPhoneTypes = 31
    }

    /// <summary>
    /// Invoice, post and due dates each take a DateCombo, StartDate and EndDate triple, filling 1
    /// to 9. The flags and characteristics follow from 10.
    /// </summary>
    [Guid("87D8C7F3-5D78-4AC7-AE11-6FBBC3D02FC6")]
    public enum Ebbrep_TransReg_SpecificParams
    {
        gartadex_TransReg_DateCombo_InvoiceDate = 1,
        gartadex_TransReg_StartDate_InvoiceDate = 2,
        gartadex_TransReg_EndDate_InvoiceDate = 3,
        gartadex_TransReg_DateCombo_PostDate = 4,
        gartadex_TransReg_StartDate_PostDate = 5,
        gartadex_TransReg_EndDate_PostDate = 6,
        gartadex_TransReg_DateCombo_DueDate = 7,
        gartadex_TransReg_StartDate_DueDate = 8,
        gartadex_TransReg_EndDate_DueDate = 9,
        gartadex_TransReg_IncludeExpired = 10,
        gartadex_TransReg_ShowDist = 11,
        gartadex_TransReg_Characteristics = 12
    }

    [Guid("5FA78889-9954-4F6F-971E-C3A5A6A16E89")]
    public enum Ebbrep_Transcripts_OutsideSchoolPrintLocation
    {
        gartadex_Transcripts_OutsideSchoolPrintLocation_WithCurrentSchool = 1,
        gartadex_Transcripts_OutsideSchoolPrintLocation_AboveCurrentSchool = 2,
        gartadex_Transcripts_OutsideSchoolPrintLocation_BelowCurrentSchool = 3
    }

    /// <summary>
    /// Only the two bounds are named. Any int between them can still be cast to this type.
    /// Enum.IsDefined returns false for such a value, and ToString prints the bare number:
    /// (Ebbrep_TruncationBounds)13 prints 13.
    /// </summary>
    [Guid("A1ABA65F-1922-4D8E-AF28-51769B22C222")]
    public enum Ebbrep_TruncationBounds
    {
        gartadex_TruncBound_Lowest = 1,
        gartadex_TruncBound_Highest = 26
    }

    [Guid("6B86B7BC-5972-4C59-959B-CBE5FE87CC7A")]
    public enum Ebbrep_TruncationReport
    {
        gartadex_TruncationReport_PrintTruncReport = 1,
        gartadex_TruncationReport_HorizontalTrunc = 2,
        gartadex_TruncationReport_VerticalTrunc = 3,
        gartadex_TruncationReport_TruncQuery = 4,
        gartadex_TruncationReport_ExcludeRecord = 5
    }

    [Guid("495D2A30-44D4-441B-9090-5BD4A3EC30B6")]
    public enum Ebbrep_UpdateFAWebStatus_SpecificParams
    {
        gartadex_UpdateFAWebStatus_School = 1,
        gartadex_UpdateFAWebStatus_AcademicYear = 2,
        gartadex_UpdateFAWebStatus_Session = 3,
        gartadex_UpdateFAWebStatus_MarkingColumn = 4,
        gartadex_UpdateFAWebStatus_QueryName = 5,
        gartadex_UpdateFAWebStatus_PostStatus = 6,
        gartadex_UpdateFAWebStatus_CommentStatus = 7,
        gartadex_UpdateFAWebStatus_IncludePostedClasses = 8,
        gartadex_UpdateFAWebStatus_ClassName = 9
    }

    [Guid("3398425E-A1D2-49B6-B9E0-772E131C7C7C")]
    public enum Ebbrep_UserProfile_SpecificParams
    {
        gartadex_UserProfile_RecordID = 1,
        gartadex_UserProfile_GroupProfile = 2
    }

    [Guid("E47A2991-EFDD-49A6-8959-EFF0B718356A")]
    public enum Ebbrep_VendorActivity_SpecificParams
    {
        /// <summary>
        /// Invoice and due dates take two DateCombo, StartDate and EndDate triples at 1 to 6, and
        /// the two include flags follow at 7 and 8.
        /// </summary>
        gartadex_VendorActivity_DateCombo_InvoiceDate = 1,
        gartadex_VendorActivity_StartDate_InvoiceDate = 2,
        gartadex_VendorActivity_EndDate_InvoiceDate = 3,
        gartadex_VendorActivity_DateCombo_DueDate = 4,
        gartadex_VendorActivity_StartDate_DueDate = 5,
        gartadex_VendorActivity_EndDate_DueDate = 6,
        gartadex_VendorActivity_IncludeOnlyAppliedCM = 7,
        gartadex_VendorActivity_IncludeNoTransactions = 8
    }

    [Guid("FD361E58-B5B2-4D78-A56D-C389504013DD")]
    public enum Ebbrep_VendorProfile_SpecificParams
    {
        gartadex_VendorProfile_Sections = 1,
        gartadex_VendorProfile_DateCombo = 2,
        gartadex_VendorProfile_StartDate = 3,
        gartadex_VendorProfile_EndDate = 4,
        gartadex_VendorProfile_ShowEndingBalance = 5,
        gartadex_VendorProfile_ControlReportID = 6,
        gartadex_VendorProfile_ShowDist = 7,
        gartadex_VendorProfile_Characteristics = 8
    }

    [Guid("7AE7953E-2206-417E-9DB4-A74DC3CB4295")]
    public enum Ebbrep_VendorYTDAnalysis_SpecificParams
    {
        gartadex_VendorYTDAnalysis_YTDAsOf_DateCombo = 1,
        gartadex_VendorYTDAnalysis_YTDAsOf_StartDate = 2,
        gartadex_VendorYTDAnalysis_YTDAsOf_EndDate = 3,
        gartadex_VendorYTDAnalysis_IncludeNoActivity = 4
    }

    /// <summary>
    /// NoWeb is 0, so an unset field of this type reads as NoWeb.
    /// </summary>
    [Guid("A5EE8B65-D289-11D3-90B6-00C04F37AA48")]
    public enum Ebbrep_WebReportType
    {
        gartadex_WebReportType_NoWeb = 0,
        gartadex_WebReportType_PC = 1,
        gartadex_WebReportType_MAC = 2
    }

    [Guid("8A53E633-5924-4298-B6D0-C534B5342FE1")]
    public enum EbudLegendItems
    {
        budLegendItemGeneral = 1
    }

    [Guid("BFC5FB8B-BA0A-4515-B0A5-3942392C6D7D")]
    public enum EbuditemGeneralSettings
    {
        buditemInvalidRow = 1,
        buditemNotesPresent = 2
    }

    /// <summary>
    /// Present and Max share the value 1, which makes them aliases. Comparisons cannot tell them
    /// apart, and a switch cannot carry case labels for both. Enum.GetName or ToString for 1
    /// returns one of the two names, with no promise about which one.
    /// </summary>
    [Guid("43EDDC10-8758-4438-98B5-42738F40D978")]
    public enum EcmaSettingsMiscEntries
    {
        cmaSettingMiscEntries_Present = 1,
        cmaSettingMiscEntries_Max = 1
    }

    /// <summary>
    /// Max aliases Unapplied at 4, with the same effects as in EcmaSettingsMiscEntries. Max equals
    /// the highest status only while it is kept equal to the last value.
    /// </summary>
    [Guid("B145EDA4-3FAA-408A-AD7F-0B434F2F89DD")]
    public enum EcmaSettingsStatus
    {
        cmaSettingStatus_Applied = 1,
        cmaSettingStatus_Deleted = 2,
        cmaSettingStatus_Partially_Applied = 3,
        cmaSettingStatus_Unapplied = 4,
        cmaSettingStatus_Max = 4
    }

    /// <summary>
    /// EcrpaySettingsComponents and EsbpaySettingsComponents declare the same single value 1 under
    /// different types. Code that moves a value between them needs an explicit cast, because equal
    /// numbers do not make them the same type.
    /// </summary>
    [Guid("EC9875F9-CD1E-4BE2-A6DB-5E3101DABCAE")]
    public enum EcrpaySettingsComponents
    {
        crpaySettingComponents_Includes_misc_component = 1
    }

    [Guid("345CEC49-8FBB-4747-9F7B-AAA9ADFDC0DD")]
    public enum EcrpaySettingsStatus
    {
        crpaySettingStatus_Voided_payment = 1
    }

    /// <summary>
    /// EmployeeListMax is 2, one above the only item. Unlike the Max members of the cma settings
    /// enums, it does not alias that item.
    /// </summary>
    [Guid("29CD2479-1A02-488C-8A97-6534B42C7507")]
    public enum EmployeeListGeneralItems
    {
        EmployeeListAltRowColor = 1,
        EmployeeListMax = 2
    }

    [Guid("6D4A0B15-7CA1-4427-8891-81F4503586B1")]
    public enum EmployeeListLegendItems
    {
        EmployeeListLegendGeneral = 1
    }

    [Guid("9D4344BF-BF7A-412F-AB96-C95DEE321AD1")]
    public enum EsbpaySettingsComponents
    {
        sbpaySettingComponents_Includes_misc_component = 1
    }

    [Guid("20A71370-C68D-45F4-9939-08445EA95428")]
    public enum EsbpaySettingsStatus
    {
        sbpaySettingStatus_Voided_payment = 1
    }

    /// <summary>
    /// The six legend items are numbered 1 to 6 without gaps, so each can be reached by stepping
    /// from vcoLegendItemCategory.
    /// </summary>
    [Guid("159D84CD-1FBB-487D-9893-545C1589D03E")]
    public enum EvcoLegendItems
    {
        vcoLegendItemCategory = 1,
        vcoLegendItemType = 2,
        vcoLegendItemLevel = 3,
        vcoLegendItemStatus = 4,
        vcoLegendItemContra = 5,
        vcoLegendItemControl = 6
    }

    /// <summary>
    /// Export criteria kinds run from 1 to 6 with no 0 member, so an unset field of this type holds
    /// no named kind.
    /// </summary>
    [Guid("AF645259-2A8B-4A07-8644-03602A1CF0BB")]
    public enum ExportCriteriaTypes
    {
        xctCustom = 1,
        xctStartEndDates = 2,
        xctFuzzyStartEndDates = 3,
        xctFuzzyDate = 4,
        xctExportIDs = 5,
        xctExportFilters = 6
    }
}
