/*
 * Defines the security options for the AO area as a single enumeration with a fixed COM GUID, a
 * flat list of named integer codes. Every member has an explicit value, so declaration order has
 * no effect and adding a member never shifts the others. Values fall in loose blocks of ten or
 * twenty that share a name prefix, with unused numbers between blocks; for example, nothing is
 * declared from 13 through 20 or from 33 through 49.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// The GuidAttribute fixes the identity this enumeration has when exported to a COM type
    /// library; changing it, or any member value, changes what COM clients see for the same name.
    /// </summary>
    [Guid("6059C0F7-6FDC-4D56-9A9F-3CD658167FA6")]
    public enum ESecurityAOOptions
    { 
        /// <summary>
        /// Zero is the enum's default, so an uninitialised ESecurityAOOptions variable or field
        /// holds secOption_AOAll.
        /// </summary>
        secOption_AOAll = 0,
        secOption_AOConfig = 1,
        secOption_AOConfig_General = 2,
        /// <summary>
        /// Values 3 and 8 are unused, so casting either integer gives an unnamed value for which
        /// Enum.IsDefined returns false.
        /// </summary>
        secOption_AOConfig_AcademicYears = 4,
        secOption_AOConfig_Salutations = 5,
        secOption_AOConfig_Attributes = 6,
        secOption_AOConfig_Letters = 7,
        secOption_AOConfig_BusRules = 9,
        secOption_AOConfig_Tables = 10,
        secOption_AOConfig_Fields = 11,
        secOption_AOConfig_CustomViews = 12,
        /// <summary>
        /// From here to 32 the _VAED names follow their base names: 23 and 24, 25 and 26, and so on
        /// up to 31 and 32 pair odd with even, while the bases of 21 and 22 sit far away at 4 and
        /// 7.
        /// </summary>
        secOption_AOConfig_AcademicYears_VAED = 21,
        secOption_AOConfig_Letters_VAED = 22,
        secOption_AOConfig_Tracks = 23,
        secOption_AOConfig_Tracks_VAED = 24,
        secOption_AOConfig_PromotionSchedules = 25,
        secOption_AOConfig_PromotionSchedules_VAED = 26,
        secOption_AOConfig_TestTypeDefinitions = 27,
        secOption_AOConfig_TestTypeDefinitions_VAED = 28,
        secOption_AOConfig_TestEquivalents = 29,
        secOption_AOConfig_TestEquivalents_VAED = 30,
        secOption_AOConfig_RecruiterCalculations = 31,
        secOption_AOConfig_RecruiterCalculations_VAED = 32,
        secOption_AOMailTypes = 50,
        secOption_AOMailNames = 51,
        secOption_AONotes = 55,
        secOption_AONotePadType = 56,
        secOption_AOQuery = 60,
        secOption_AOReportTypes = 65,
        secOption_AOReportNames = 66,
        secOption_AOAdmin_SystemStats = 70,
        secOption_AOAdmin_Import = 71,
        secOption_AOAdmin_GlobalAdd = 72,
        secOption_AOAdmin_GlobalChange = 73,
        secOption_AOAdmin_GlobalDelete = 74,
        secOption_AOAdmin_GlobalAddActions = 75,
        secOption_AOAdmin_GlobalAddCheckList = 76,
        secOption_AOAdmin_StatusWizards = 77,
        /// <summary>
        /// TypeLibVar(64) is TypeLibVarFlags.FHidden, which hides only this member in an exported
        /// type library; the value 78 stays fully usable from C#.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVar(64)]
        secOption_AOAdmin_StatusWizards_VAED = 78,
        secOption_AOAdmin_SetUpSystem = 79,
        secOption_AODeleteUserTables = 80,
        secOption_AODashboard_AOQuery = 90,
        secOption_AODashboard_AOTestAnalysis = 91,
        secOption_AODashboard_AOStatusBreakdown = 92,
        secOption_AODashboard_AOSeats = 93,
        secOption_AODashboard_AODemographics = 94,
        secOption_AODashboard_AOStatusPipeline = 95,
        /// <summary>
        /// From here each record block opens with a ...Records member at a multiple of twenty and
        /// the single-record member one above it: 100 and 101 for applicants, 120 and 121, 140 and
        /// 141, 160 and 161, 180 and 181. The related sub-options follow in sequence.
        /// </summary>
        secOption_AOApplicantRecords = 100,
        secOption_AOApplicant = 101,
        secOption_AOApplicant_Attributes = 102,
        secOption_AOApplicant_Notes = 103,
        secOption_AOApplicant_Applications = 104,
        secOption_AOApplicant_AddSals = 105,
        secOption_AOApplicant_Address = 106,
        secOption_AOApplicant_FinancialAid = 107,
        secOption_AOApplicant_Media = 108,
        secOption_AOApplicant_Medical = 109,
        secOption_AOApplicant_Education = 110,
        secOption_AOApplicant_Relationships = 111,
        secOption_AOApplicant_Actions = 112,
        secOption_AOApplicant_Activities = 113,
        secOption_AOApplicant_Tests = 114,
        secOption_AOApplicant_Checklists = 115,
        secOption_AOApplicant_StatusLogEntries = 116,
        secOption_AOApplicant_History = 117,
        secOption_AOApplicant_Biographical = 118,
        secOption_AOFacultyRecords = 120,
        secOption_AOFaculty = 121,
        secOption_AOFaculty_Address = 122,
        secOption_AOFaculty_AddSals = 123,
        secOption_AOFaculty_Attributes = 124,
        secOption_AOFaculty_Notes = 125,
        secOption_AOFaculty_Media = 126,
        secOption_AOFaculty_Relationships = 127,
        secOption_AOFaculty_Actions = 128,
        secOption_AOFaculty_OnlinePassword = 129,
        secOption_AOFaculty_History = 130,
        secOption_AOFaculty_Biographical = 131,
        secOption_AOOrganizationRecords = 140,
        secOption_AOOrganization = 141,
        secOption_AOOrganization_Addresses = 142,
        secOption_AOOrganization_Relationships = 143,
        secOption_AOOrganization_Attributes = 144,
        secOption_AOOrganization_Notes = 145,
        secOption_AOOrganization_Actions = 146,
        secOption_AOOrganization_History = 147,
        secOption_AOOrganization_Organization = 148,
        secOption_AOIndividualRecords = 160,
        secOption_AOIndividual = 161,
        secOption_AOIndividual_Address = 162,
        secOption_AOIndividual_AddSals = 163,
        secOption_AOIndividual_Relationships = 164,
        secOption_AOIndividual_Attributes = 165,
        secOption_AOIndividual_Notes = 166,
        secOption_AOIndividual_Actions = 167,
        secOption_AOIndividual_OnlinePassword = 168,
        secOption_AOIndividual_Media = 169,
        secOption_AOIndividual_ConvertToFaculty = 170,
        secOption_AOIndividual_ConvertToApplicant = 171,
        secOption_AOIndividual_History = 172,
        secOption_AOIndividual_Biographical = 173,
        secOption_AORoomRecords = 180,
        secOption_AORooms = 181,
        secOption_AORooms_Attributes = 182,
        secOption_AORooms_Schedules = 183,
        secOption_AORooms_Restrictions = 184,
        secOption_AORooms_Courses = 185,
        /// <summary>
        /// The numbers from 190 to 200 are a mixed tail rather than one block, so a member's prefix
        /// cannot be inferred from its numeric range here.
        /// </summary>
        secOption_AOAdmin_MergeRecords = 190,
        secOption_AOAdmin_CheckForDupes = 191,
        secOption_AOConfigureAndCustomize = 195,
        secOption_AONetInquiry = 196,
        secOption_AODownload = 197,
        secOption_AOIntegration = 200,
    }
}
