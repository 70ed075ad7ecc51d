/*
 * Declares managed bindings for two COM components, a collection of employee contacts and an
 * employee filter, so that .NET code can call them. Each has a dual interface and a ComImport
 * class whose extern members the runtime forwards to the underlying COM object, so no logic runs
 * in managed code. The classes also implement shared IBB* interfaces explicitly, so generic code
 * can reach the same object through those contracts. Early-bound calls use vtable slots and
 * late-bound calls use dispatch ids, so member order and DispId values must match the component's
 * type library.
 */
namespace NORLETEC {
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// Dual interface, callable through its vtable, where the order in which members are declared
    /// fixes each slot, and through IDispatch by DispId. Inserting, removing or reordering a member
    /// shifts every later slot and sends early-bound calls to the wrong method.
    /// </summary>
    [ComImport()]
    [Guid("1ab0c493-0bb1-11df-1584-0000f8033f36")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface _CPYEmployeeContacts {
        /// <summary>
        /// Missing7 through Missing18 fill the twelve vtable slots ahead of Add and carry the
        /// restricted flag (TypeLibFunc 1). They must stay in this order even if never called, or
        /// every member below them would move.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc((short)1)]
        void Missing7();

        [DispId(1610743809)]
        [TypeLibFunc((short)1)]
        void Missing8();

        [DispId(1610743810)]
        [TypeLibFunc((short)1)]
        void Missing9();

        [DispId(1610743811)]
        [TypeLibFunc((short)1)]
        void Missing10();

        [DispId(1610743812)]
        [TypeLibFunc((short)1)]
        void Missing11();

        [DispId(1610743813)]
        [TypeLibFunc((short)1)]
        void Missing12();

        [DispId(1610743814)]
        [TypeLibFunc((short)1)]
        void Missing13();

        [DispId(1610743815)]
        [TypeLibFunc((short)1)]
        void Missing14();

        [DispId(1610743816)]
        [TypeLibFunc((short)1)]
        void Missing15();

        [DispId(1610743817)]
        [TypeLibFunc((short)1)]
        void Missing16();

        [DispId(1610743818)]
        [TypeLibFunc((short)1)]
        void Missing17();

        [DispId(1610743819)]
        [TypeLibFunc((short)1)]
        void Missing18();

        /// <summary>
        /// Returns a CPYEmployeeContact produced by the component; the DispIds jump to a new range
        /// here, after the restricted block.
        /// </summary>
        [DispId(1610809356)]
        CPYEmployeeContact Add();

        /// <summary>
        /// Count is a method, not a property, so callers must write Count().
        /// </summary>
        [DispId(1610809357)]
        int Count();

        [DispId(1610809360)]
        bool IsMember(int lID);

        /// <summary>
        /// DispId 0 is the default member, so late-bound clients can index the collection without
        /// naming Item. vIndex travels as a VARIANT, so what it may hold is decided by the
        /// component.
        /// </summary>
        [DispId(0)]
        CPYEmployeeContact Item([MarshalAs(UnmanagedType.Struct)] [In()] object vIndex);

        [DispId(1610809362)]
        object Keys();

        /// <summary>
        /// DispId -4 is the standard new-enumerator id that late-bound clients request when they
        /// iterate the collection.
        /// </summary>
        [DispId(-4)]
        IEnumerator GetEnumerator();

        /// <summary>
        /// The argument is marshaled as a VARIANT.
        /// </summary>
        [DispId(1610809367)]
        void Remove([MarshalAs(UnmanagedType.Struct)] [In()] object vObjectOrKey);

        /// <summary>
        /// No managed state records whether a collection transaction is open; any pairing of Begin
        /// with Commit or Rollback is enforced only by the component.
        /// </summary>
        [DispId(1610809370)]
        void BeginCollectionTransaction();

        [DispId(1610809371)]
        void CommitCollectionTransaction();

        [DispId(1610809372)]
        void RollbackCollectionTransaction();

        /// <summary>
        /// Each permission check returns a bool and may write a bbCantSaveReasons code and a BSTR
        /// message back through its optional in/out parameters. Callers who need the reason must
        /// pass variables by ref.
        /// </summary>
        [DispId(1610809382)]
        bool CanAdd([Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);

        /// <summary>
        /// Same pattern as CanAdd, with the ID of the parent record passed in first.
        /// </summary>
        [DispId(1610809383)]
        bool CanLoad([In()] int lParentID, [Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);

        [DispId(1610809384)]
        bool CanBeDeleted([Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);

        [DispId(1610809385)]
        bool CanBeSaved([Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);
    }
    
    /// <summary>
    /// Dual filter interface under the same slot rule, with three restricted slots before Clear.
    /// </summary>
    [ComImport()]
    [Guid("22920923-1abb-11df-800b-0000f8033f36")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface _CPYEmployeeFilter {
        [DispId(1610743808)]
        [TypeLibFunc((short)1)]
        void Missing7();

        [DispId(1610743809)]
        [TypeLibFunc((short)1)]
        void Missing8();

        [DispId(1610743810)]
        [TypeLibFunc((short)1)]
        void Missing9();

        [DispId(1610809356)]
        void Clear();

        /// <summary>
        /// set_FilterProperties and get_FilterProperties share DispId 1745027075 and form one
        /// indexed property keyed by EPYEMPLOYEESFilterProperties. The setter is declared first, so
        /// its vtable slot comes before the getter's.
        /// </summary>
        [DispId(1745027075)]
        void set_FilterProperties([In()] EPYEMPLOYEESFilterProperties lFieldConstant, [MarshalAs(UnmanagedType.Struct)] [In()] object __MIDL_3960);

        /// <summary>
        /// The getter returns the VARIANT stored for that field constant as object.
        /// </summary>
        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_FilterProperties([In()] EPYEMPLOYEESFilterProperties lFieldConstant);
    }
    
    /// <summary>
    /// ComImport class: constructing it with new makes the runtime create the COM object registered
    /// under this CLSID. ClassInterfaceType.None adds no generated class interface, so callers work
    /// through the listed interfaces, and IEnumerable lets foreach run over the contacts.
    /// </summary>
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("911f7466-4b77-4018-9cbf-41e7425571dd")]
    public class CPYEmployeeContactsClass : _CPYEmployeeContacts, CPYEmployeeContacts, IBBPermissionInfo, IBBUICollection, IBBDataCollection, IBBUIConfirmed, IEnumerable {
        
        /// <summary>
        /// PreserveSig makes the managed signature the native one, so calls into these restricted
        /// slots check no HRESULT and raise no exception.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing7();
        
        [DispId(1610743809)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing8();
        
        [DispId(1610743810)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing9();
        
        [DispId(1610743811)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing10();
        
        [DispId(1610743812)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing11();
        
        [DispId(1610743813)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing12();
        
        [DispId(1610743814)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing13();
        
        [DispId(1610743815)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing14();
        
        [DispId(1610743816)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing15();
        
        [DispId(1610743817)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing16();
        
        [DispId(1610743818)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing17();
        
        [DispId(1610743819)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing18();
        
        /// <summary>
        /// Members without PreserveSig convert a failing HRESULT from the component into a .NET
        /// exception. Add's result is marshaled as an interface pointer.
        /// </summary>
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYEmployeeContact Add();
        
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();
        
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsMember([In()] int lID);
        
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYEmployeeContact Item([MarshalAs(UnmanagedType.Struct)] [In()] object vIndex);
        
        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object Keys();
        
        /// <summary>
        /// EnumeratorToEnumVariantMarshaler wraps the COM enumerator the component returns as an
        /// IEnumerator, which is what lets foreach work. TypeLibFunc 64 marks the member hidden.
        /// </summary>
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)64)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler" +
            ", CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50" +
            "a3a")]
        public virtual extern IEnumerator GetEnumerator();
        
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Remove([MarshalAs(UnmanagedType.Struct)] [In()] object vObjectOrKey);
        
        /// <summary>
        /// These three forward directly to the component in the same order as the interface
        /// declares them.
        /// </summary>
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginCollectionTransaction();
        
        [DispId(1610809371)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitCollectionTransaction();
        
        [DispId(1610809372)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackCollectionTransaction();
        
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanAdd([Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);
        
        /// <summary>
        /// Forwards to the component's CanLoad; the parent ID goes in by value while the reason and
        /// message come back by ref.
        /// </summary>
        [DispId(1610809383)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanLoad([In()] int lParentID, [Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);
        
        [DispId(1610809384)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeDeleted([Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);
        
        [DispId(1610809385)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeSaved([Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);
        
        /// <summary>
        /// Explicit IBBDataCollection members are reached only through a cast to that interface.
        /// This Add returns the generic IBBDataObject rather than CPYEmployeeContact, though both
        /// calls land on the same COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern IBBDataObject IBBDataCollection.Add();
        
        /// <summary>
        /// The IBBDataCollection form of IsMember, whose ID parameter is named lRecordID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBDataCollection.IsMember([In()] int lRecordID);
        
        /// <summary>
        /// The class exposes three GetEnumerator entry points, the public one plus those for
        /// IBBDataCollection and IBBUICollection, each using the same enumerator marshaler.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)64)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler" +
            ", CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50" +
            "a3a")]
        extern IEnumerator IBBDataCollection.GetEnumerator();
        
        /// <summary>
        /// Remove as seen through IBBDataCollection; Index is marshaled as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataCollection.Remove([MarshalAs(UnmanagedType.Struct)] [In()] object Index);
        
        /// <summary>
        /// Read-only property; its getter returns the interface pointer that the component
        /// supplies.
        /// </summary>
        extern IBBMetaField IBBDataCollection.MetaField {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)64)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler" +
            ", CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50" +
            "a3a")]
        extern IEnumerator IBBUICollection.GetEnumerator();
        
        /// <summary>
        /// Slots for the IBBPermissionInfo members come from that interface's own declaration, so
        /// the order of these explicit implementations in the class does not matter. CanLoad here
        /// names its ID lID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([In()] int lID, [Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([Optional()] [In(), Out()] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string sDeniedMsg);
    }
    
    /// <summary>
    /// ComImport filter class, activated by its CLSID in the same way, implementing
    /// _CPYEmployeeFilter, CPYEmployeeFilter and IBBDataFilter.
    /// </summary>
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("0dc645b1-81e1-45e8-80e1-5d195ed4f3f0")]
    public class CPYEmployeeFilterClass : _CPYEmployeeFilter, CPYEmployeeFilter, IBBDataFilter {
        
        /// <summary>
        /// Restricted slots under PreserveSig, as in the contacts class.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing7();
        
        [DispId(1610743809)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing8();
        
        [DispId(1610743810)]
        [TypeLibFunc((short)1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing9();
        
        /// <summary>
        /// There are two Clear entry points: this public one and the explicit IBBDataFilter.Clear
        /// below.
        /// </summary>
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Clear();
        
        /// <summary>
        /// SpecialName marks this as a property accessor; the value argument, named __MIDL_3960,
        /// travels as a VARIANT.
        /// </summary>
        [DispId(1745027075)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_FilterProperties([In()] EPYEMPLOYEESFilterProperties lFieldConstant, [MarshalAs(UnmanagedType.Struct)] [In()] object __MIDL_3960);
        
        [DispId(1745027075)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FilterProperties([In()] EPYEMPLOYEESFilterProperties lFieldConstant);
        
        /// <summary>
        /// Reached only through a cast to IBBDataFilter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataFilter.Clear();
        
        /// <summary>
        /// Sort order is both read and written as a bbSortOrders value, through IBBDataFilter only.
        /// </summary>
        extern bbSortOrders IBBDataFilter.SortOrder {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// WhereClause is read-only; its getter returns a string that is marshaled as a BSTR and
        /// built by the component.
        /// </summary>
        extern string IBBDataFilter.WhereClause {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
    }
}
