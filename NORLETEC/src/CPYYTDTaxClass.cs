/*
 * Wraps a COM class whose members the runtime forwards to the component; each amount query is
 * selected by an EPYYTDTaxTypes value and returns COM CURRENCY as decimal.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// TypeLibType 2 is FCanCreate, so new activates the COM object.
    /// </summary>
    [ClassInterface((short) 0), TypeLibType((short) 2), Guid("c7ef687b-66b2-49c2-a2e5-0d2730146788"), ComImport]
    public class CPYYTDTaxClass : _CPYYTDTax, CPYYTDTax
    {
        /// <summary>
        /// Passed by ref In/Out, so the component may replace the caller's session reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030006)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030007)]
        public virtual extern void CloseDown();
        /// <summary>
        /// CURRENCY is a 64-bit integer scaled by 10,000, so results carry at most four decimal
        /// places: 1234.5678 crosses as 12345678.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030008)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal Payments([In] EPYYTDTaxTypes eTaxType);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030009)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal AdjustedGross([In] EPYYTDTaxTypes eTaxType);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003000a)]
        public virtual extern void SetYearStartAndEndDate([In] int lYear);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003000b)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal PaymentsPerLaborState([In] EPYYTDTaxTypes eTaxType);
    }
}
