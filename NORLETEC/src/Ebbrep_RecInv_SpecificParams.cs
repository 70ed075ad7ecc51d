using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QReps for the Receiving Invoice report.
    /// </summary>
    [Guid("8DB94F7B-E5BA-4560-AF05-3343DB9B7917")]
    public enum Ebbrep_RecInv_SpecificParams
    {
        /// <summary>
        /// The date type, start and end take values 1 to 3, followed by the distribution options.
        /// </summary>
        gartadex_RecInv_DateType = 1,
        gartadex_RecInv_StartDate = 2,
        gartadex_RecInv_EndDate = 3,
        gartadex_RecInv_ShowDist = 4,
        gartadex_RecInv_Characteristics = 5,
    }
}
