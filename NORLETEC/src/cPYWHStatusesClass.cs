/*
 * Wraps a COM collection of CPywhstatus items; all members are extern and run inside the COM
 * object. A caller initializes it with a session context, a parent data object and an optional
 * state string. It then reads items by index or key, enumerates them, adds or removes entries, and
 * can reload them with Refresh. Begin, Commit and Rollback group changes into a collection
 * transaction. GetEnumerator is declared twice, once for IEnumerable and once for IBBUICollection.
 */
namespace NORLETEC
{
    using System;
    using System.Collections;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Because the class also implements IEnumerable, a C# foreach over it uses the marshaled
    /// GetEnumerator.
    /// </summary>
    [ComImport]
    [Guid("2939EFB3-AC86-43C5-980E-9D2E5A33B5C1")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class cPYWHStatusesClass : _cPYWHStatuses, cPYWHStatuses, IBBUICollection, IEnumerable
    {
        /// <summary>
        /// Restricted placeholders; PreserveSig means any HRESULT they return is dropped rather
        /// than thrown.
        /// </summary>
        [DispId(0x60020000)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc((short) 1)]
        public virtual extern void Missing7();
        [TypeLibFunc((short) 1)]
        [DispId(0x60020001)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc((short) 1)]
        [DispId(0x60020002)]
        public virtual extern void Missing9();
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030008)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern CPywhstatus Add();
        /// <summary>
        /// Count is a method, not a property, so callers must write Count().
        /// </summary>
        [DispId(0x60030009)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Count();
        /// <summary>
        /// sState is an optional BSTR; when it is omitted, C# passes null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003000b)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [MarshalAs(UnmanagedType.Interface), In, Out] ref IBBDataObject oParent, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sState);
        /// <summary>
        /// DispId 0 makes Item the default member, so late-bound callers can index the collection
        /// directly. vIndex is marshaled as a VARIANT, so either a number or a string key can be
        /// passed.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern CPywhstatus Item([MarshalAs(UnmanagedType.Struct), In] object vIndex);
        /// <summary>
        /// Returns a VARIANT whose content is decided by the COM object.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6003000c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern object Keys();
        /// <summary>
        /// DispId -4 is DISPID_NEWENUM. The custom marshaler wraps the returned IEnumVARIANT as an
        /// IEnumerator, which lets foreach walk the items.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(0x40)]
        [DispId(-4)]
        public virtual extern IEnumerator GetEnumerator();
        [DispId(0x6003000d)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Refresh([Optional, In, MarshalAs(UnmanagedType.BStr)] string sState);
        /// <summary>
        /// vStatusOrKey is a VARIANT, so the same call accepts whatever form the COM object
        /// recognizes.
        /// </summary>
        [DispId(0x60030010)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Remove([MarshalAs(UnmanagedType.Struct), In] object vStatusOrKey);
        /// <summary>
        /// The managed side does not track transaction state, so pairing each Begin with a Commit
        /// or Rollback is up to the caller and the COM object.
        /// </summary>
        [DispId(0x60030015)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void BeginCollectionTransaction();
        [DispId(0x60030016)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CommitCollectionTransaction();
        [DispId(0x60030017)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RollbackCollectionTransaction();
        /// <summary>
        /// Hidden (0x40) explicit implementation that serves IBBUICollection callers through the
        /// same marshaler.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(0x40)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern IEnumerator IBBUICollection.GetEnumerator();
    }
}
