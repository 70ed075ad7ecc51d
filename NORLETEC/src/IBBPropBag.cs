/*
 * Declares a COM interface with one member, Reset, which is called by DispId 0x68030010 with no
 * arguments and no result.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [Guid("61511D31-8E3F-11D4-A6E0-00B0D0273C9F"), TypeLibType(0x10C0), ComImport]
    public interface IBBPropBag
    {
        [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)]
        void Reset();
    }
}
