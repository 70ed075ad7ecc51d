/*
 * Binds a COM interface with three restricted void slots followed by GetEventsID, which sends an
 * int row argument and returns an int.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("7F7827DB-326D-4972-A7F0-93EC8C4174B6")]
    [TypeLibType(4304)]
    [ComImport]
    public interface _CEmpEventGridHandler
    {
        /// <summary>
        /// Declaration order fixes the vtable slots, so these three must stay ahead of GetEventsID.
        /// With PreserveSig and a void return, any failing HRESULT from them is dropped rather than
        /// thrown.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020000)]
        void Missing7();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020001)]
        void Missing8();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020002)]
        void Missing9();

        [DispId(0x6003001B)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int GetEventsID([In] int lRow);
    }
}
