using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies criterion controls on the General tab.
    /// </summary>
    [Guid("6AB85F35-64D2-45E5-8970-4F3273AD5894")]
    public enum Ebbrep_ProjBudget_GenTabControls
    {
        /// <summary>
        /// Numbering starts at 12, so these values are not meant to be read as counts from 1.
        /// </summary>
        gartadex_ProjBudget_GenTabControls_ReportType = 12,
        gartadex_ProjBudget_GenTabControls_IncludeProjectsNoActivity = 13,
    }
}
