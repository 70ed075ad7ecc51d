/*
 * Defines the FA security options as one enumeration with a fixed COM GUID, made of explicit codes
 * in blocks. Asset options sit at 1 to 13, transactions at 20 to 23 and configuration at 30 to 47.
 * The mail, notes, query and report options at 50 to 66 reuse the numbers of the other option
 * enums, followed by administration at 69 to 79 and dashboard at 80 to 83.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("085FE2E7-C744-43DE-A7C6-B4CBAFDD0C31")]
    public enum ESecurityFAOptions
    {
        /// <summary>
        /// Zero is secOption_FAAll and the default of any uninitialised ESecurityFAOptions value.
        /// </summary>
        secOption_FAAll = 0,
        secOption_FAAssetRecords = 1,
        secOption_FAAsset = 2,
        secOption_FAAsset_GLDistribution = 3,
        secOption_FAAsset_Activity = 4,
        secOption_FAAsset_ProjectedDepr = 5,
        secOption_FAAsset_Actions = 6,
        secOption_FAAsset_Location = 7,
        secOption_FAAsset_Attributes = 8,
        secOption_FAAsset_Media = 9,
        secOption_FAAsset_Notes = 10,
        secOption_FAAsset_HistoryOfChanges = 11,
        secOption_FAAsset_Depreciation = 12,
        secOption_FAAsset_CalculateDepreciation = 13,
        secOption_FATransactionRecords = 20,
        secOption_FATransaction = 21,
        secOption_FATransaction_Adjustments = 22,
        secOption_FATransaction_MiscEntry = 23,
        secOption_FAConfig = 30,
        secOption_FAConfig_General = 31,
        secOption_FAConfig_Attributes = 32,
        secOption_FAConfig_DeprYears = 33,
        secOption_FAConfig_CustomSchedules = 34,
        secOption_FAConfig_AssetClasses = 35,
        secOption_FAConfig_Distribution = 36,
        secOption_FAConfig_PostInfo = 37,
        secOption_FAConfig_BusRules = 38,
        secOption_FAConfig_Tables = 39,
        secOption_FAConfig_Fields = 40,
        secOption_FAConfig_DefaultAccounts = 41,
        secOption_FAConfig_Preferences = 42,
        secOption_FAConfig_InterfundEntries = 43,
        secOption_FAConfig_GeneralLedger = 44,
        /// <summary>
        /// The _VAED members at 45, 46 and 47 follow their bases at 33, 34 and 35 in the same
        /// order, each exactly twelve higher.
        /// </summary>
        secOption_FAConfig_DeprYears_VAED = 45,
        secOption_FAConfig_CustomSchedules_VAED = 46,
        secOption_FAConfig_AssetClasses_VAED = 47,
        secOption_FAMailTypes = 50,
        secOption_FAMailNames = 51,
        secOption_FANotes = 55,
        secOption_FANotePadType = 56,
        secOption_FAQuery = 60,
        secOption_FAReportTypes = 65,
        secOption_FAReportNames = 66,
        /// <summary>
        /// AssetInventory at 69 sits one below the 70 that starts the other administration members,
        /// so a range test beginning at 70 would miss it.
        /// </summary>
        secOption_FAAdmin_AssetInventory = 69,
        secOption_FAAdmin_SystemStats = 70,
        secOption_FAAdmin_Import = 71,
        secOption_FAAdmin_GlobalAdd = 72,
        secOption_FAAdmin_GlobalChange = 73,
        secOption_FAAdmin_GlobalDelete = 74,
        secOption_FAAdmin_Post = 75,
        secOption_FAAdmin_PurgeAssets = 76,
        secOption_FAAdmin_SwitchMidQuarter = 77,
        secOption_FAAdmin_CheckForDupes = 78,
        secOption_FADeleteUserTables = 79,
        secOption_FADashboard_ProjectedDepreciation = 80,
        secOption_FADashboard_Acquisition = 81,
        secOption_FADashboard_TopAssets = 82,
        secOption_FADashboard_FAQuery = 83,
    }
}
