/*
 * Binds managed code to a native COM filter object. Every member is an extern InternalCall
 * declaration, so each call goes through COM interop and the work is done natively. Callers set or
 * read filter values keyed by EPYCALCBATCHFilterProperties and reset them with Clear. The same
 * object also serves as an IBBDataFilter, exposing a sort order and a read-only where-clause
 * string.
 */
namespace NORLETEC {
	#region Imports
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	#endregion

	[Guid("3E0FF409-03D5-417C-9DA3-ECDFFA4FBCB2")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport()]
	public class CPYCalcbatchFilterClass : _CPYCalcbatchFilter, CPYCalcbatchFilter, IBBDataFilter {
		/// <summary>
		/// set_FilterProperties and get_FilterProperties share DispId 1745027075, so late-bound
		/// callers see one indexed property; the value crosses as a VARIANT (UnmanagedType.Struct).
		/// </summary>
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027075)]
		public virtual extern void set_FilterProperties([In] EPYCALCBATCHFilterProperties lFieldConstant, [MarshalAs(UnmanagedType.Struct), In] object __MIDL_2857);
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027075)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object get_FilterProperties([In] EPYCALCBATCHFilterProperties lFieldConstant);
		[DispId(1610809356)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Clear();
		/// <summary>
		/// Missing7 to Missing9 hold restricted vtable slots (TypeLibFunc 1), so the members after
		/// them keep their native positions; PreserveSig stops an HRESULT from becoming an
		/// exception.
		/// </summary>
		[TypeLibFunc((short)1)]
		[DispId(1610743808)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing7();
		[DispId(1610743809)]
		[TypeLibFunc((short)1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing8();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743810)]
		[TypeLibFunc(1)]
		public virtual extern void Missing9();
		/// <summary>
		/// This explicit IBBDataFilter.Clear is a separate slot from the public Clear, reached only
		/// through an IBBDataFilter reference.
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

		extern string IBBDataFilter.WhereClause {
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
	}
}
