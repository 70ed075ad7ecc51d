/*
 * Numbers eight General-tab controls 1–8 for project financial statements. Their values equal the
 * first eight project financial statement parameters, so a control number doubles as its parameter
 * number.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies controls on the General tab.
    /// </summary>
    [Guid("3F2A48C1-335E-42CC-9BA7-3B2FD741F4E1")]
    public enum Ebbrep_ProjectFinStatements_GenTabControls
    {
        gartaDex_ProjectFinStatements_GenTabControls_StatementType = 1,
        gartaDex_ProjectFinStatements_GenTabControls_PrimaryDetailLevel = 2,
        gartaDex_ProjectFinStatements_GenTabControls_SecondaryDetailLevel = 3,
        gartaDex_ProjectFinStatements_GenTabControls_IncludeSecondaryDetailLevel = 4,
        gartaDex_ProjectFinStatements_GenTabControls_PrintStatementSeparately = 5,
        /// <summary>
        /// Zero-balance is 6 and inactive is 7 here, the reverse of their order among the negative
        /// criteria values.
        /// </summary>
        gartaDex_ProjectFinStatements_GenTabControls_IncludeNoActivityZeroBalance = 6,
        gartaDex_ProjectFinStatements_GenTabControls_IncludeInactive = 7,
        gartaDex_ProjectFinStatements_GenTabControls_IncludeNoActivityWithBalance = 8,
    }
}
