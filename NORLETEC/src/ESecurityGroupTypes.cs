/*
 * Lists the kinds of security group, numbered 0 to 4, for COM under the enum's GUID.
 */
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("E0501FEA-A7DB-4867-9E68-C1297F666527")]
public enum ESecurityGroupTypes
{
    SecurityGroup_Standard = 0,
    SecurityGroup_FAWeb = 1,
    SecurityGroup_FAWebSupervisor = 2,
    SecurityGroup_EReqsShell = 3,
    /// <summary>
    /// Flag 64 is TypeLibVarFlags.FHidden, so this member is hidden in the exported type library
    /// but stays usable from .NET.
    /// </summary>
    [TypeLibVar((short)64)]
    SecurityGroup_HiddenSystem = 4
}
