/*
 * Declares integer-valued enumerations for filter settings, each marked with a fixed COM GUID so
 * that each type keeps the same identity when exported to a type library or used through interop.
 * The enums hold no logic and share no state. Their underlying type is int, so the numeric values,
 * not the member names or their declared order, are what must stay stable. Most sets start at 1,
 * which leaves 0, the default of any enum field, without a name.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The GUID attribute fixes the type's identity for COM, so changing it makes the enum a
    /// different type to any COM client that recorded this GUID.
    /// </summary>
    [
        Guid("2EE407D1-5E2F-11D4-906D-00C04F6501E7")
    ]
    public enum bbFilterAttributeActionTypes
    {
        /// <summary>
        /// Exclude is 2 and Include is 1. Listing them out of numeric order has no effect because
        /// each member carries an explicit value. default(bbFilterAttributeActionTypes) is 0, which
        /// neither member names.
        /// </summary>
        bbFilterAttributeActionType_Exclude = 2,
        bbFilterAttributeActionType_Include = 1
    }

    [
        Guid("FFCF3632-CF87-11D3-90B4-00C04F37AA48")
    ]
    public enum bbFilterCompareMethods
    {
        /// <summary>
        /// Values 0 through 7 are each used once, so every integer in that range maps to exactly
        /// one name. The value 0 makes fcm_BinaryCompare the value of an uninitialized field of
        /// this type.
        /// </summary>
        fcm_BinaryCompare = 0,
        fcm_BitwiseCompare = 7,
        fcm_ContainedInFilterValue = 5,
        fcm_GreaterThanOrEqual = 2,
        fcm_LessThanOrEqual = 3,
        fcm_NotEqualTo = 6,
        fcm_TextCompare = 1,
        fcm_TextCompareMulti = 4
    }

    [
        Guid("950CDF47-0805-11D4-9055-00C04F6501E7")
    ]
    public enum bbFilterIncludeOptions
    {
        /// <summary>
        /// Each value is a distinct power of two (1, 2, 4, 8, and 0x10 = 16), so each option
        /// occupies its own bit. The enum has no Flags attribute, so a combined value such as 2 | 4
        /// = 6 prints as the number 6 rather than as member names.
        /// </summary>
        bbFilterIncludeOption_All = 1,
        bbFilterIncludeOption_None = 0x10,
        bbFilterIncludeOption_Query = 8,
        bbFilterIncludeOption_Range = 4,
        bbFilterIncludeOption_Selected = 2
    }

    [
        Guid("02EE1031-16F9-11D4-9057-00C04F6501E7")
    ]
    public enum bbFilterLookupTypes
    {
        /// <summary>
        /// Values 1 through 8 each appear once. Because 0 is unnamed, a zero value matches no
        /// lookup type and Enum.IsDefined returns false for it.
        /// </summary>
        bbFilterLookupType_Attribute = 5,
        bbFilterLookupType_CodeTable = 1,
        bbFilterLookupType_DataObjectArray = 4,
        bbFilterLookupType_QueryOnly = 7,
        bbFilterLookupType_SpecificField = 6,
        bbFilterLookupType_StaticCodeTable = 2,
        bbFilterLookupType_StaticCodeTable_Bitmask = 8,
        bbFilterLookupType_StaticLocalTable = 3
    }

    [
        Guid("536833D1-01B6-49E0-8BAC-C0BD81190B59")
    ]
    public enum bbFilterRecordTypes
    {
        /// <summary>
        /// Values run from 1 to 8 with no gaps or repeats, and the members are listed
        /// alphabetically rather than by value.
        /// </summary>
        bbFilterRecordType_AccrueAttendance = 7,
        bbFilterRecordType_EACourse = 1,
        bbFilterRecordType_EAFaculty = 8,
        bbFilterRecordType_Integration = 6,
        bbFilterRecordType_PYCompType = 3,
        bbFilterRecordType_PYEmployee = 2,
        bbFilterRecordType_PYLiability = 5,
        bbFilterRecordType_PYTimeBatch = 4
    }

    [
        Guid("852B4F61-A2AC-11D4-909E-00C04F6501E7")
    ]
    public enum bbFilterStaticTables
    {
        /// <summary>
        /// Members run consecutively from 1 to 96 in declaration order, with one value per table.
        /// </summary>
        bbFilterStaticTable_RecurringBatches = 1,
        bbFilterStaticTable_AccountAttributes = 2,
        bbFilterStaticTable_ProjectAttributes = 3,
        bbFilterStaticTable_TransactionAttributes = 4,
        bbFilterStaticTable_Users = 5,
        bbFilterStaticTable_AFN7Systems = 6,
        bbFilterStaticTable_FeeSchedules = 7,
        bbFilterStaticTable_VendorAttributes = 8,
        bbFilterStaticTable_InvoiceCreditMemoAttributes = 9,
        bbFilterStaticTable_PurchaseOrderAttributes = 10,
        bbFilterStaticTable_Banks = 11,
        bbFilterStaticTable_POShipTypes = 12,
        bbFilterStaticTable_Company = 13,
        bbFilterStaticTable_ISCategories = 14,
        bbFilterStaticTable_Pools = 15,
        bbFilterStaticTable_ProjectActionAttributes = 16,
        bbFilterStaticTable_VendorActionAttributes = 17,
        bbFilterStaticTable_AssetClasses = 18,
        bbFilterStaticTable_DepreciationMethods = 19,
        bbFilterStaticTable_AssetAttributes = 20,
        bbFilterStaticTable_FATransactionTypes = 21,
        bbFilterStaticTable_FAActionAttributes = 22,
        bbFilterStaticTable_ARClientAttributes = 23,
        bbFilterStaticTable_ARBillingItemAttributes = 24,
        bbFilterStaticTable_ARDocumentAttributes = 25,
        bbFilterStaticTable_ARActionAttributes = 26,
        bbFilterStaticTable_ARPaymentAttributes = 27,
        bbFilterStaticTable_CRClients = 28,
        bbFilterStaticTable_RequisitionAttributes = 29,
        bbFilterStaticTable_RequisitionUsers = 30,
        bbFilterStaticTable_RequisitionApprovers = 31,
        bbFilterStaticTable_EARoomAttributes = 32,
        bbFilterStaticTable_EASkills = 33,
        bbFilterStaticTable_EAFacultyAttributes = 34,
        bbFilterStaticTable_EAStudentAttributes = 35,
        bbFilterStaticTable_EAApplicantAttributes = 36,
        bbFilterStaticTable_EAOrganizationAttributes = 37,
        bbFilterStaticTable_EAIndividualAttributes = 38,
        bbFilterStaticTable_EACourseAttributes = 39,
        bbFilterStaticTable_EAActionAttributes = 40,
        bbFilterStaticTable_EASchools = 41,
        bbFilterStaticTable_EAAttendanceCode = 42,
        bbFilterStaticTable_EATracks = 43,
        bbFilterStaticTable_EAGPACalculations = 44,
        bbFilterStaticTable_EAPerformanceCategories = 45,
        bbFilterStaticTable_EARankCalculations = 46,
        bbFilterStaticTable_PYEmployeeAttributes = 47,
        bbFilterStaticTable_PYEmployee = 48,
        bbFilterStaticTable_PYDepartments = 49,
        bbFilterStaticTable_PYPositionAttributes = 50,
        bbFilterStaticTable_PYPosition = 51,
        bbFilterStaticTable_PYEvents = 52,
        bbFilterStaticTable_PYEventAttributes = 53,
        bbFilterStaticTable_PYPayTypes = 54,
        bbFilterStaticTable_PYPayTypeAttributes = 55,
        bbFilterStaticTable_PYPayCategories = 56,
        bbFilterStaticTable_PYPayStubID = 57,
        bbFilterStaticTable_EABlocks = 58,
        bbFilterStaticTable_EAPeriods = 59,
        bbFilterStaticTable_EAClassAttributes = 60,
        bbFilterStaticTable_EAAddressAttributes = 61,
        bbFilterStaticTable_PYActionAttributes = 62,
        bbFilterStaticTable_PYTracks = 63,
        bbFilterStaticTable_EASchoolsPlusNone = 64,
        bbFilterStaticTable_PYAttendanceCodes = 65,
        bbFilterStaticTable_PYTimeEntryBatches = 66,
        bbFilterStaticTable_PYCompensationAttributes = 67,
        bbFilterStaticTable_SBActionAttributes = 68,
        bbFilterStaticTable_PYFederalTax = 69,
        bbFilterStaticTable_PYStateTax = 70,
        bbFilterStaticTable_PYLocalTax = 71,
        bbFilterStaticTable_SBStudentAttributes = 72,
        bbFilterStaticTable_SBIndividualAttributes = 73,
        bbFilterStaticTable_SBOrganizationAttributes = 74,
        bbFilterStaticTable_PYAttendancePlan = 75,
        bbFilterStaticTable_SBBillingItemAttributes = 76,
        bbFilterStaticTable_PYEmpAttendancePlan = 77,
        bbFilterStaticTable_SBTransactionAttributes = 78,
        bbFilterStaticTable_EAFinancialAidAttributes = 79,
        bbFilterStaticTable_EAActionLetters = 80,
        bbFilterStaticTable_EAAttendanceLetters = 81,
        bbFilterStaticTable_EAChecklistLetters = 82,
        bbFilterStaticTable_EAConductLetters = 83,
        bbFilterStaticTable_REConstCodes = 84,
        bbFilterStaticTable_SBStudentClassOf = 85,
        bbFilterStaticTable_IntegrationMatchStatus = 86,
        bbFilterStaticTable_IntegrationConflicts = 87,
        bbFilterStaticTable_PYAttendanceAttributes = 88,
        bbFilterStaticTable_GrantsAttributes = 89,
        bbFilterStaticTable_EAResidenceHalls = 90,
        bbFilterStaticTable_SBDeferredPaymentPlanUsingDates = 91,
        bbFilterStaticTable_SBDeferredPaymentPlanScheduleStatus = 92,
        bbFilterStaticTable_EATestEquivalents = 93,
        bbFilterStaticTable_EAGeographicMarket = 94,
        bbFilterStaticTable_EAActiveSchools = 95,
        bbFilterStaticTable_EASchoolGradeLevels = 96,
        /// <summary>
        /// This member repeats the value 96 of bbFilterStaticTable_EASchoolGradeLevels, so it
        /// equals both the count of tables and the highest table value, and a loop from 1 to it
        /// inclusive visits every table. Because two names share 96, Enum.GetName or ToString on
        /// that value may return either name. Adding a table means raising this value to match.
        /// </summary>
        bbNUMFILTERSTATICTABLES = 96
    }
}
