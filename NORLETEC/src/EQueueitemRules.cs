/*
 * Lists the single queue item rule, ValidParameterID, with value 1.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("EE8E5DC4-26C5-43CB-9E69-EA4EFBC709E6")]
    public enum EQueueitemRules
    {
        Queueitem_rul_ValidParameterID = 1,
    }
}
