/*
 * Two child collections take the codes 1 and 2 under a COM GUID.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("FE1F2DA3-7F2F-4096-9240-5B411A3C843D")]
    public enum EPostparameterChildren
    {

        POSTPARAMETERS_child_Filters = 1,

        POSTPARAMETERS_child_JournalTypes = 2,
    }
}
