namespace NORLETEC
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Criteria for the requisition detail report. The positive values 1 and 2 name the report and
    /// output query, and the negative values name the filter criteria from -1 to -14; a new
    /// criterion takes the next unused negative value.
    /// </summary>
    [Guid("EE7DC6C3-79BC-4D17-AD83-6AB05EEBEE52")]
    public enum Ebbrep_ReqDetail_Criteria
    {
        /// <summary>
        /// inRptName.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_ReportName = 1,
        /// <summary>
        /// txtOutputQuery.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_OutputQuery = 2,
        /// <summary>
        /// Submit Date
        /// </summary>
        gartaDex_ReqDetail_Criteria_SubmitDate = -1,
        /// <summary>
        /// DateNeeded
        /// </summary>
        gartaDex_ReqDetail_Criteria_DateNeeded = -2,
        /// <summary>
        /// IncludeTotalAmount
        /// </summary>
        gartaDex_ReqDetail_Criteria_IncludeAmount = -3,
        /// <summary>
        /// Requisitions.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_Requisitions = -4,
        /// <summary>
        /// ReqStatus.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_ReqStatus = -5,
        /// <summary>
        /// Departments.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_Departments = -6,
        /// <summary>
        /// SubmittedBy.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_SubmittedBy = -7,
        /// <summary>
        /// Owner.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_Owner = -8,
        /// <summary>
        /// WaitingFor.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_WaitingFor = -9,
        /// <summary>
        /// DeliverTo.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_DeliverTo = -10,
        /// <summary>
        /// Products.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_Products = -11,
        /// <summary>
        /// Vendors.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_Vendors = -12,
        /// <summary>
        /// LineItemStatus.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_LineItemStatus = -13,
        /// <summary>
        /// Attributes.Text
        /// </summary>
        gartaDex_ReqDetail_Criteria_RequisitionAttributes = -14,
    }
}
