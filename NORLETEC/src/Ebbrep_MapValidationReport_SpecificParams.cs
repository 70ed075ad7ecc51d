using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QReps for the map validation report.
    /// </summary>
    [Guid("F6776F13-0392-4916-AA01-1BEBA75CA9AD")]
    public enum Ebbrep_MapValidationReport_SpecificParams
    {
        /// <summary>
        /// Numbered from 1; these values count within the report-specific parameter range rather
        /// than standing alone.
        /// </summary>
        gartadex_MapValidationReport_Subsidiary = 1,
        gartadex_MapValidationReport_CurrencyType = 2,
    }
}
