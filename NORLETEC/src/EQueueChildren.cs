/*
 * Numbers the two child kinds of a queue: items are 1 and schedules are 2.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("42C46BDA-C817-48A8-9BA2-4E02A5F0ECCC")]
    public enum EQueueChildren
    {
        QUEUES_child_QueueItem = 1,
        QUEUES_child_QueuesSchedule = 2,
    }
}
