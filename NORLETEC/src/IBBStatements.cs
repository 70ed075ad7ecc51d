namespace NORLETEC
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("3966516B-7245-450c-9AC5-6DC628871DFE"), TypeLibType(0x10c0), ComImport]
    public interface IBBStatements : IEnumerable
    {
        /// <summary>
        /// When the argument is omitted, the compiler passes StatementOwners_IsSentAndReceived, so
        /// the new statement gets that send type unless another is given.
        /// </summary>
        [DispId(0x60030001)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBStatement Add([In] eStatementSendTypes lStatementType = eStatementSendTypes.StatementOwners_IsSentAndReceived);
        [DispId(0x60030002)]
        void BeginCollectionTransaction();
        [DispId(0x60030003)]
        void CommitCollectionTransaction();
        /// <summary>
        /// A method rather than a property, so it must be called as Count().
        /// </summary>
        [DispId(0x60030004)]
        int Count();
        [DispId(0x68030005)]
        bool Dirty { [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x68030006)]
        bool InTransaction { [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x60030007)]
        bool IsMember([In] int lStatementID);
        /// <summary>
        /// The index crosses as a VARIANT; the COM object decides how to match it.
        /// </summary>
        [DispId(0x60030008)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBStatement Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        [DispId(0x68030009)]
        IBBMetaField MetaField { [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Dispatch id -4 marks the standard COM enumerator; the custom marshaler turns it into an
        /// IEnumerator so foreach works on the collection.
        /// </summary>
        [TypeLibFunc(0x40), DispId(-4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();

        [DispId(0x6803000a)]
        IBBDataObject Parent { [DispId(0x6803000a), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Accepts a VARIANT, leaving the COM object to interpret what is passed.
        /// </summary>
        [DispId(0x6003000b)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vStatementOrID);
        [DispId(0x6003000c)]
        void RollbackCollectionTransaction();
    }
}
