using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the purchase order reports.
    /// </summary>
    [Guid("5CF6E387-B3DB-4405-9046-32550654F1D3")]
    public enum Ebbrep_OverdueShipments_SpecificParams
    {
        /// <summary>
        /// The date combo, start and end dates use values 1 to 3 in that order.
        /// </summary>
        gartadex_OverdueShipments_Overdue_DateCombo = 1,
        gartadex_OverdueShipments_Overdue_StartDate = 2,
        gartadex_OverdueShipments_Overdue_EndDate = 3,
    }
}
