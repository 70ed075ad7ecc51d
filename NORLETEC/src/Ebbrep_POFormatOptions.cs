/*
 * Numbers three printer formats, one pre-printed and two blank-paper layouts, at 1–3 with a fixed
 * COM GUID.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies printer format options.
    /// </summary>
    [Guid("3B9F8F8C-987A-4554-A429-CC3C8D633326")]
    public enum Ebbrep_POFormatOptions
    {
        gartadex_POFormatOptions_LaserPrePrinted = 1,
        gartadex_POFormatOptions_LaserBlankPaper1 = 2,
        gartadex_POFormatOptions_LaserBlankPaper2 = 3,
    }
}
