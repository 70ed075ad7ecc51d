/*
 * Declares a one-method COM interface whose decimal argument is marshalled as COM CURRENCY, so
 * only four decimal places cross; for example, 10.25 travels as 102500.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    [ComImport()]
    [Guid("E3B00EAB-8DCE-4509-BB66-926AD12915C4")]
    [TypeLibType((short)4288)]
    public interface IBBPaymentEx
    {
        [DispId(1611137025)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddDefaultDistribution([In, MarshalAs(UnmanagedType.Currency)] decimal cUnappliedAmount);
    }
}
