/*
 * Declares a hidden, dual COM interface with an argument-free ExtendedDelete call and a read-only
 * DoExtraDelete flag.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("4C84B2BE-B9F0-4759-A0DC-2D3822A9CFB8")]
    [TypeLibType(4304)]
    [ComImport]
    public interface IBBReportExtender
    {
        [DispId(1610810163)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExtendedDelete();

        /// <summary>
        /// DoExtraDelete has a getter only, so callers cannot set it through this interface.
        /// </summary>
        [DispId(1610810165)]
        bool DoExtraDelete
        {
            [DispId(1610810165)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }
}
