/*
 * Numbers nine payment profile parameters 1–9: sections, a date combo with start and end dates at
 * 2–4, and the control report ID. Distribution and grand-total flags follow, each followed by its
 * characteristics value.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Payment profile parameters.
    /// </summary>
    [Guid("3094E4F4-78D1-4AAA-9D10-F03F5CEECFE7")]
    public enum Ebbrep_PaymentProfile_SpecificParams
    {
        gartadex_PaymentProfile_Sections = 1,
        gartadex_PaymentProfile_DateCombo = 2,
        gartadex_PaymentProfile_StartDate = 3,
        gartadex_PaymentProfile_EndDate = 4,
        gartadex_PaymentProfile_ControlReportID = 5,
        gartadex_PaymentProfile_ShowDist = 6,
        gartadex_PaymentProfile_Characteristics = 7,
        gartadex_PaymentProfile_ShowGrandTotals = 8,
        gartadex_PaymentProfile_GTCharacteristics = 9,
    }
}
