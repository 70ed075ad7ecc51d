/*
 * Gives each return tab a distinct bit, 1, 2 or 4; all three make 7.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("961F651C-B5A6-4538-816B-033697F4C565")]
    public enum SBReturnTabBits
    {
        SBReturnTab_Return = 1,
        SBReturnTab_LineItems = 2,
        SBReturnTab_AttributesNotes = 4
    }
}
