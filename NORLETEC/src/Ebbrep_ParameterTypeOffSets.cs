/*
 * Lists named base offsets in strictly ascending order from 50 to 10500, with uneven gaps between
 * neighbours. Every value is explicit, so reordering members changes nothing, but editing a number
 * changes every comparison made against it.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies parameter offsets.
    /// </summary>
    [Guid("DDBF00F2-E3E1-11D3-9068-00C04F44F100")]
    public enum Ebbrep_ParameterTypeOffSets
    {
        gartadex_OffSet_Query = 50,
        /// <summary>
        /// Names mix OffSet and Offset spellings, so a name search for one spelling misses members
        /// that use the other.
        /// </summary>
        gartadex_Offset_MultiColHeadings = 90,
        gartadex_OffSet_Format = 100,
        gartadex_OffSet_MagneticMedia = 200,
        gartadex_OffSet_Aging = 250,
        gartadex_OffSet_Attributes = 300,
        gartadex_OffSet_FieldsToInclude = 400,
        gartadex_Offset_Columns = 700,
        gartadex_OffSet_Mailformat = 800,
        gartadex_OffSet_ReturnAddress = 850,
        gartadex_OffSet_FormAlignment = 900,
        gartadex_OffSet_TruncationReports = 950,
        /// <summary>
        /// The gap to the next member varies: Query at 50 to MultiColHeadings at 90 leaves 40
        /// values, and ReportSpecific at 1000 to TransactionDetail at 1400 leaves 400. A new member
        /// must take a value not already listed.
        /// </summary>
        gartadex_OffSet_ReportSpecific = 1000,
        gartadex_OffSet_TransactionDetail = 1400,
        gartadex_OffSet_Clients = 1500,
        gartadex_OffSet_AddressDetail = 1600,
        gartadex_OffSet_FinanceCharge = 1650,
        gartadex_Offset_NameFormats = 1700,
        gartadex_Offset_TransactionSort = 1750,
        gartadex_Offset_StatementFormat = 1800,
        gartadex_Offset_StatementMessage = 1850,
        gartadex_Offset_StatementHeader = 1900,
        gartadex_Offset_EA_TranscriptHeader = 2000,
        gartadex_Offset_EA_TranscriptFooter = 2100,
        /// <summary>
        /// From here values jump to 7000 and climb in steps of 300 for the AP, AR and GL filters.
        /// They then go to 8000 and 9000, and in steps of 100 up to 10000.
        /// </summary>
        gartadex_Offset_APFilters = 7000,
        gartadex_Offset_ARFilters = 7300,
        gartadex_Offset_GLFilters = 7600,
        gartadex_Offset_Filters = 8000,
        gartadex_Offset_Details = 9000,
        gartadex_Offset_SummaryNotes = 9100,
        gartadex_Offset_MarkingColumns = 9200,
        gartadex_Offset_EA_Status_Columns = 9300,
        gartadex_Offset_EA_RelationshipFilters = 9400,
        gartadex_Offset_EA_Contact_Columns = 9500,
        gartadex_Offset_EA_Meetings = 9600,
        gartadex_Offset_EA_Contacts = 9700,
        gartadex_Offset_EA_TranscriptSections = 9800,
        gartadex_Offset_EA_Address = 9900,
        gartadex_Offset_EA_RelationAddress = 10000,
        gartadex_OffSet_Format2 = 10050,
        gartadex_OffSet_FinancialAid = 10200,
        gartadex_OffSet_AdvancedDeposits = 10250,
        gartadex_OffSet_AutoPay = 10300,
        gartadex_OffSet_Export = 10350,
        gartadex_Offset_PY_Address = 10400,
        gartadex_Offset_PY_EmergencyContact = 10450,
        gartadex_Offset_SBDeferredPaymentPlans = 10500,
    }
}
