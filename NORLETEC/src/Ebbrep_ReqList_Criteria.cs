namespace NORLETEC
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Criteria for the requisition list report, numbered like the detail criteria. There are no
    /// product, vendor or line item status filters, so attributes take -11 here and -14 in the
    /// detail criteria.
    /// </summary>
    [Guid("A768B1CF-57D8-45FF-A9D0-B1237262888C")]
    public enum Ebbrep_ReqList_Criteria
    {
        /// <summary>
        /// inRptName.Text
        /// </summary>
        gartaDex_ReqList_Criteria_ReportName = 1,
        /// <summary>
        /// txtOutputQuery.Text
        /// </summary>
        gartaDex_ReqList_Criteria_OutputQuery = 2,
        /// <summary>
        /// Submitted On
        /// </summary>
        gartaDex_ReqList_Criteria_SubmittedOn = -1,
        /// <summary>
        /// Date Needed
        /// </summary>
        gartaDex_ReqList_Criteria_DateNeeded = -2,
        /// <summary>
        /// Include Total Amount
        /// </summary>
        gartaDex_ReqList_Criteria_IncludeTotalAmount = -3,
        /// <summary>
        /// Requisitions.Text
        /// </summary>
        gartaDex_ReqList_Criteria_Requisitions = -4,
        /// <summary>
        /// ReqStatus.Text
        /// </summary>
        gartaDex_ReqList_Criteria_ReqStatus = -5,
        /// <summary>
        /// Department.Text
        /// </summary>
        gartaDex_ReqList_Criteria_Departments = -6,
        /// <summary>
        /// SubmittedBy.Text
        /// </summary>
        gartaDex_ReqList_Criteria_SubmittedBy = -7,
        /// <summary>
        /// Owner.Text
        /// </summary>
        gartaDex_ReqList_Criteria_Owner = -8,
        /// <summary>
        /// WaitingFor.Text
        /// </summary>
        gartaDex_ReqList_Criteria_WaitingFor = -9,
        /// <summary>
        /// DeliverTo.Text
        /// </summary>
        gartaDex_ReqList_Criteria_DeliverTo = -10,
        /// <summary>
        /// Attributes.Text
        /// </summary>
        gartaDex_ReqList_Criteria_RequisitionAttributes = -11,
    }
}
