/*
 * Exposes a COM filter object to .NET. Each member is an extern call that the runtime forwards to
 * the COM object with this class GUID. ClassInterfaceType.None generates no class interface, so
 * callers reach the object through its implemented interfaces. Filter values are read and written
 * by enum key through FilterProperties, and the IBBDataFilter members add clearing, a sort order
 * and a read-only WhereClause string.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("1EA91403-E04C-4702-B76D-C403EEE14FF7"), ClassInterface(ClassInterfaceType.None)]
    public class CPYAttendancecodeFilterClass : _CPYAttendancecodeFilter, CPYAttendancecodeFilter, IBBDataFilter
    {
        /// <summary>
        /// These are restricted placeholders. PreserveSig means a failing HRESULT from them is not
        /// turned into an exception, unlike the members below that lack it.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020000), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020001), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020002), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
        public virtual extern void Clear();
        /// <summary>
        /// The getter and setter share DispId 0x68030003 and, marked SpecialName, form one indexed
        /// property keyed by the enum. Values cross the boundary as VARIANTs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030003)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FilterProperties([In] EPYATTENDANCECODESFilterProperties lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030003)]
        public virtual extern void set_FilterProperties([In] EPYATTENDANCECODESFilterProperties lFieldConstant, [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_3261);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataFilter.Clear();
        extern bbSortOrders IBBDataFilter.SortOrder
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        extern string IBBDataFilter.WhereClause
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
    }
}
