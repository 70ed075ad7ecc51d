using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the PO Register report.
    /// </summary>
    [Guid("58A42124-A8A6-459B-8E31-FAA026CA84E3")]
    public enum Ebbrep_PoReg_SpecificParams
    {
        /// <summary>
        /// The date type, start and end values stay consecutive from 1.
        /// </summary>
        gartadex_PoReg_PODateDateType = 1,
        gartadex_PoReg_PODateStartDate = 2,
        gartadex_PoReg_PODateEndDate = 3,
    }
}
