/*
 * Declares a COM-imported class through which managed code reaches a state tax filter object.
 * Every member is extern and InternalCall, so each call is passed to the COM object and none of
 * its logic runs in managed code. Callers read and write the filter through FilterProperties,
 * indexed by EPYSTATETAXFilterProperties. Through IBBDataFilter the same object also exposes a
 * SortOrder and a read-only WhereClause string.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace NORLETEC
{
    [ClassInterface(ClassInterfaceType.None), Guid("35CB512A-B09E-4985-8C78-C992BC7F0D77")]
    [ComImport]
    public class CPYStateTaxFilterClass : _CPYStateTaxFilter, CPYStateTaxFilter, IBBDataFilter
    {
        /// <summary>
        /// Missing7 through Missing9 are restricted in the type library and use PreserveSig, so
        /// their native signature is used as declared, without HRESULT-to-exception translation.
        /// </summary>
        [DispId(0x60020000)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020001)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020002)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003000c)]
        public virtual extern void Clear();
        /// <summary>
        /// set_FilterProperties and get_FilterProperties share one DispId, which makes them the two
        /// accessors of a single indexed property. The value crosses as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030003)]
        public virtual extern void set_FilterProperties([In] EPYSTATETAXFilterProperties lFieldConstant, [MarshalAs(UnmanagedType.Struct), In] object __MIDL_3628);
        [DispId(0x68030003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FilterProperties([In] EPYSTATETAXFilterProperties lFieldConstant);
        /// <summary>
        /// The explicit implementation serves calls made through IBBDataFilter and is separate from
        /// the public Clear.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataFilter.Clear();
        extern bbSortOrders IBBDataFilter.SortOrder { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        extern string IBBDataFilter.WhereClause { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
    }
}
