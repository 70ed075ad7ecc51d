/*
 * Numbers three export format types from 1 to 3 (Export, Crystal and Query) under a fixed GUID.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("E59E4F34-3144-4C94-B422-E65C8AAB8BA9")]
    public enum EQueueExportFormatTypes
    {
        QueueExportFormatType_Export = 1,
        QueueExportFormatType_Crystal = 2,
        QueueExportFormatType_Query = 3,
    }
}
