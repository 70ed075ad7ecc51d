/*
 * Describes a COM collection of phone headers that .NET code can walk with foreach, count, add to,
 * look up, test for membership by id and remove from. Item and Remove take their argument as a
 * VARIANT, so the caller can pass whatever kind of key or object the COM collection accepts.
 * GetEnumerator adapts the collection's COM enumerator to IEnumerator. AddressLinked, MetaField
 * and Dirty are read-only here.
 */
namespace NORLETEC
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("20113D4A-1B2D-49EC-A922-4C80117E136D"), TypeLibType(0x10c0), ComImport]
    public interface IBBPhoneHeaders : IEnumerable
    {
        [DispId(0x68030000)]
        bool AddressLinked { [DispId(0x68030000)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
        int Count();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vPhoneHeaderOrID);
        [DispId(0x68030003)]
        IBBMetaField MetaField { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)]
        IBBPhoneHeader Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)]
        bool IsMember([In] int lPhoneHeaderId);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)]
        IBBPhoneHeader Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// DispId -4 is the standard COM id for a collection's enumerator. The custom marshaler
        /// wraps the returned IEnumVARIANT, so foreach over this interface yields each element as
        /// object.
        /// </summary>
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(0x40)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();

        [DispId(0x68030007)]
        bool Dirty { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)] get; }
    }
}
