/*
 * Describes a COM collection of phones with count, add, item, membership, removal and enumeration
 * members, plus a collection transaction and a writable Dirty flag. Count is a method rather than
 * a property, so it is called with parentheses.
 */
namespace NORLETEC
{
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("E5A4B1A1-D001-11D3-90B5-00C04F37AA48"), TypeLibType(0x10c0), ComImport]
    public interface IBBPhonesAPI : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        int Count();
        /// <summary>
        /// vPhoneOrID is marshaled as a VARIANT, so either an IBBPhone or an integer id can be
        /// passed. Which of them the COM object accepts is decided on its side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vPhoneOrID);
        [DispId(0x68030001)]
        IBBMetaField MetaField { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000a)]
        IBBPhone Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
        bool IsMember([In] int lPhoneId);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)]
        IBBPhone Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(0x40)]
        IEnumerator GetEnumerator();
        /// <summary>
        /// The begin, commit and rollback calls take no arguments, and the interface enforces no
        /// order among them. Read InTransaction to learn what state the COM object reports before
        /// choosing commit or rollback.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void BeginCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void CommitCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        void RollbackCollectionTransaction();
        [DispId(0x6003001b)]
        bool InTransaction { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001b)] get; }
        [DispId(0x68030000)]
        bool Dirty { [DispId(0x68030000)] [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }
    }
}
