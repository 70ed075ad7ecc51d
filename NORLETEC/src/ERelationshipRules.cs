/*
 * Lists one relationship rule, ValidOwner, as value 1 under a fixed GUID.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("A41D7213-8F1B-4558-A61C-32016AF8E769")]
    public enum ERelationshipRules
    {
        Relationship_rul_ValidOwner = 1,
    }
}
