/*
 * Declares the COM collection interface through which .NET code manages a set of entry objects
 * kept by the COM implementation. Entries are created and fetched as CPYTimebatchentry interface
 * pointers, looked up by VARIANT index or int id, and removed singly or all at once. The
 * collection is enumerable from C# through a marshaled IEnumVARIANT. Changes can be bracketed by
 * begin, commit and rollback calls whose transaction state lives in the COM object. Boolean
 * permission checks can return a reason code and message.
 */
using System;
using System.Collections;
using System.Diagnostics.CodeAnalysis;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;


namespace NORLETEC


{
    /// <summary>
    /// DefaultMember("Item") together with Item's DispId 0 makes Item the default member, so
    /// late-bound clients can index the collection directly; inheriting IEnumerable lets C# foreach
    /// use GetEnumerator.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), DefaultMember("Item"), Guid("C1B840DD-6DBF-4E08-9F23-96E186FC0CAF")]
    public interface _CPYTimebatchentrys : IEnumerable
    {
        /// <summary>
        /// Restricted, PreserveSig entries that occupy vtable slots; their order and count fix
        /// where Add and every later method sit, so none may be removed or moved.
        /// </summary>
        [TypeLibFunc(1), DispId(1610743808), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing7();
        [TypeLibFunc(1), DispId(1610743809), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing8();
        [TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743810)]
        void Missing9();
        [TypeLibFunc(1), DispId(1610743811), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing10();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743812), TypeLibFunc(1)]
        void Missing11();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743813), TypeLibFunc(1)]
        void Missing12();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(1610743814)]
        void Missing13();
        [DispId(1610743815), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing14();
        [DispId(1610743816), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing15();
        [DispId(1610743817), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing16();
        [TypeLibFunc(1), DispId(1610743818), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing17();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743819), TypeLibFunc(1)]
        void Missing18();
        /// <summary>
        /// Add takes no arguments and returns the new entry as an interface pointer, so any field
        /// values are set afterwards through that entry's own interface.
        /// </summary>
        [DispId(1610809358), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYTimebatchentry Add();
        /// <summary>
        /// Count is declared as a method, not a property, so C# callers write Count(), and each
        /// call goes to the COM object for the current value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809359)]
        int Count();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809362)]
        bool IsMember([In] int lID);
        /// <summary>
        /// The index crosses as a VARIANT, so any type can be passed; which kinds are accepted and
        /// what happens for an index that is not present are decided by the COM implementation.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYTimebatchentry Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// The result is a VARIANT that arrives as object, so callers must cast it to whatever type
        /// the COM object actually returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809364)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM. The custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator, and TypeLibFunc(64) marks the member hidden.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(64), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler,CustomMarshalers,Version=2.0.0.0,Culture=neutral,PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();
        /// <summary>
        /// The argument is a VARIANT, so any value can be passed; because PreserveSig is absent, a
        /// failure returned by the COM side comes back as a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809369)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vObjectOrKey);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809370)]
        void RemoveAll();
        /// <summary>
        /// The three transaction calls take no arguments or handle, so the open transaction is held
        /// inside the collection object; commit or roll back on the same instance that began it.
        /// </summary>
        [DispId(1610809373), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeginCollectionTransaction();
        [DispId(1610809374), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CommitCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809375)]
        void RollbackCollectionTransaction();
        /// <summary>
        /// Each permission check returns a bool and may write a bbCantSaveReasons value and a BSTR
        /// message back through its by-reference arguments; both are marked Optional.
        /// </summary>
        [DispId(1610809385), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CanAdd([Optional, Out, In] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// CanLoad also takes a parent id as an int that is passed in only, ahead of the same two
        /// optional by-reference outputs.
        /// </summary>
        [DispId(1610809386), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CanLoad([In] int lParentID, [Optional, Out, In] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(1610809387), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CanBeDeleted([Optional, Out, In] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809388)]
        bool CanBeSaved([Out, Optional, In] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    }
}
