/*
 * Declares a COM interface for a single action record. Its first eighteen members are restricted
 * PreserveSig declarations that fix the vtable position of everything after them. After them come
 * an int field indexed by EPYTRACKACTIONSFields and four permission checks. Each check returns a
 * bool and hands back a reason and a message through by-ref arguments.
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

    /// <summary>
    /// No InterfaceType attribute is given, so the runtime treats the interface as dual and binds
    /// calls by vtable slot. That makes member order here part of the contract with the COM type.
    /// </summary>
    [Guid("75E805D4-F127-4B50-8772-C366FE6238D8"), ComImport, TypeLibType((short) 0x10d0)]
    public interface _CPYTrackaction
    {
        /// <summary>
        /// Restricted through TypeLibFunc 1. PreserveSig keeps any HRESULT from being turned into
        /// an exception. Each of Missing7 through Missing24 takes one slot, so deleting one moves
        /// every later call, such as CanAdd, onto the wrong COM method.
        /// </summary>
        [MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), TypeLibFunc((short) 1), DispId(0x60020000)]
        void Missing7();
        
        [TypeLibFunc((short) 1), DispId(0x60020001), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing8();
        
        [MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), TypeLibFunc((short) 1), DispId(0x60020002)]
        void Missing9();
        
        [DispId(0x60020003), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing10();
        
        [MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), DispId(0x60020004), TypeLibFunc((short) 1)]
        void Missing11();

        [DispId(0x60020005), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing12();

        [DispId(0x60020006), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), TypeLibFunc((short) 1)]
        void Missing13();

        [TypeLibFunc((short) 1), DispId(0x60020007), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing14();

        [TypeLibFunc((short) 1), DispId(0x60020008), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing15();

        [DispId(0x60020009), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), TypeLibFunc((short) 1)]
        void Missing16();

        [TypeLibFunc((short) 1), DispId(0x6002000a), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing17();

        [TypeLibFunc((short) 1), DispId(0x6002000b), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing18();

        [DispId(0x6002000c), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing19();

        [TypeLibFunc((short) 1), DispId(0x6002000d), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing20();
        
        [DispId(0x6002000e), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing21();

        [DispId(0x6002000f), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), TypeLibFunc((short) 1)]
        void Missing22();

        [DispId(0x60020010), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), TypeLibFunc((short) 1)]
        void Missing23();
            
        [DispId(0x60020011), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing24();

        #region STATIC_ENTRY_PROPERTIES

        /// <summary>
        /// get_StaticEntryField and set_StaticEntryField share DispId 0x68030032 and form one
        /// indexed int property. The EPYTRACKACTIONSFields value selects which field is read or
        /// written, and the value itself is a plain int with no VARIANT wrapping.
        /// </summary>
        [SpecialName, DispId(0x68030032), MethodImpl(MethodImplOptions.InternalCall)]
        int get_StaticEntryField([In] EPYTRACKACTIONSFields lFieldConstant);

        [DispId(0x68030032), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_StaticEntryField([In] EPYTRACKACTIONSFields lFieldConstant, [In] int __MIDL_3291);

        #endregion

        /// <summary>
        /// Each Can* check returns a bool. lDeniedReason and sDeniedMsg are Optional ref arguments
        /// marked In and Out, so the caller's values are sent in and the COM object may overwrite
        /// them with a bbCantSaveReasons value and a BSTR message. A caller that needs only the
        /// bool may leave both out.
        /// </summary>
        [DispId(0x60030034), MethodImpl(MethodImplOptions.InternalCall)]
        bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [DispId(0x60030035), MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeDeleted([Optional, Out, In] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), Out, In, Optional] ref string sDeniedMsg);

        [DispId(0x60030036), MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeSaved([Out, Optional, In] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// CanLoad is the only check that takes an input, lID, before the two report arguments.
        /// Positional callers must therefore pass the id first.
        /// </summary>
        [DispId(0x60030037), MethodImpl(MethodImplOptions.InternalCall)]
        bool CanLoad([In] int lID, [Out, In, Optional] ref bbCantSaveReasons lDeniedReason, [Out, MarshalAs(UnmanagedType.BStr), In, Optional] ref string sDeniedMsg);
    }
}
