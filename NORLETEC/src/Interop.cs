/*
 * Declares managed bindings for two COM classes, so .NET code can create and call them like
 * ordinary objects. No member has a body: each extern call is passed by the runtime to the COM
 * object whose class id is in the Guid attribute, and arguments and results are converted as the
 * MarshalAs attributes say. The first class stores values keyed by an enum and reports a sort
 * order and a string through IBBDataFilter. The second class is a collection that can be read by
 * index or by enumeration, reached either through its public members or through the interfaces it
 * implements.
 */
namespace NORLETEC {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Collections;

    /// <summary>
    /// ClassInterfaceType.None means no class interface is generated, so COM callers reach this
    /// object only through the interfaces listed on it.
    /// </summary>
    [ComImport, Guid("C2C85EE9-A93A-4679-BCC0-2596D3AF0813"), ClassInterface(ClassInterfaceType.None)]
    public class CPYPositionFilterClass : _CPYPositionFilter, CPYPositionFilter, IBBDataFilter {
        
        /// <summary>
        /// Restricted members are hidden from type-library browsers. With PreserveSig and a void
        /// return, the native method is taken to return nothing, so no HRESULT is checked and no
        /// exception is raised.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        public virtual extern void Missing7();
        
        [DispId(1610743809)]
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing8();
        
        [DispId(1610743810)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        public virtual extern void Missing9();
        
        /// <summary>
        /// Shares DispId 1610809356 with CloseDown on the collection class. DispIds are scoped to
        /// each interface, so the shared number links nothing.
        /// </summary>
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Clear();
        
        /// <summary>
        /// The setter half of an indexed COM property. The enum argument picks the slot, and the
        /// value goes out as a VARIANT. SpecialName marks it as an accessor, but C# cannot use
        /// indexed properties, so callers invoke set_FilterProperties directly.
        /// </summary>
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        
        [SpecialName]
        public virtual extern void set_FilterProperties(
            [In] EPYPOSITIONSFilterProperties lFieldConstant, 
            [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_3124);
        
        /// <summary>
        /// The getter for the same DispId as the setter above, so a value written under one enum
        /// constant is read back through the same constant. The VARIANT result arrives as a boxed
        /// object that callers must cast.
        /// </summary>
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall), 
        SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FilterProperties(
            [In] EPYPOSITIONSFilterProperties lFieldConstant);
        
        /// <summary>
        /// An explicit implementation, reached only through an IBBDataFilter reference. The runtime
        /// routes the call to that interface on the COM object, not to the public Clear above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataFilter.Clear();
        
        extern bbSortOrders IBBDataFilter.SortOrder {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        
        /// <summary>
        /// Has no setter, so through this interface the string can only be read. The value is
        /// returned as a BSTR and marshalled into a managed string.
        /// </summary>
        extern string IBBDataFilter.WhereClause {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
    }
    
    /// <summary>
    /// FCanCreate together with ComImport lets `new CPYPositionsClass()` create the COM object by
    /// its class id. This fails at run time if that class is not registered on the machine.
    /// </summary>
    [ComImport, 
    TypeLibType(TypeLibTypeFlags.FCanCreate), 
    Guid("7EC6CC6F-5497-444F-9ADA-86864984819F"), 
    ClassInterface(ClassInterfaceType.None)]
    public class CPYPositionsClass : _CPYPositions, CPYPositions, IBBUICollection, 
        IBBFieldDefer, IBBTopCollection, IBBDataObjectCursor, IEnumerable {
        
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), 
        DispId(1610743808), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        public virtual extern void Missing7();
        
        [DispId(1610743809), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing8();
        
        [DispId(1610743810), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing9();
        
        [DispId(1610743811), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing10();
        
        [DispId(1610743812), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing11();
        
        [DispId(1610743813), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing12();
        
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), 
        DispId(1610743814), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        public virtual extern void Missing13();
        
        [DispId(1610743815), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing14();
        
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), 
        DispId(1610743816), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        public virtual extern void Missing15();
        
        [DispId(1610743817), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing16();
        
        [DispId(1610743818), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing17();
        
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), 
        DispId(1610743819), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        public virtual extern void Missing18();
        
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), 
        DispId(1610743820), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        public virtual extern void Missing19();
        
        [DispId(1610743821), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing20();
        
        [DispId(1610743822), 
        TypeLibFunc(TypeLibFuncFlags.FRestricted), 
        MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        public virtual extern void Missing21();
        
        /// <summary>
        /// Returns the count as a plain int, and a failure HRESULT surfaces as an exception because
        /// this member does not use PreserveSig.
        /// </summary>
        [DispId(1610809354), 
        MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();
        
        /// <summary>
        /// DispId 0 is the COM default member, so late-bound callers can index the object directly.
        /// The index is sent as a VARIANT, so a number or any other value the COM side accepts can
        /// be passed.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYPosition Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        
        /// <summary>
        /// The session context is marshalled in both directions, so the COM side may hand back a
        /// different reference in oSC. When the second argument is omitted, read-only mode is
        /// false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809355)]
        public virtual extern void Init(
            [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, 
            [In] bool bReadOnlyMode = false);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809356)]
        public virtual extern void CloseDown();
        
        /// <summary>
        /// DispId -4 is the standard COM enumerator id. The custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator, which is what lets foreach work on this class through
        /// IEnumerable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        
        /// <summary>
        /// Uses the same marshaler as the public GetEnumerator, but as an explicit implementation
        /// it is reached only through an IBBUICollection reference.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern IEnumerator IBBUICollection.GetEnumerator();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DeferFields();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RequestException([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern int IBBTopCollection.Count();
        
        /// <summary>
        /// This Item returns items typed as IBBTopObject rather than CPYPosition. Callers holding
        /// an IBBTopCollection must cast to get the richer type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern IBBTopObject IBBTopCollection.Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        
        /// <summary>
        /// Mirrors the public Init through the IBBTopCollection interface, with the same in-and-out
        /// marshalling of oSC and the same default of false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopCollection.Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBTopCollection.CloseDown();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Refresh();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern IEnumerator IBBTopCollection.GetEnumerator();
        
        /// <summary>
        /// This and the two methods after it take no arguments and return nothing. Any cursor state
        /// they change lives inside the COM object, not in these bindings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void OpenCursor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CloseCursor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void MoveNext();
    }
}
