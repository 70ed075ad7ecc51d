/*
 * Declares a dual COM collection interface over IBBRelationship items, with add, lookup, removal,
 * refresh and a begin/commit/rollback transaction trio. It exposes read-only Dirty and
 * InTransaction flags, plus MetaField and Parent links. It extends IEnumerable but redeclares
 * GetEnumerator, so foreach goes through the COM enumerator. Member order sets vtable slots and
 * must be kept.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("896640FB-EC97-455E-9FB3-68D4C964A4B2")]
    [TypeLibType(4288)]
    [ComImport]
    public interface IBBRelationships : IEnumerable
    {
        /// <summary>
        /// Add takes no arguments and returns the new item's interface, so any field values must be
        /// written through that returned IBBRelationship.
        /// </summary>
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBRelationship Add();

        /// <summary>
        /// The three transaction calls take no arguments and return nothing. InTransaction is the
        /// interface's only readable state that relates to them.
        /// </summary>
        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BeginCollectionTransaction();

        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommitCollectionTransaction();

        /// <summary>
        /// Count is a method here, not a property, so it is called as Count() on every use.
        /// </summary>
        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int Count();

        [DispId(1745027077)]
        bool Dirty
        {
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027078)]
        bool InTransaction
        {
            [DispId(1745027078)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IsMember([In] int lRelationshipID);

        /// <summary>
        /// Item and Remove take their argument as a VARIANT. One object parameter can therefore
        /// carry different kinds of key, and the COM side decides how to read it.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBRelationship Item([In] [MarshalAs(UnmanagedType.Struct)] object vIndex);

        [DispId(1745027081)]
        IBBMetaField MetaField
        {
            [DispId(1745027081)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// DispId -4 is the standard new-enum member. The custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(64)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();

        [DispId(1745027082)]
        IBBDataObject Parent
        {
            [DispId(1745027082)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In] [MarshalAs(UnmanagedType.Struct)] object vRelationshipOrID);

        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RollbackCollectionTransaction();

        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh();
    }
}
