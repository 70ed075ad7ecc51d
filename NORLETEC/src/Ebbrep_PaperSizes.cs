using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Paper sizes for QAPI reports.
    /// </summary>
    [Guid("F368C2A2-6CAC-4B0C-B9EE-0324D8734145")]
    public enum Ebbrep_PaperSizes
    {
        /// <summary>
        /// Values start at 1, so zero is not a listed paper size.
        /// </summary>
        gartadex_PaperSize_Letter = 1,
        gartadex_PaperSize_Legal = 2,
        gartadex_PaperSize_A4 = 3,
    }
}
