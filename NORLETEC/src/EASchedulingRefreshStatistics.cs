/*
 * Names the two refresh modes for scheduling statistics, numbered 1 and 2, as a COM-exported enum.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("951D984D-6A45-48AA-9E78-16242BD3509C")]
    public enum EASchedulingRefreshStatistics
    {
        EASchedulingRefreshStatistics_Automatically = 1,
        EASchedulingRefreshStatistics_OnDemand = 2
    }
}
