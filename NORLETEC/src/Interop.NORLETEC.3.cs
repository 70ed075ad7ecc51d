#pragma warning disable 1591

namespace NORLETEC
{
    /// <summary>
    /// ComImport plus the Guid makes `new` create the COM object registered under that class id
    /// rather than a managed instance. ClassInterface value 0 is ClassInterfaceType.None, so no
    /// class interface is generated and callers reach members only through the listed interfaces or
    /// the extern declarations below.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.ClassInterface((short)0)]
    [System.Runtime.InteropServices.Guid("1AD29BF9-052F-497B-B877-638D5E0DBB93")]
    public class CPYBenefitFilterClass : _CPYBenefitFilter, CPYBenefitFilter, IBBDataFilter
    {
        /// <summary>
        /// TypeLibFunc 1 is the restricted flag, which keeps this slot out of normal late-bound
        /// use. PreserveSig means the runtime does not turn a returned HRESULT into an exception,
        /// so a failure here goes unreported to the caller. The DispIds must stay in this order and
        /// value because they line up the managed members with the component's dispatch table.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743808)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        public virtual extern void Missing7();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743809)]
        public virtual extern void Missing8();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743810)]
        public virtual extern void Missing9();

        /// <summary>
        /// Without PreserveSig, a failure HRESULT from the component is raised as a COMException.
        /// This public Clear and the IBBDataFilter.Clear below are separate entries, and each
        /// reaches the object through a different interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809356)]
        public virtual extern void Clear();

        /// <summary>
        /// Together with get_FilterProperties under the same DispId, this forms the put half of one
        /// indexed property. The lFieldConstant enum value picks which setting is written. The
        /// value is marshalled as a VARIANT, so any COM-convertible managed value can be passed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1745027075)]
        public virtual extern void set_FilterProperties([System.Runtime.InteropServices.In] NORLETEC.EPYCOMPTYPESFilterProperties lFieldConstant, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object __MIDL_3372);

        /// <summary>
        /// Reads back the value stored for the given enum constant. It arrives as a VARIANT
        /// converted to object, so callers must cast or convert it to the expected type themselves.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1745027075)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_FilterProperties([System.Runtime.InteropServices.In] NORLETEC.EPYCOMPTYPESFilterProperties lFieldConstant);
        /// <summary>
        /// Explicit implementation reached only when the object is held as IBBDataFilter. Calls
        /// made on the class type go to the public Clear above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBDataFilter.Clear();
        /// <summary>
        /// The sort order is readable and writable only through an IBBDataFilter reference, since
        /// the implementation is explicit. Both accessors are forwarded to the component.
        /// </summary>
        extern NORLETEC.bbSortOrders NORLETEC.IBBDataFilter.SortOrder { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            set; }
        /// <summary>
        /// Read-only: no setter is declared, so the text comes only from the component. It is
        /// returned as a BSTR and arrives as a managed string.
        /// </summary>
        extern string NORLETEC.IBBDataFilter.WhereClause { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get; }
    }

    /// <summary>
    /// TypeLibType 2 is the can-create flag, and `new` uses the Guid as the class id. The class
    /// exposes the same collection behaviour through several interfaces. It also implements
    /// IEnumerable, so a foreach over the object goes through GetEnumerator below.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibType(2)]
    [System.Runtime.InteropServices.Guid("E52B9E67-F69C-45AB-901B-829E390E3818")]
    [System.Runtime.InteropServices.ClassInterface((short)0)]
    public class CPYBenefitsClass : _CPYBenefits, CPYBenefits, IBBTopCollection, IBBUICollection, IBBDataObjectCursor, System.Collections.IEnumerable
    {
        /// <summary>
        /// This and the following restricted slots up to Missing18 use consecutive DispIds and
        /// PreserveSig. They must keep their positions so that later members line up with the
        /// component's interface layout. Any HRESULT they return is not raised as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743808)]
        public virtual extern void Missing7();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743809)]
        public virtual extern void Missing8();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743810)]
        public virtual extern void Missing9();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743811)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        public virtual extern void Missing10();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743812)]
        public virtual extern void Missing11();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743813)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        public virtual extern void Missing12();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743814)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        public virtual extern void Missing13();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743815)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        public virtual extern void Missing14();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743816)]
        public virtual extern void Missing15();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743817)]
        public virtual extern void Missing16();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743818)]
        public virtual extern void Missing17();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743819)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        public virtual extern void Missing18();

        /// <summary>
        /// The component computes the count on each call. Nothing is cached on the managed side, so
        /// two calls can differ if the underlying data changes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809351)]
        public virtual extern int Count();

        /// <summary>
        /// DispId 0 is the default member, so late-bound callers that index the object directly
        /// reach this method. The index is passed as a VARIANT, and the result is marshalled as the
        /// CPYBenefit interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern NORLETEC.CPYBenefit Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex);

        /// <summary>
        /// oSC is passed in and out by reference, so the caller's variable may hold a different
        /// context object on return. bReadOnlyMode defaults to false; because the default is baked
        /// in at each call site, changing it does not affect already-built callers.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809352)]
        public virtual extern void Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref NORLETEC.IBBSessionContext oSC, [System.Runtime.InteropServices.In] bool bReadOnlyMode=false);

        /// <summary>
        /// Forwarded to the component with no arguments. Any failure HRESULT is raised as an
        /// exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809353)]
        public virtual extern void CloseDown();

        /// <summary>
        /// DispId -4 is the standard new-enum id and TypeLibFunc 64 hides the member. The custom
        /// marshaler wraps the component's IEnumVARIANT as a managed IEnumerator, so each MoveNext
        /// and Current call crosses into COM.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(-4)]
        [System.Runtime.InteropServices.TypeLibFunc(64)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Ve" +
            "rsion=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7" +
            "f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// Explicit IBBTopCollection implementation, used when the object is held as that interface
        /// rather than as the class.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern int NORLETEC.IBBTopCollection.Count();
        /// <summary>
        /// Same lookup as the public Item, but typed as IBBTopObject for callers working through
        /// IBBTopCollection. The index is again marshalled as a VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        extern NORLETEC.IBBTopObject NORLETEC.IBBTopCollection.Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// Interface-typed form of Init with the same in/out session context and a read-only
        /// default of false. The default applies only when the caller's reference is typed as
        /// IBBTopCollection.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopCollection.Init(
			[System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			ref NORLETEC.IBBSessionContext oSC, 
			[System.Runtime.InteropServices.In] 
			bool bReadOnlyMode=false);
        /// <summary>
        /// Reached only through an IBBTopCollection reference, and forwarded like the public
        /// CloseDown.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopCollection.CloseDown();
        /// <summary>
        /// This declares no DispId, so it is bound to the component by its interface slot rather
        /// than by a dispatch id.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Refresh();
        /// <summary>
        /// Uses the same IEnumVARIANT-to-IEnumerator marshaler as the public GetEnumerator. This
        /// gives callers holding IBBTopCollection a foreach-capable enumerator.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Ve" +
            "rsion=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7" +
            "f11d50a3a")]
        extern System.Collections.IEnumerator NORLETEC.IBBTopCollection.GetEnumerator();
        /// <summary>
        /// Hidden by TypeLibFunc 64 and marshalled the same way, so IBBUICollection callers also
        /// get a managed enumerator over the component's items.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc(64)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Ve" +
            "rsion=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7" +
            "f11d50a3a")]
        extern System.Collections.IEnumerator NORLETEC.IBBUICollection.GetEnumerator();
        /// <summary>
        /// OpenCursor, MoveNext and CloseCursor take no arguments and return nothing. Any position
        /// they track is held by the component, and failures surface as exceptions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void OpenCursor();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void CloseCursor();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void MoveNext();
    }

    /// <summary>
    /// Same wrapper shape as the benefit filter, with a different class id. It adds
    /// payment-specific filter calls, and FilterProperties is keyed by a different enum.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.ClassInterface((short)0)]
    [System.Runtime.InteropServices.Guid("A7657E6D-EB5F-4D0F-9F70-D3988D6C163A")]
    public class CPYCalcFilterClass : _CPYCalcFilter, CPYCalcFilter, IBBDataFilter
    {
        /// <summary>
        /// Restricted slots with PreserveSig keep later members aligned with the component's
        /// layout. Their HRESULTs are not raised as exceptions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743808)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        public virtual extern void Missing7();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743809)]
        public virtual extern void Missing8();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.TypeLibFunc(1)]
        [System.Runtime.InteropServices.DispId(1610743810)]
        public virtual extern void Missing9();

        /// <summary>
        /// Public Clear is forwarded directly. The IBBDataFilter.Clear declared below is a separate
        /// entry reached through that interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809360)]
        public virtual extern void Clear();

        /// <summary>
        /// Put half of the indexed FilterProperties property shared with the getter through one
        /// DispId. The key is an EPYCALCULATIONSFilterProperties constant and the value travels as
        /// a VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1745027079)]
        public virtual extern void set_FilterProperties([System.Runtime.InteropServices.In] NORLETEC.EPYCALCULATIONSFilterProperties lFieldConstant, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object __MIDL_2796);

        /// <summary>
        /// Returns the stored setting for the given constant as an object converted from a VARIANT.
        /// The caller must convert it to the expected type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1745027079)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_FilterProperties([System.Runtime.InteropServices.In] NORLETEC.EPYCALCULATIONSFilterProperties lFieldConstant);

        /// <summary>
        /// oFiltertype is marshalled as IDispatch and passed by reference, so the caller's variable
        /// may be replaced on return. The string result arrives from a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809367)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ProcessPaymentsFilter([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFiltertype);

        /// <summary>
        /// Takes three flags passed as plain booleans, and failures raise exceptions. The call is
        /// forwarded as-is, so any combination is accepted on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809369)]
        public virtual extern void IncludeOnlyPaymentsBy([System.Runtime.InteropServices.In] bool bActivateFilter, [System.Runtime.InteropServices.In] bool bCheck, [System.Runtime.InteropServices.In] bool bEFT);
        /// <summary>
        /// Explicit IBBDataFilter implementation, reached only through an interface reference.
        /// Calls made on the class type use the public Clear instead.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBDataFilter.Clear();
        /// <summary>
        /// Sort order get and set are available only via IBBDataFilter. Each access is forwarded to
        /// the component.
        /// </summary>
        extern NORLETEC.bbSortOrders NORLETEC.IBBDataFilter.SortOrder { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            set; }
        /// <summary>
        /// Read-only filter text supplied by the component and marshalled from a BSTR. No setter
        /// exists on this interface.
        /// </summary>
        extern string NORLETEC.IBBDataFilter.WhereClause { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get; }
    }
}
