/*
 * Declares a COM interface for an external filter object; the runtime forwards each call to the
 * COM implementation, which holds all filter state. Callers set and read filter values keyed by an
 * EPY7TIMEBATCHSFilterProperties constant, passing each value as a VARIANT, and can call Clear
 * with no arguments.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;


namespace NORLETEC


{
    /// <summary>
    /// Dual and dispatchable, so calls can bind through the vtable or through IDispatch with the
    /// DispIds below; the GUID and member order must match the registered type library.
    /// </summary>
    [ComImport, Guid("C9C682DF-8380-4571-9D24-3D5D9295CD12"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYTimebatchFilter
    {
        /// <summary>
        /// Declaration order fixes vtable slots, so these three entries must stay in place ahead of
        /// Clear. With PreserveSig on a void method, any failure HRESULT is dropped rather than
        /// thrown.
        /// </summary>
        [DispId(1610743808), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing7();
        [DispId(1610743809), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing8();
        [DispId(1610743810), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing9();
        [DispId(1610809356), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Clear();
        /// <summary>
        /// Setter and getter share one DispId, which is how IDispatch pairs them as one indexed
        /// property; the value crosses as a VARIANT, so any type the COM side accepts can be
        /// passed.
        /// </summary>
        [DispId(1745027075), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_FilterProperties([In] EPY7TIMEBATCHSFilterProperties lFieldConstant, [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_4737);
        [DispId(1745027075), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_FilterProperties([In] EPY7TIMEBATCHSFilterProperties lFieldConstant);
    }
}
