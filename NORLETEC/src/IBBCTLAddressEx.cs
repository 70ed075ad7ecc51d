/*
 * Declares a dual COM interface with a single write-only flag, ForceCityTextBox. With no getter,
 * managed code can set it but cannot read it back.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("59373FE1-C692-44de-8658-CD9C700F4DAF")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBCTLAddressEx
{
    [DispId(3)]
    bool ForceCityTextBox
    {
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        set;
    }
}
