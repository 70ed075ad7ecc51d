/*
 * Describes a COM collection of price schedules that supports foreach, Count, Add, Item,
 * membership by integer id, Keys, Remove and collection transactions, plus read-only Dirty and
 * MetaField. DefaultMember names Item, and Item has DispId 0, the standard COM default member, so
 * late-bound callers can index the collection without naming Item.
 */
namespace NORLETEC
{
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("D3424322-5877-46B9-A60F-B860E958FBA0"), TypeLibType(0x10c0), ComImport, DefaultMember("Item")]
    public interface IBBPriceSchedules : IEnumerable
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
        IBBPriceSchedule Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)]
        int Count();
        [DispId(0x6803000a)]
        bool Dirty { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000a)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        bool IsMember([In] int lID);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        IBBPriceSchedule Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// Keys returns a VARIANT surfaced as object. Its runtime type is set by the COM object, so
        /// callers must check it before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(0x40)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();
        /// <summary>
        /// vObjectOrKey is a VARIANT, so either an IBBPriceSchedule or a key value can be passed
        /// through the same parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vObjectOrKey);
        [DispId(0x68030009)]
        IBBMetaField MetaField { [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// As with the phones collection, no call order is enforced here. Read InTransaction to see
        /// whether the COM object reports an open transaction.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        void BeginCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001b)]
        void CommitCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001c)]
        void RollbackCollectionTransaction();
        [DispId(0x6003001d)]
        bool InTransaction { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001d)] get; }
    }
}
