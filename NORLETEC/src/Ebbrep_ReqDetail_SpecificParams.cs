namespace NORLETEC
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Parameters specific to the requisition detail report. Values 1 to 10 match the general tab
    /// control values one for one, so 7 here pairs with control 7.
    /// </summary>
    [Guid("B86EB088-5F84-41EA-9551-AA71C084E16C")]
    public enum Ebbrep_ReqDetail_SpecificParams
    {
        /// <summary>
        /// Submit Date
        /// </summary>
        gartaDex_ReqDetail_SubmitDate_DateType = 1,
        /// <summary>
        /// Submit Date
        /// </summary>
        gartaDex_ReqDetail_SubmitDate_StartDate = 2,
        /// <summary>
        /// Submit Date
        /// </summary>
        gartaDex_ReqDetail_SubmitDate_EndDate = 3,
        /// <summary>
        /// Needed
        /// </summary>
        gartaDex_ReqDetail_Needed_DateType = 4,
        /// <summary>
        /// Needed
        /// </summary>
        gartaDex_ReqDetail_Needed_StartDate = 5,
        /// <summary>
        /// Needed
        /// </summary>
        gartaDex_ReqDetail_Needed_EndDate = 6,
        /// <summary>
        /// Checked
        /// </summary>
        gartaDex_ReqDetail_ShowLinkedPOs = 7,
        /// <summary>
        /// Checked
        /// </summary>
        gartaDex_ReqDetail_IncludeTotalAmount = 8,
        /// <summary>
        /// Strings.Format(CLng(nTotalAmountStart.Value))
        /// </summary>
        gartaDex_ReqDetail_TotalAmountFrom = 9,
        /// <summary>
        /// Strings.Format(CLng(nTotalAmountEnd.Value))
        /// </summary>
        gartaDex_ReqDetail_TotalAmountTo = 10,
    }
}
