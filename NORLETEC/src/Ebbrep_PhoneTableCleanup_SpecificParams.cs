using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the Phone Table Cleanup report.
    /// </summary>
    [Guid("6331F02A-D85E-4B92-80FE-29BE3D080A3E")]
    public enum Ebbrep_PhoneTableCleanup_SpecificParams
    {
        /// <summary>
        /// Numbered from 1; ToReplace and ReplaceWith are kept next to each other as a pair.
        /// </summary>
        gartadex_PhoneTableCleanup_Exceptions = 1,
        gartadex_PhoneTableCleanup_RunDate = 2,
        gartadex_PhoneTableCleanup_RunBy = 3,
        gartadex_PhoneTableCleanup_ToReplace = 4,
        gartadex_PhoneTableCleanup_ReplaceWith = 5,
    }
}
