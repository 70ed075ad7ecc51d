/*
 * Wraps a COM object that filters pay types. Callers set filter values keyed by an
 * EPYPAYTYPESFilterProperties constant, and read a where clause and sort order through
 * IBBDataFilter. Every member is extern, so the interop runtime forwards each call to the COM
 * object, which holds all filter state.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{

	// Generated from IDL definition of class CPYPayTypeFilter
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport()]
	[Guid("B0666E55-DF5D-4B28-B8A0-290668EBC3AE")]
	public class CPYPayTypeFilterClass : _CPYPayTypeFilter,
									 CPYPayTypeFilter,
									 IBBDataFilter
	{
		/// <summary>
		/// Restricted members are hidden from late-bound callers. PreserveSig keeps the native void
		/// signature, so no failure code is raised as an exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743808)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing7();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743809)]
		public virtual extern void Missing8();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743810)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing9();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809356)]
		public virtual extern void Clear();

		/// <summary>
		/// FilterProperties is an indexed property split into set_ and get_ accessors that share
		/// one dispatch id; the value travels as a VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027075)]
		public virtual extern void set_FilterProperties([In] EPYPAYTYPESFilterProperties lFieldConstant, [In] [MarshalAs(UnmanagedType.Struct)] object __MIDL_3076);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027075)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object get_FilterProperties([In] EPYPAYTYPESFilterProperties lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBDataFilter.Clear();

		extern bbSortOrders IBBDataFilter.SortOrder
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// This property is read-only; the string arrives as a BSTR and is converted to a managed
		/// string.
		/// </summary>
		extern string IBBDataFilter.WhereClause
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
	}
}
