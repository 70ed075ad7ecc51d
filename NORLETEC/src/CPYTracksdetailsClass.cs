/*
 * Declares a wrapper for a COM collection class in which every member is extern with InternalCall,
 * so the runtime forwards each call to the COM object created from the class Guid and no logic
 * runs in managed code. The public members cover adding, counting, checking membership by integer
 * ID, indexed lookup, keys, enumeration and removal. They also cover a begin/commit/rollback trio
 * and permission checks that return a flag along with a reason and a message. Explicit interface
 * members expose the same operations through the IBB interfaces, so a caller holding one of those
 * interfaces reaches the component through that interface's own member.
 */
namespace NORLETEC
{
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// ClassInterface value 0 is ClassInterfaceType.None, so no automatic class interface is
    /// generated and callers reach the object only through the listed interfaces; ComImport with
    /// the Guid makes the runtime create and bind the COM class.
    /// </summary>
    [Guid("3716104b-7aed-479b-8154-8ad38f879f06"), ClassInterface((short) 0), ComImport]
    public class CPYTracksdetailsClass : _CPYTracksdetails, CPYTracksdetails, IBBDataCollection, IBBUICollection, IBBUIConfirmed, IBBPermissionInfo, IEnumerable
    {
        /// <summary>
        /// TypeLibFunc flag 1 is FRestricted, which hides this slot from scripting clients, and
        /// PreserveSig returns the raw HRESULT instead of turning failures into exceptions; the
        /// parameterless slots that follow take dispatch IDs 0x60020000 through 0x6002000B in
        /// sequence.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 1), DispId(0x60020000)]
        public virtual extern void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 1), DispId(0x60020001)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 1), DispId(0x60020002)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 1), DispId(0x60020003)]
        public virtual extern void Missing10();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 1), DispId(0x60020004)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020005), TypeLibFunc((short) 1)]
        public virtual extern void Missing12();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 1), DispId(0x60020006)]
        public virtual extern void Missing13();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020007), TypeLibFunc((short) 1)]
        public virtual extern void Missing14();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020008), TypeLibFunc((short) 1)]
        public virtual extern void Missing15();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 1), DispId(0x60020009)]
        public virtual extern void Missing16();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002000a), TypeLibFunc((short) 1)]
        public virtual extern void Missing17();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002000b), TypeLibFunc((short) 1)]
        public virtual extern void Missing18();
        /// <summary>
        /// The returned interface pointer is wrapped as CPYTracksdetail, so the caller gets the
        /// typed item rather than a generic data object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003000c)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYTracksdetail Add();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003000d)]
        public virtual extern int Count();
        /// <summary>
        /// The ID is passed in by value only, and the component's answer comes back as the bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030010)]
        public virtual extern bool IsMember([In] int lID);
        /// <summary>
        /// DispId 0 makes Item the default member, so late-bound callers can index the collection
        /// directly; vIndex crosses as a VARIANT, and how its value is interpreted is left to the
        /// component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYTracksdetail Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// The VARIANT result is unwrapped to object, so its runtime type depends on what the
        /// component returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030012)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object Keys();
        /// <summary>
        /// DispId -4 is DISPID_NEWENUM and TypeLibFunc 0x40 is FHidden; the custom marshaler wraps
        /// the component's IEnumVARIANT as an IEnumerator, which is what lets foreach run over this
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short) 0x40), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// The argument crosses as a VARIANT, so either an item object or a key can be passed
        /// without a separate overload.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030017)]
        public virtual extern void Remove([In, MarshalAs(UnmanagedType.Struct)] object vObjectOrKey);
        /// <summary>
        /// No managed field records whether a transaction is open, so pairing Begin with Commit or
        /// Rollback is left to the caller and the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001a)]
        public virtual extern void BeginCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001b)]
        public virtual extern void CommitCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001c)]
        public virtual extern void RollbackCollectionTransaction();
        /// <summary>
        /// Both ref parameters are In/Out, so their current values are sent and whatever the
        /// component writes comes back; the message crosses as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030026)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [Out, MarshalAs(UnmanagedType.BStr), In, Optional] ref string sDeniedMsg);
        /// <summary>
        /// Takes the parent ID by value ahead of the same reason and message pair used by the other
        /// Can methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030027)]
        public virtual extern bool CanLoad([In] int lParentID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030028)]
        public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), Optional, Out, In] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030029)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Reached only through an IBBDataCollection reference, and returns the generic
        /// IBBDataObject instead of CPYTracksdetail.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern IBBDataObject IBBDataCollection.Add();
        /// <summary>
        /// Get-only property whose value is marshaled as an interface pointer.
        /// </summary>
        extern IBBMetaField IBBDataCollection.MetaField {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBDataCollection.IsMember([In] int lRecordID);
        /// <summary>
        /// Each interface has its own hidden enumerator slot using the same marshaler, so foreach
        /// works through an IBBDataCollection reference as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x40)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern IEnumerator IBBDataCollection.GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataCollection.Remove([In, MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// Gives IBBUICollection callers the same enumeration through that interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x40)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern IEnumerator IBBUICollection.GetEnumerator();
        /// <summary>
        /// These IBBPermissionInfo members take the same parameters as the public Can methods, but
        /// reach the component through the IBBPermissionInfo interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    }
}
