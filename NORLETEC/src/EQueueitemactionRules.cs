/*
 * Numbers five rules for queue item actions from 1 to 5. They cover the action, the export file
 * name, duplicate file or query names in one queue, and email addresses.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("E682E38B-1C01-4A7A-9FD0-CD7E171B6F04")]
    public enum EQueueitemactionRules
    {
        Queueitemaction_rul_ValidAction = 1,
        Queueitemaction_rul_ValidExportFileName = 2,
        Queueitemaction_rul_NoDupFileNameinSameQueue = 3,
        Queueitemaction_rul_NoDupQueryNameinSameQueue = 4,
        Queueitemaction_rul_ValidEmailAddress = 5,
    }
}
