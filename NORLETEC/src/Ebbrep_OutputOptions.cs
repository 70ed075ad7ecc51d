using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Used in the type parameter for the CreateOutputQuery method.
    /// </summary>
    [Guid("667AF117-4E0B-4CD6-9621-A477D33374D8")]
    public enum Ebbrep_OutputOptions
    {
        /// <summary>
        /// Values start at 1, so zero is never a valid output option.
        /// </summary>
        gartadex_OutputOption_Report = 1,
        gartadex_OutputOption_AccessDatabase = 2,
    }
}
