/*
 * Declares a runtime-callable wrapper for a COM coclass found by its GUID. Every member is extern
 * with InternalCall, so the runtime forwards each call to the COM object and runs no managed body.
 * The class exposes a deduction filter through two class interfaces and the generic data filter
 * interface. FilterProperties is an indexed property keyed by a field constant.
 */
namespace NORLETEC 
{

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;



#pragma warning disable 1591



	[ComImport()]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("BC33752C-7213-49B0-89BE-A18309DEF040")]
	public class CPYDeductionFilterClass : _CPYDeductionFilter, CPYDeductionFilter, IBBDataFilter
	{
		/// <summary>
		/// Restricted in the type library and PreserveSig, so an HRESULT these return is not raised
		/// as an exception.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743808)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void Missing7();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743809)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing8();
		[DispId(1610743810)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing9();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809356)]
		public virtual extern void Clear();
		/// <summary>
		/// Shares its DispId with get_FilterProperties, so the two are the put and get halves of
		/// one property indexed by lFieldConstant, and the value crosses as a VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027075)]
		[SpecialName]
		public virtual extern void set_FilterProperties([In] EPYDEDUCTIONTYPESFilterProperties lFieldConstant, [In][MarshalAs(UnmanagedType.Struct)] object __MIDL_3486);
		[SpecialName]
		[DispId(1745027075)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern object get_FilterProperties([In] EPYDEDUCTIONTYPESFilterProperties lFieldConstant);
		/// <summary>
		/// Explicit implementation, reached only through an IBBDataFilter reference rather than the
		/// public Clear.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void NORLETEC.IBBDataFilter.Clear();

		extern bbSortOrders NORLETEC.IBBDataFilter.SortOrder
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Has only a getter, and the BSTR it returns is marshaled into a managed string.
		/// </summary>
		extern string NORLETEC.IBBDataFilter.WhereClause
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
	}



#pragma warning restore 1591

}
