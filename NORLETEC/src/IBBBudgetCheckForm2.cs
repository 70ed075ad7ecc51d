/*
 * Exposes one read-write flag, ShowGrantView, on a dual COM interface. Its getter and setter share
 * a DispId, so late-bound callers treat them as a single property.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("4F27109B-B839-4a86-8535-24F9027CA9E0")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBBudgetCheckForm2
{
    [DispId(1745027073)]
    bool ShowGrantView
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        get;
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        set;
    }
}
