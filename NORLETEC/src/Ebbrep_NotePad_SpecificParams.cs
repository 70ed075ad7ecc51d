using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QReps for the notepad report.
    /// </summary>
    [Guid("13F6AAE7-5804-407A-A849-19CB6E5CA927")]
    public enum Ebbrep_NotePad_SpecificParams
    {
        /// <summary>
        /// The table name and the record ID together identify the record whose notepad is reported.
        /// </summary>
        gartadex_NotePad_SpecificParams_TableName = 1,
        gartadex_NotePad_SpecificParams_RecordID = 2,
    }
}
