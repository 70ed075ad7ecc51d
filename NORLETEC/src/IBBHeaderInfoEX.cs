/*
 * Declares a dual COM interface with one read-only boolean property. Unlike its siblings it lacks
 * FNonExtensible, so its dispatch implementation may accept members beyond those declared.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
[Guid("41079A2C-791C-11D4-A6C1-77CD81273B42")]
public interface IBBHeaderInfoEX
{
    [DispId(1745027072)]
    bool ValidForSystemState
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        get;
    }
}
