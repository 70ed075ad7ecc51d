/*
 * Numbers 21 open-invoice report parameters from 1 to 21 with no gaps. Most date filters take
 * three consecutive values, a combo followed by start and end dates: show-invoices 2–4, discount
 * calculation 6–8, invoice date 10–12, post date 13–15 and due date 16–18.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QReps for the open invoice reports.
    /// </summary>
    [Guid("6717803E-84E6-493E-ADDB-24DF7752EAB7")]
    public enum Ebbrep_OpenInvoice_SpecificParams
    {
        gartadex_OpenInvoice_ReportFormat = 1,
        gartadex_OpenInvoice_DateCombo_ShowInvoices = 2,
        gartadex_OpenInvoice_StartDate_ShowInvoices = 3,
        gartadex_OpenInvoice_EndDate_ShowInvoices = 4,
        /// <summary>
        /// BaseOpenDateOn here and BaseAgingOn at 9 break the run of triples, so a date group's
        /// combo value cannot be derived by stepping in threes.
        /// </summary>
        gartadex_OpenInvoice_BaseOpenDateOn = 5,
        gartadex_OpenInvoice_DateCombo_CalcDiscounts = 6,
        gartadex_OpenInvoice_StartDate_CalcDiscounts = 7,
        gartadex_OpenInvoice_EndDate_CalcDiscounts = 8,
        gartadex_OpenInvoice_BaseAgingOn = 9,
        gartadex_OpenInvoice_DateCombo_InvoiceDate = 10,
        gartadex_OpenInvoice_StartDate_InvoiceDate = 11,
        gartadex_OpenInvoice_EndDate_InvoiceDate = 12,
        gartadex_OpenInvoice_DateCombo_PostDate = 13,
        gartadex_OpenInvoice_StartDate_PostDate = 14,
        gartadex_OpenInvoice_EndDate_PostDate = 15,
        gartadex_OpenInvoice_DateCombo_DueDate = 16,
        gartadex_OpenInvoice_StartDate_DueDate = 17,
        gartadex_OpenInvoice_EndDate_DueDate = 18,
        gartadex_OpenInvoice_IncludeExpireInDueDate = 19,
        gartadex_OpenInvoice_ShowTotalDiscLost = 20,
        gartadex_OpenInvoice_ShowUnappliedCMSchedule = 21,
    }
}
