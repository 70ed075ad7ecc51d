/*
 * Declares a COM interface with one write-only boolean property. Because it has no getter, .NET
 * code can set the value but never read it back through this interface.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    [ComImport()]
    [TypeLibType((short)4288)]
    [Guid("654B0454-39CD-4E73-B256-5874DA56D8C8")]
    public interface IBBPaymentForm
    {
        [DispId(1)]
        bool AccessFromAdvanceDepositsRecord
        {
            [DispId(1)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }
}
