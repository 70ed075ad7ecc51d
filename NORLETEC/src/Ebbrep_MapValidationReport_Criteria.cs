using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies controls on the Specific tab.
    /// </summary>
    [Guid("30CEDB87-F6BC-449D-AEAB-3372120095C5")]
    public enum Ebbrep_MapValidationReport_Criteria
    {
        /// <summary>
        /// Criteria values here are negative, unlike the positive numbering used by the report's
        /// specific parameters.
        /// </summary>
        gartadex_MapValidationReport_Criteria_Subsidiary = -1,
        gartadex_MapValidationReport_Criteria_CurrencyType = -2,
    }
}
