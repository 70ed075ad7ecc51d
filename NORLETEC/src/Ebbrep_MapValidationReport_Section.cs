using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies the sections for the map validation report.
    /// </summary>
    [Guid("B09C307F-E692-4DEF-9D47-C0148041ADCF")]
    public enum Ebbrep_MapValidationReport_Section
    {
        /// <summary>
        /// Sections are numbered from 1 in the order listed; callers store these numbers, so
        /// renumbering changes meaning.
        /// </summary>
        gartadex_MapValidationReport_Section_Mapped = 1,
        gartadex_MapValidationReport_Section_SingleLine = 2,
        gartadex_MapValidationReport_Section_NotMapped = 3,
        gartadex_MapValidationReport_Section_Exceptions = 4,
    }
}
