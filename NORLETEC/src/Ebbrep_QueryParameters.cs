/*
 * Numbers output-query settings. Values run 1–6 and then skip 7, so OutputQName is 8.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies the query parameters.
    /// </summary>
    [Guid("4E94DB31-D5CC-11D3-90BA-00C04F37AA48")]
    public enum Ebbrep_QueryParameters
    {
        gartadex_Query_CreateOutputQ = 1,
        gartadex_Query_OutputQType = 2,
        gartadex_Query_OutputQDescription = 3,
        gartadex_Query_OutputQIncludeIn = 4,
        gartadex_Query_OutputQOthersCanExecute = 5,
        gartadex_Query_OutputQOthersCanModify = 6,
        gartadex_Query_OutputQName = 8,
    }
}
