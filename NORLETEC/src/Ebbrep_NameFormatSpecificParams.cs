/*
 * Numbers nine name-format parameters, Address, Charges and Body at 1–3, 4–6 and 7–9, each ordered
 * Name, Otherwise, FollowedBy. It matches Ebbrep_NameFormatControls value for value, so a
 * control's number equals its parameter's.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QReps for the print control reports.
    /// </summary>
    [Guid("8285EA6E-18E4-474F-967A-0775DB3B6378")]
    public enum Ebbrep_NameFormatSpecificParams
    {
        gartaDex_NameFormat_AddressName = 1,
        gartaDex_NameFormat_AddressOtherwise = 2,
        gartaDex_NameFormat_AddressFollowedBy = 3,
        gartaDex_NameFormat_ChargesName = 4,
        gartaDex_NameFormat_ChargesOtherwise = 5,
        gartaDex_NameFormat_ChargesFollowedBy = 6,
        gartaDex_NameFormat_BodyName = 7,
        gartaDex_NameFormat_BodyOtherwise = 8,
        gartaDex_NameFormat_BodyFollowedBy = 9,
    }
}
