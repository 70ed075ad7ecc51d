/*
 * Numbers the five sort orders for the requisition detail report, 1 to 5. Callers use these
 * integers, so renumbering changes their meaning.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("23EE887C-36F8-4924-A229-97FE6310F5E0")]
    public enum Ebbrep_ReqDetail_SortOptions
    {
        gartaDex_ReqDetail_SortOption_RequisitionNumber = 1,
        gartaDex_ReqDetail_SortOption_ApprovalStatus = 2,
        gartaDex_ReqDetail_SortOption_Vendor = 3,
        gartaDex_ReqDetail_SortOption_Product = 4,
        gartaDex_ReqDetail_SortOption_TotalAmount = 5,
    }
}
