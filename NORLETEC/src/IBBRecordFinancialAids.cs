/*
 * Declares a dispatchable COM interface with a single Refresh call, which takes no arguments and
 * returns nothing and which the runtime forwards to the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("D53D67C1-F6AF-4522-B7D1-DD481977442B")]
    [TypeLibType(4288)]
    [ComImport]
    public interface IBBRecordFinancialAids
    {
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh();
    }
}
