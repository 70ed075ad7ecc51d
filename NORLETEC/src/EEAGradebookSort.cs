/*
 * Gradebook sort orders 1 to 5: Custom first, then First and Last each AZ and ZA. The ZA orders
 * fall on the odd values 3 and 5.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("94C87FF1-FC41-4C48-987A-DB303AE3C436")]
    public enum EEAGradebookSort
    {
        staticentry_EAGradebookSort_Custom = 1,
        staticentry_EAGradebookSort_FirstAZ = 2,
        staticentry_EAGradebookSort_FirstZA = 3,
        staticentry_EAGradebookSort_LastAZ = 4,
        staticentry_EAGradebookSort_LastZA = 5
    }
}
