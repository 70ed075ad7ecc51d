/*
 * Two child kinds get the fixed integer codes 1 and 2, and the GUID attribute sets the enum's COM
 * identity.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("1E98F506-A78A-43CA-969A-7B72BFA2472E")]
    public enum EPYTIMEBATCHChildren
    {

        PYTIMEBATCH_child_TIMEBATCHENTRIES = 1,

        PYTIMEBATCH_child_TIMEBATCHFILTERS = 2,
    }
}
