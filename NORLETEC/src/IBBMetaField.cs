/*
 * Declares a COM interface of per-field metadata queries, most of them parameterized property
 * accessors keyed by an integer field constant. C# cannot declare named properties with
 * parameters, so each is spelled as a get_ or set_ method marked SpecialName, and a getter and
 * setter pair share one dispatch id. The runtime forwards every call to the COM object; because
 * the interface defaults to dual, declaration order defines the vtable, so methods must stay in
 * place even though their dispatch ids are not in order.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC {
	[TypeLibType(4288)]
	[Guid("E5A4B191-D001-11D3-90B5-00C04F37AA48")]
	[ComImport]
	public interface IBBMetaField
	{
		/// <summary>
		/// The default value returns as a VARIANT, so its .NET type is only known at run time and
		/// callers must check or convert it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1745027080)]
		[SpecialName]
		object get_DefaultValue([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		/// <summary>
		/// In COM interop a bool marshals as VARIANT_BOOL by default, so the flag accessors need no
		/// MarshalAs.
		/// </summary>
		[DispId(1745027079)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_FieldIsForeignKey([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027078)]
		EFormatDescriptors get_FormatDescriptor([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[DispId(1745027077)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.I4)]
		int get_MaxFieldLength([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		/// <summary>
		/// Unlike its neighbours, this accessor is keyed by an EBBSpecialFields value instead of a
		/// field constant.
		/// </summary>
		[SpecialName]
		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.I4)]
		int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027075)]
		[return: MarshalAs(UnmanagedType.I4)]
		int get_TableNumber([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1745027074)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string get_Name([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[DispId(1745027073)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_Required([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027072)]
		[SpecialName]
		bool get_UpdateIfNotDirty([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		/// <summary>
		/// A plain method, not an accessor: it takes the name as a BSTR and returns a 32-bit
		/// integer.
		/// </summary>
		[DispId(1610809355)]
		[return: MarshalAs(UnmanagedType.I4)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int FieldNumberFromName([MarshalAs(UnmanagedType.BStr)] [In] string sName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.I4)]
		[DispId(1745027098)]
		[SpecialName]
		int get_StaticTableNumber([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		/// <summary>
		/// get_UserRequired and set_UserRequired share one dispatch id, so COM sees a single
		/// read-write property taking a field constant; UserHidden, UserLookup and DisplayText
		/// below pair the same way.
		/// </summary>
		[DispId(1745027101)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_UserRequired([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		[SpecialName]
		[DispId(1745027101)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_UserRequired([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant, [In] bool bUserRequired);

		[DispId(1745027102)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_UserHidden([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027102)]
		void set_UserHidden([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant, [In] bool bUserHidden);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027103)]
		[SpecialName]
		bool get_UserLookup([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[DispId(1745027103)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_UserLookup([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant, [In] bool bUserLookup);

		[DispId(1745027105)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		string get_DisplayText([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		/// <summary>
		/// In a COM property put the new value is the last argument, so the display text follows
		/// the field constant.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027105)]
		void set_DisplayText([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant, [MarshalAs(UnmanagedType.BStr)] [In] string sDisplayText);

		[DispId(1610809376)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Save();

		[return: MarshalAs(UnmanagedType.I4)]
		[DispId(1745027106)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int get_UserTableNumber([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027107)]
		bool get_UserCanEdit([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		[SpecialName]
		[DispId(1745027109)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_ReadOnly([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027111)]
		[return: MarshalAs(UnmanagedType.I4)]
		int get_MinNumericValue([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027112)]
		[return: MarshalAs(UnmanagedType.I4)]
		int get_MaxNumericValue([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		/// <summary>
		/// Keyed by two values, a field constant and an EBBFieldProperties value, so each field
		/// answers separately for each property.
		/// </summary>
		[DispId(1745027113)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_UserCanEditProperty([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);

		[DispId(1745027120)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_ValidForSystem([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[SpecialName]
		[DispId(1745027121)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_ValidForObjectState([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);

		/// <summary>
		/// This accessor takes a child id rather than a field constant and returns a BSTR marshaled
		/// to a .NET string.
		/// </summary>
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027125)]
		string get_ChildOverrideObjDesc([MarshalAs(UnmanagedType.I4)] [In] int lChildID);

		/// <summary>
		/// The bbSearchTypes result marshals as the enum's underlying integer type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027127)]
		bbSearchTypes get_FieldSearchType([In] [MarshalAs(UnmanagedType.I4)] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027130)]
		[return: MarshalAs(UnmanagedType.I4)]
		[SpecialName]
		int get_Sequence([MarshalAs(UnmanagedType.I4)] [In] int lFieldConstant);
	}
}
