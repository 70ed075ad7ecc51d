/*
 * Exposes a COM filter object whose criteria are set and read through an indexed property keyed by
 * EPYFLEXDISBSFilterProperties. Through IBBDataFilter it also offers a sort order and a read-only
 * where clause. All bodies are extern and forwarded by the runtime to the COM object with this
 * Guid.
 */
namespace NORLETEC
{
    using NORLETEC;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// With ClassInterfaceType.None, callers use the object through its three listed interfaces.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("422775C2-4562-4BA6-AE52-98CECAED48B6")]
    public class CPYFlexDisbFilterClass : _CPYFlexDisbFilter, CPYFlexDisbFilter, IBBDataFilter
    {
        // Methods
        [PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743808), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing7();
        /// <summary>
        /// Missing7 to Missing9 are restricted and hidden from late-bound callers. PreserveSig
        /// keeps a failure HRESULT from raising an exception.
        /// </summary>
        [DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing8();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743810), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809358)]
        public virtual extern void Clear();
        /// <summary>
        /// set_FilterProperties and get_FilterProperties share DispId 1745027075 and SpecialName,
        /// so they form the put and get of one indexed property. The value travels as a VARIANT, so
        /// each filter field can take its own type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027075)]
        public virtual extern void set_FilterProperties([In] EPYFLEXDISBSFilterProperties lFieldConstant, [In, MarshalAs(UnmanagedType.Struct)] object value);
        [DispId(1745027075), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FilterProperties([In] EPYFLEXDISBSFilterProperties lFieldConstant);
        /// <summary>
        /// The explicit IBBDataFilter.Clear is forwarded separately from the public Clear above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBDataFilter.Clear();
        extern bbSortOrders IBBDataFilter.SortOrder { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] set; }
        /// <summary>
        /// WhereClause is get-only, and its BStr result is marshaled to a managed string.
        /// </summary>
        extern string IBBDataFilter.WhereClause { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    }
}
