/*
 * Configures and reads error reporting on a COM posting object. CacheErrors can only be set.
 * ErrorCount reads back an integer, and GetErrors returns a SAFEARRAY that .NET receives as an
 * untyped System.Array, so callers must cast its elements.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType(0x10c0), Guid("339D3BCB-A11F-4FBA-B492-FEBDBC540D6F"), ComConversionLoss, ComImport]
    public interface IBBPostExtended
    {
        [DispId(0x68030000)]
        bool CacheErrors { [DispId(0x68030000)] [param: In] [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(0x68030001)]
        int ErrorCount { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
        Array GetErrors();
        /// <summary>
        /// PostReport has only a setter, written as set_PostReport with the report passed by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003), TypeLibFunc(0x40), SpecialName]
        void set_PostReport([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBReportInstance value);
    }
}
