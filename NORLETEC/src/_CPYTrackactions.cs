/*
 * Declares the COM collection of CPYTrackaction objects in a form that managed code can walk with
 * foreach. Twelve restricted layout slots come first. After them it offers Add, Count, IsMember,
 * indexed Item access, Keys, Remove, three collection-transaction calls and four permission
 * checks. Item is the default member through DispId 0, and GetEnumerator uses DispId -4 with a
 * custom marshaler that presents the COM enumerator as an IEnumerator.
 */
namespace NORLETEC
{
    using System;
    using System.Collections;
    using System.Diagnostics.CodeAnalysis;
    using System.Reflection;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    using System.Security.Permissions;

    /// <summary>
    /// DefaultMember("Item") matches DispId 0 on Item, so default-member access by late-bound
    /// callers reaches Item. Inheriting IEnumerable lets foreach use the GetEnumerator declared
    /// below.
    /// </summary>
    [ComImport, DefaultMember("Item"), Guid("AC82CB45-6B08-437B-8E61-90BFEE5BBA10"), TypeLibType((short) 0x10d0)]
    public interface _CPYTrackactions : IEnumerable
    {
        /// <summary>
        /// Missing7 through Missing18 only occupy vtable slots. They are restricted and
        /// PreserveSig, and they must stay first and in order so that Add and every later member
        /// bind to the right COM method.
        /// </summary>
        [DispId(0x60020000), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing7();
        
        [TypeLibFunc((short) 1), DispId(0x60020001), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing8();
        
        [DispId(0x60020002), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing9();

        [TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), DispId(0x60020003)]
        void Missing10();
        
        [DispId(0x60020004), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing11();
        [DispId(0x60020005), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing12();
        [TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), DispId(0x60020006)]
        void Missing13();
        [DispId(0x60020007), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), TypeLibFunc((short) 1)]
        void Missing14();

        [MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), TypeLibFunc((short) 1), DispId(0x60020008)]
        void Missing15();

        [MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)), TypeLibFunc((short) 1), DispId(0x60020009)]
        void Missing16();

        [DispId(0x6002000a), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing17();

        [DispId(0x6002000b), TypeLibFunc((short) 1), MethodImpl((MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig))]
        void Missing18();
        
        /// <summary>
        /// Add takes no arguments and returns the new element as a CPYTrackaction interface
        /// pointer.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall)]
        CPYTrackaction Add();

        /// <summary>
        /// Count is declared as a method rather than a property, so callers write Count().
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)]
        int Count();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        bool IsMember([In] int lID);

        /// <summary>
        /// vIndex crosses as a VARIANT, so one call can carry different value types. Which types
        /// the COM collection accepts is decided on its side.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        CPYTrackaction Item([MarshalAs(UnmanagedType.Struct), In] object vIndex);

        /// <summary>
        /// Keys returns a VARIANT, so the caller must cast the object to whatever the COM side
        /// placed in it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall)]
        object Keys();
        /// <summary>
        /// The custom marshaler wraps the COM enumerator in a managed IEnumerator, so foreach over
        /// this collection works without extra code. TypeLibFunc 0x40 marks the member hidden.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4), TypeLibFunc((short) 0x40), MethodImpl(MethodImplOptions.InternalCall)]
        IEnumerator GetEnumerator();

        /// <summary>
        /// Like Item, Remove takes a VARIANT, so the same call can be given values of different
        /// types.
        /// </summary>
        [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vObjectOrKey);

        /// <summary>
        /// The three transaction calls take and return nothing. Any pending state between a begin
        /// and a commit or rollback is held only inside the COM object.
        /// </summary>
        [DispId(0x6003001a), MethodImpl(MethodImplOptions.InternalCall)]
        void BeginCollectionTransaction();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001b)]
        void CommitCollectionTransaction();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001c)]
        void RollbackCollectionTransaction();

        /// <summary>
        /// These checks follow the same pattern as those on a single action: a bool result plus an
        /// optional In/Out reason and BSTR message. Here CanLoad takes lParentID as its leading
        /// input.
        /// </summary>
        [DispId(0x60030026), MethodImpl(MethodImplOptions.InternalCall)]
        bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030027)]
        bool CanLoad([In] int lParentID, [Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDeniedMsg);

        [DispId(0x60030028), MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeDeleted([Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [DispId(0x60030029), MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    }
}
