/*
 * Numbers the seven generic name-format parameters: one primary and secondary source and format
 * set at 1–4, then FollowedBy flags at 5–7, four below their counterparts in
 * Ebbrep_NameFormatGenericControls.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the generic name format.
    /// </summary>
    [Guid("D1EF9CBF-FD77-41F4-A41B-7908EE003C93")]
    public enum Ebbrep_NameFormatGeneric_SpecificParams
    {
        gartaDex_NameFormatGeneric_PrimarySource = 1,
        gartaDex_NameFormatGeneric_PrimaryFormat = 2,
        gartaDex_NameFormatGeneric_SecondarySource = 3,
        gartaDex_NameFormatGeneric_SecondaryFormat = 4,
        gartaDex_NameFormatGeneric_FollowedByOrgID = 5,
        gartaDex_NameFormatGeneric_FollowedByCFDA = 6,
        gartaDex_NameFormatGeneric_FollowedByContactName = 7,
    }
}
