/*
 * Declares a dual COM interface through which a child object returns its parent as a read-only
 * IBBDataObject reference. IBBChargeEx.set_ParentScheduleObject takes the same type.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("613BF29B-28F1-4251-93F4-AF535F17F3F9")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBChildObject
{
    [DispId(1745027072)]
    IBBDataObject Parent
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        get;
    }
}
