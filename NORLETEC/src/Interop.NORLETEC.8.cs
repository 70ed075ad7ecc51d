/*
 * Declares .NET bindings for three COM classes: two collections, one of employee comp types and
 * one of employee benefits, and a filter for comp types. Each class is marked ComImport with a
 * fixed GUID, so creating one with new asks COM for that class. The runtime forwards every extern
 * member to the live COM object instead of running it in .NET. Both collections offer Init with a
 * session context, Count, Item, enumeration, cursor calls, Refresh and CloseDown. The filter sets
 * and reads values through indexed FilterProperties and exposes a sort order and a where clause
 * through IBBDataFilter.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The CPYEmpCompTypesClass coclass exposes the following interfaces:
    /// - CPYEmpCompTypes
    /// - IBBTopCollection
    /// - IBBDataObjectCursor
    /// - IBBUICollection
    /// - _CPYEmpCompTypes
    /// </summary>
    [TypeLibType(2)]
    [Guid("1FF16CEC-63FB-4CEE-A739-D39B9F913BE7")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class CPYEmpCompTypesClass : _CPYEmpCompTypes, CPYEmpCompTypes, IBBTopCollection, IBBDataObjectCursor, IBBUICollection, System.Collections.IEnumerable
    {
        
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CloseCursor();
        /// <summary>
        /// CloseDown is declared twice, once public with a DispId and once as the explicit
        /// IBBTopCollection member. Both are extern, so either route ends in the COM object's own
        /// implementation.
        /// </summary>
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CloseDown();
        /// <summary>
        /// This explicit version is reached only through an IBBTopCollection reference, so code
        /// that handles any top-level collection can close this one without knowing its concrete
        /// type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopCollection.CloseDown();
        /// <summary>
        /// Count is a method, not a property, so each read is a separate COM call; read it once
        /// before a loop rather than in the loop condition.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Count();
        /// <summary>
        /// The explicit Count serves callers that hold an IBBTopCollection; it is a separate extern
        /// binding, but the same COM object answers it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IBBTopCollection.Count();
        /// <summary>
        /// DispId -4 is the standard COM id for a new enumerator, and TypeLibFunc 0x40 marks it
        /// hidden. The custom marshaler turns the returned IEnumVARIANT into a .NET IEnumerator,
        /// which lets foreach work because the class also implements IEnumerable.
        /// </summary>
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(0x40)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// The interface versions of GetEnumerator use the same marshaler, so an enumerator fetched
        /// through IBBTopCollection or IBBUICollection is consumed the same way as the public one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern System.Collections.IEnumerator IBBTopCollection.GetEnumerator();
        [TypeLibFunc(0x40), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern System.Collections.IEnumerator IBBUICollection.GetEnumerator();
        /// <summary>
        /// oSC is passed by ref with both In and Out, so the COM side may hand back a different
        /// session context object, and the caller's variable then refers to that one. Omitting
        /// bReadOnlyMode passes false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000a)]
        public virtual extern void Init([In][MarshalAs(UnmanagedType.Interface)][Out] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);
        /// <summary>
        /// The IBBTopCollection version has the same signature and default, so callers holding only
        /// the interface initialise the collection the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopCollection.Init([In][MarshalAs(UnmanagedType.Interface)][Out] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);
        /// <summary>
        /// DispId 0 makes Item the default member for late-bound callers. vIndex is sent as a
        /// VARIANT, so any value can be passed, and what happens with an index the COM side does
        /// not accept is decided there.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// Through IBBTopCollection the same Item call is typed as IBBTopObject rather than
        /// IBBDataObject, so the static type a caller sees depends on which interface reference it
        /// uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern IBBTopObject IBBTopCollection.Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// These numbered members carry TypeLibFunc 1, the restricted flag, and PreserveSig with a
        /// void return, so a call discards whatever HRESULT the COM method returns and raises no
        /// exception on failure.
        /// </summary>
        [DispId(0x6002000b), TypeLibFunc(1), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing18();
        [TypeLibFunc(1), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000a)]
        public virtual extern void Missing17();
        [DispId(0x60020009), TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        public virtual extern void Missing16();
        [PreserveSig, DispId(0x60020008), TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing15();
        [DispId(0x60020007), TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        public virtual extern void Missing14();
        [DispId(0x60020006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), PreserveSig]
        public virtual extern void Missing13();
        [TypeLibFunc(1), PreserveSig, DispId(0x60020005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing12();
        [DispId(0x60020004), PreserveSig, TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), PreserveSig, DispId(0x60020003)]
        public virtual extern void Missing10();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020002), TypeLibFunc(1), PreserveSig]
        public virtual extern void Missing9();
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(0x60020001)]
        public virtual extern void Missing8();
        [DispId(0x60020000), PreserveSig, TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing7();
        /// <summary>
        /// MoveNext returns nothing, so the position it advances lives inside the COM object, and
        /// the end of data is not reported through this signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void MoveNext();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void OpenCursor();
        /// <summary>
        /// Refresh takes and returns nothing, so its effect can only be seen by calling Count, Item
        /// or the enumerator again afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Refresh();
    }
    
    /// <summary>
    /// The CPYEmpCompTypeFilterClass coclass exposes the following interfaces:
    /// - CPYEmpCompTypeFilter
    /// - IBBDataFilter
    /// - _CPYEmpCompTypeFilter
    /// </summary>
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("13A57B02-4B0C-429B-A856-4A005FE478EB")]
    public class CPYEmpCompTypeFilterClass : _CPYEmpCompTypeFilter, CPYEmpCompTypeFilter, IBBDataFilter
    {
        
        // Methods
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Clear();
        /// <summary>
        /// Clear is bound both publicly and through IBBDataFilter, so code that holds the filter
        /// only as IBBDataFilter can still reset it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBDataFilter.Clear();
        /// <summary>
        /// As in the comp types collection, these restricted PreserveSig members return void, so
        /// any failure HRESULT from them is dropped.
        /// </summary>
        [PreserveSig, TypeLibFunc(1), DispId(0x60020005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing12();
        [DispId(0x60020004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), PreserveSig]
        public virtual extern void Missing11();
        [TypeLibFunc(1), PreserveSig, DispId(0x60020003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing10();
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020002), TypeLibFunc(1)]
        public virtual extern void Missing9();
        [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, TypeLibFunc(1)]
        public virtual extern void Missing8();
        [TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020000), PreserveSig]
        public virtual extern void Missing7();
        // Properties
        extern bbSortOrders IBBDataFilter.SortOrder { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][param: In] set; }
        /// <summary>
        /// WhereClause has only a getter returning a BSTR, so its text comes from the COM filter
        /// and cannot be assigned through this interface. SortOrder, by contrast, has both a getter
        /// and a setter.
        /// </summary>
        extern string IBBDataFilter.WhereClause { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)] get; }

        /// <summary>
        /// The two FilterProperties methods share DispId 0x68030003 and SpecialName because they
        /// are the put and get halves of one COM property indexed by lFieldConstant, which C# can
        /// only express as paired methods. The value travels as a VARIANT, so a field can carry any
        /// type the COM side accepts.
        /// </summary>
        [DispId(0x68030003), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_FilterProperties([In] EPYEMPLOYEECOMPTYPESFilterProperties lFieldConstant, [MarshalAs(UnmanagedType.Struct), In] object __MIDL_4274);
        /// <summary>
        /// get_FilterProperties reads back the value for one field constant as a VARIANT. It
        /// arrives as a boxed .NET object that the caller must cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68030003)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FilterProperties([In] EPYEMPLOYEECOMPTYPESFilterProperties lFieldConstant);
    }
    
    /// <summary>
    /// The CPYEmpBenefitsClass coclass exposes the following interfaces:
    /// - CPYEmpBenefits
    /// - IBBPermissionInfo
    /// - IBBTopCollection
    /// - IBBUICollection
    /// - IBBDataObjectCursor
    /// - _CPYEmpBenefits
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [TypeLibType(2)]
    [Guid("D322BE86-1640-4778-8477-E3C1FDC2019B")]
    public class CPYEmpBenefitsClass : _CPYEmpBenefits, CPYEmpBenefits, IBBPermissionInfo, IBBTopCollection, IBBUICollection, IBBDataObjectCursor, System.Collections.IEnumerable
    {
        
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CloseCursor();
        /// <summary>
        /// The Can* checks return a bool and may write a reason code and message through the
        /// optional ref parameters. Because those are ref, C# requires the caller to pass variables
        /// that are definitely assigned before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanAdd([In][Optional][Out] ref bbCantSaveReasons lDeniedReason, [In][Optional][MarshalAs(UnmanagedType.BStr)][Out] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeDeleted([In][Optional][Out] ref bbCantSaveReasons lDeniedReason, [In][Optional][MarshalAs(UnmanagedType.BStr)][Out] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeSaved([In][Optional][Out] ref bbCantSaveReasons lDeniedReason, [In][Optional][MarshalAs(UnmanagedType.BStr)][Out] ref string sDeniedMsg);
        /// <summary>
        /// CanLoad differs from the other checks by taking an int lID ahead of the same reason and
        /// message pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanLoad([In] int lID, [In][Optional][Out] ref bbCantSaveReasons lDeniedReason, [In][MarshalAs(UnmanagedType.BStr)][Optional][Out] ref string sDeniedMsg);
        /// <summary>
        /// DispIds here differ from the comp types collection: CloseDown is 0x60030009, not
        /// 0x6003000b, and Count is 0x60030007, not 0x60030009. Ids taken from one class cannot be
        /// reused for late-bound calls on the other.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopCollection.CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030007)]
        public virtual extern int Count();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IBBTopCollection.Count();
        /// <summary>
        /// This uses the same enumeration binding as the comp types collection: the hidden
        /// new-enumerator DispId plus the IEnumVARIANT-to-IEnumerator marshaler.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-4), TypeLibFunc(0x40)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern System.Collections.IEnumerator IBBTopCollection.GetEnumerator();
        [TypeLibFunc(0x40), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern System.Collections.IEnumerator IBBUICollection.GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void OpenCursor();
        /// <summary>
        /// Init here has DispId 0x60030008 rather than 0x6003000a but the same ref session context
        /// and read-only default of false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030008)]
        public virtual extern void Init([In][MarshalAs(UnmanagedType.Interface)][Out] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopCollection.Init([In][MarshalAs(UnmanagedType.Interface)][Out] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);
        /// <summary>
        /// Here the public Item is typed as CPYEmpBenefit rather than the IBBDataObject used by the
        /// comp types collection, while the IBBTopCollection version below still returns
        /// IBBTopObject.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYEmpBenefit Item([MarshalAs(UnmanagedType.Struct), In] object vIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern IBBTopObject IBBTopCollection.Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// Fifteen restricted PreserveSig members follow, Missing21 down to Missing7, with DispIds
        /// 0x6002000e down to 0x60020000. Their void returns drop any HRESULT.
        /// </summary>
        [TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, DispId(0x6002000e)]
        public virtual extern void Missing21();
        [DispId(0x6002000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), PreserveSig]
        public virtual extern void Missing20();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(0x6002000c), PreserveSig]
        public virtual extern void Missing19();
        [PreserveSig, TypeLibFunc(1), DispId(0x6002000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing18();
        [DispId(0x6002000a), TypeLibFunc(1), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing17();
        [TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, DispId(0x60020009)]
        public virtual extern void Missing16();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020008), PreserveSig, TypeLibFunc(1)]
        public virtual extern void Missing15();
        [DispId(0x60020007), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        public virtual extern void Missing14();
        [TypeLibFunc(1), DispId(0x60020006), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing13();
        [DispId(0x60020005), PreserveSig, TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing12();
        [DispId(0x60020004), TypeLibFunc(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, TypeLibFunc(1), DispId(0x60020003)]
        public virtual extern void Missing10();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020002), PreserveSig, TypeLibFunc(1)]
        public virtual extern void Missing9();
        [DispId(0x60020001), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, DispId(0x60020000), TypeLibFunc(1)]
        public virtual extern void Missing7();
        /// <summary>
        /// Like the one in the comp types collection, this MoveNext returns nothing, so reaching
        /// the end must be detected by some means other than its result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void MoveNext();
        /// <summary>
        /// Refresh ends the class with no arguments and no result; its effect is visible only
        /// through later Count, Item or enumeration calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Refresh();
    }
}
