/*
 * Numbers the one child kind of a queue item, its actions, as 1.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("9356C2A9-9CD0-4739-9BD7-C93A67219F91")]
    public enum EQueueitemChildren
    {
        QUEUEITEMS_child_Action = 1,
    }
}
