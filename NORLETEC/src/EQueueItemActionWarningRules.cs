/*
 * Numbers three warning rules for queue item actions from 1 to 3. This numbering is separate from
 * EQueueitemactionRules, which also starts at 1.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("D7E6A9E5-5ACD-4820-B303-962D1B842CA1")]
    public enum EQueueItemActionWarningRules
    {
        QueueItemAction_WarnRul_FileNameExists = 1,
        Queueitemaction_WarnRul_OutputQueryExists = 2,
        Queueitemaction_WarnRul_FileNameDefinedInOtherQueue = 3,
    }
}
