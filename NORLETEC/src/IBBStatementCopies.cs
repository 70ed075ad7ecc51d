namespace NORLETEC
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("301F1C78-211E-4513-9883-48F500DF56DA"), TypeLibType(0x10c0), ComImport]
    public interface IBBStatementCopies : IEnumerable
    {
        [DispId(0x60030001)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBStatementCopy Add();
        [DispId(0x60030002)]
        void BeginCollectionTransaction();
        [DispId(0x60030003)]
        void CommitCollectionTransaction();
        /// <summary>
        /// Count is a method here, not a property, so callers must write Count().
        /// </summary>
        [DispId(0x60030004)]
        int Count();
        [DispId(0x68030005)]
        bool Dirty { [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x68030006)]
        bool InTransaction { [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x60030007)]
        bool IsMember([In] int lStatementCopyID);
        /// <summary>
        /// The index is marshaled as a VARIANT, so any boxed value can be passed; how it is matched
        /// is decided by the COM object.
        /// </summary>
        [DispId(0x60030008)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBStatementCopy Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        [DispId(0x68030009)]
        IBBMetaField MetaField { [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Dispatch id -4 is the standard COM enumeration id; the custom marshaler wraps the
        /// returned COM enumerator as a .NET IEnumerator, which is what lets foreach walk the
        /// collection.
        /// </summary>
        [TypeLibFunc(0x40), DispId(-4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();

        [DispId(0x6803000a)]
        IBBDataObject Parent { [DispId(0x6803000a), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Takes a VARIANT, so the argument's type is left for the COM object to interpret.
        /// </summary>
        [DispId(0x6003000b)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vStatementCopyOrID);
        [DispId(0x6003000c)]
        void RollbackCollectionTransaction();
    }
}
