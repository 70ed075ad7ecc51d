/*
 * Numbers nine criterion controls as three groups of three: Address at 1–3, Charges at 4–6 and
 * Body at 7–9. Each group runs Name, Otherwise, FollowedBy, the same numbering
 * Ebbrep_NameFormatSpecificParams uses.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies criterion controls on the Specific tab.
    /// </summary>
    [Guid("273DBCA4-DE1C-442A-A37C-ED910D5F163A")]
    public enum Ebbrep_NameFormatControls
    {
        gartaDex_NameFormatControls_AddressName = 1,
        gartaDex_NameFormatControls_AddressOtherwise = 2,
        gartaDex_NameFormatControls_AddressFollowedBy = 3,
        gartaDex_NameFormatControls_ChargesName = 4,
        gartaDex_NameFormatControls_ChargesOtherwise = 5,
        gartaDex_NameFormatControls_ChargesFollowedBy = 6,
        gartaDex_NameFormatControls_BodyName = 7,
        gartaDex_NameFormatControls_BodyOtherwise = 8,
        gartaDex_NameFormatControls_BodyFollowedBy = 9,
    }
}
