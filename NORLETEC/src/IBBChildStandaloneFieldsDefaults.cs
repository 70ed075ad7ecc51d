/*
 * Declares a dual COM interface with one read-only boolean, ChildCanBeStandaloneDefaultSet. Its
 * getter carries the same DispId as the property.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("10D92C95-ACDB-4e81-B0B6-C3EF423DC587")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBChildStandaloneFieldsDefaults
{
    [DispId(1745027072)]
    bool ChildCanBeStandaloneDefaultSet
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        get;
    }
}
