/*
 * Numbers the ten requisition detail general-tab controls from 1 to 10 so each can be named by an
 * integer. Each value matches the member of Ebbrep_ReqDetail_SpecificParams with the same number:
 * for example, 9 is TotalAmountFrom in both.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid fixes this enum's COM identity, so it and the member values must stay stable for
    /// COM callers.
    /// </summary>
    [Guid("E0458744-D363-4834-8EE3-DAC454DBB0A9")]
    public enum Ebbrep_ReqDetail_GenTabControls
    {
        /// <summary>
        /// Values come in triples: 1–3 are the submit-date combo, start and end, and 4–6 repeat
        /// that for the needed date.
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_DateCombo_SubmitDate = 1,
        /// <summary>
        /// DateStart.Text
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_StartDate_SubmitDate = 2,
        /// <summary>
        /// DateEnd.Text
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_EndDate_SubmitDate = 3,
        /// <summary>
        /// DateCombo_DateNeeded.Text
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_DateCombo_Needed = 4,
        /// <summary>
        /// DateStart.Text
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_StartDate_Needed = 5,
        /// <summary>
        /// DateEnd.Text
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_EndDate_Needed = 6,
        /// <summary>
        /// ShowLinkedPOsCheck.Value
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_ShowLinkedPOs = 7,
        /// <summary>
        /// IncludeTotalAmountCheck.Value
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_IncludeTotalAmount = 8,
        /// <summary>
        /// nTotalAmountStart.Value
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_TotalAmountFrom = 9,
        /// <summary>
        /// nTotalAmountEnd.Value
        /// </summary>
        gartaDex_ReqDetail_GenTabControls_TotalAmountTo = 10,
    }
}
