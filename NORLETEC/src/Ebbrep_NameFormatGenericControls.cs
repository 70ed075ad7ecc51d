/*
 * Numbers eleven criterion controls: two sets of primary and secondary source and format controls
 * at 1–4 and 5–8, then three FollowedBy controls at 9–11.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies criterion controls on the Specific tab.
    /// </summary>
    [Guid("F5571E55-F6C0-4E17-9D12-2A76F5F91F03")]
    public enum Ebbrep_NameFormatGenericControls
    {
        gartaDex_NameFormatGenericControls_PrimarySource1 = 1,
        gartaDex_NameFormatGenericControls_PrimaryFormat1 = 2,
        gartaDex_NameFormatGenericControls_SecondarySource1 = 3,
        gartaDex_NameFormatGenericControls_SecondaryFormat1 = 4,
        gartaDex_NameFormatGenericControls_PrimarySource2 = 5,
        gartaDex_NameFormatGenericControls_PrimaryFormat2 = 6,
        gartaDex_NameFormatGenericControls_SecondarySource2 = 7,
        gartaDex_NameFormatGenericControls_SecondaryFormat2 = 8,
        /// <summary>
        /// The generic parameter enum has only one source and format set, so its FollowedByOrgID is
        /// 5, not 9. These three controls cannot share a number with their parameters.
        /// </summary>
        gartaDex_NameFormatGenericControls_FollowedByOrgID = 9,
        gartaDex_NameFormatGenericControls_FollowedByCFDA = 10,
        gartaDex_NameFormatGenericControls_FollowedByContactName = 11,
    }
}
