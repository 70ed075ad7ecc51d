using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies an action to perform in preprocessing a report.
    /// </summary>
    [Guid("950CDF43-0805-11D4-9055-00C04F6501E7")]
    public enum Ebbrep_PreprocessAction
    {
        /// <summary>
        /// Values start at 1; each value names one distinct preprocessing situation.
        /// </summary>
        gartadex_PreprocessAction_InputQueryDeleted = 1,
        gartadex_PreprocessAction_SingleRecordDeleted = 2,
        gartadex_PreprocessAction_OverWriteQuery = 3,
        gartadex_PreprocessAction_CannotOverWriteQuery = 4,
    }
}
