/*
 * Declares a COM interface with one read-write property, ActiveSystem, whose EEltelixSystems value
 * is reached through COM by DispId 1.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [Guid("49262569-F191-40C3-9C0C-1A62AA82F157"), TypeLibType(0x10C0), ComImport]
    public interface IBBQueryObjectEx
    {
        [DispId(1)]
        EEltelixSystems ActiveSystem
        {
            [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }
}
