/*
 * Exposes a COM filter object to managed code through one indexed property and a Clear call. The
 * property is keyed by an EPYTRACKSFilterProperties value and reads and writes VARIANT values.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    using System.Security.Permissions;

    [Guid("402752E8-0817-4910-938F-7E1757DB574E"), TypeLibType((short) 0x10d0), ComImport]
    public interface _CPYTrackFilter
    {
        /// <summary>
        /// These three restricted PreserveSig members hold the first vtable slots of the interface.
        /// Removing or reordering them would shift Clear and the property onto the wrong COM
        /// methods.
        /// </summary>
        [TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), DispId(0x60020000)]
        void Missing7();

        [MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), DispId(0x60020001), TypeLibFunc((short) 1)]
        void Missing8();
        
        [TypeLibFunc((short) 1), DispId(0x60020002), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing9();
        
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall)]
        void Clear();

        /// <summary>
        /// This setter and the getter below share DispId 0x68030003 and so form one indexed
        /// property. The value crosses as a VARIANT, so the caller must cast what the getter
        /// returns.
        /// </summary>
        [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_FilterProperties([In] EPYTRACKSFilterProperties lFieldConstant, [MarshalAs(UnmanagedType.Struct), In] object __MIDL_3314);
        
        [DispId(0x68030003), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_FilterProperties([In] EPYTRACKSFilterProperties lFieldConstant);
    }
}
