/*
 * Lists one deletion rule for query categories, numbered 1, under a fixed GUID.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("F44BB260-0F51-49C6-8AA4-B6937767AF23")]
    public enum EQueryCategoryDeletionRules
    {
        QueryCategory_deleterul_NotGeneralCat = 1,
    }
}
