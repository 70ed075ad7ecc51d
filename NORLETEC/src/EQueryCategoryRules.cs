/*
 * Lists the single query-category rule, UniqueName, with value 1 and a fixed GUID.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("EE30F59C-1453-41F2-8687-EE23B58B5BF8")]
    public enum EQueryCategoryRules
    {
        QueryCategory_rul_UniqueName = 1,
    }
}
