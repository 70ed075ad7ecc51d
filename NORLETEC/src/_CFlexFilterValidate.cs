/*
 * Binds a COM interface with Init, CloseDown and ClearFilters, reached by dispatch IDs 0x6003000C
 * through 0x6003000E.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [TypeLibType(4304)]
    [Guid("1B688E3B-7956-49F1-86FF-91346812ED4D")]
    [ComImport]
    public interface _CFlexFilterValidate
    {
        /// <summary>
        /// Unlike the ref parameters of the two form interfaces, both interface arguments here are
        /// in-only, so the callee cannot hand back a replacement object.
        /// </summary>
        [DispId(0x6003000C)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, [In][MarshalAs(UnmanagedType.Interface)] IBBDataObject oFlex);

        [DispId(0x6003000D)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CloseDown();

        [DispId(0x6003000E)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ClearFilters();
    }
}
