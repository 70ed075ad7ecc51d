/*
 * Declares COM interfaces through which managed code calls objects defined in a COM type library.
 * The runtime binds each interface to a COM object by its Guid. Early-bound calls go through the
 * vtable slot fixed by declaration order, and late-bound callers use the DispId. The five _Dist
 * interfaces expose only restricted slots that take no arguments. The rest cover tax amounts, a
 * keyed tax bracket collection, and timebatch data, filter and track detail objects that are set
 * up from an IBBSessionContext.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC {
	/// <summary>
	/// Flags 4304 combine the TypeLibTypeFlags values for dispatchable, non-extensible, dual and
	/// hidden. Every member is marked restricted (TypeLibFunc 1), which keeps it out of what script
	/// and macro clients see. PreserveSig with a void return means a failing HRESULT is dropped
	/// rather than thrown.
	/// </summary>
	[ComImport, TypeLibType((short)4304), Guid("F02C7A92-FE4A-4EEF-92DA-6E01DD93BC3E")]
	public interface _CSDIWCER_Dist {
		/// <summary>
		/// DispIds run from 0x60020000 to 0x6002000B in step with declaration order. That order
		/// also fixes the vtable slots, so members must not be reordered, removed or inserted, or
		/// later calls land in the wrong slot.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020000)]
		void Missing7();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020001), TypeLibFunc((short)1)]
		void Missing8();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020002)]
		void Missing9();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020003)]
		void Missing10();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020004)]
		void Missing11();
		[DispId(0x60020005), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing12();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020006)]
		void Missing13();
		[TypeLibFunc((short)1), DispId(0x60020007), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing14();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020008)]
		void Missing15();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020009)]
		void Missing16();
		[DispId(0x6002000A), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing17();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x6002000B)]
		void Missing18();
	}
	/// <summary>
	/// Same shape and flags as _CSDIWCER_Dist under another Guid. The runtime tells these
	/// interfaces apart only by Guid, so each Guid must match its type library entry exactly.
	/// </summary>
	[ComImport, TypeLibType((short)4304), Guid("A6B226A0-0810-445D-B761-F62C8C7FB06D")]
	public interface _CSDIWCEY_Dist {
		[DispId(0x60020000), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing7();
		[DispId(0x60020001), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing8();
		[DispId(0x60020002), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing9();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020003)]
		void Missing10();
		[DispId(0x60020004), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing11();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020005)]
		void Missing12();
		[TypeLibFunc((short)1), DispId(0x60020006), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing13();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020007)]
		void Missing14();
		[DispId(0x60020008), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing15();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020009)]
		void Missing16();
		[TypeLibFunc((short)1), DispId(0x6002000A), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing17();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000B)]
		void Missing18();
	}
	/// <summary>
	/// Another restricted twelve-slot interface; its slots and DispIds follow the same order as the
	/// other _Dist interfaces.
	/// </summary>
	[ComImport, Guid("1ACF813B-3351-47AA-A75D-099D5CF6C724"), TypeLibType((short)4304)]
	public interface _CSUTAER_Dist {
		[DispId(0x60020000), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing7();
		[DispId(0x60020001), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing8();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020002), TypeLibFunc((short)1)]
		void Missing9();
		[TypeLibFunc((short)1), DispId(0x60020003), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing10();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020004)]
		void Missing11();
		[DispId(0x60020005), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing12();
		[TypeLibFunc((short)1), DispId(0x60020006), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing13();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020007)]
		void Missing14();
		[TypeLibFunc((short)1), DispId(0x60020008), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing15();
		[DispId(0x60020009), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing16();
		[TypeLibFunc((short)1), DispId(0x6002000A), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing17();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000B)]
		void Missing18();
	}
	/// <summary>
	/// Same restricted twelve-slot layout, bound by its own Guid.
	/// </summary>
	[ComImport, TypeLibType((short)4304), Guid("65A80835-E566-48ED-BA7C-F1D943F40ECD")]
	public interface _CSUTAEY_Dist {
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020000), TypeLibFunc((short)1)]
		void Missing7();
		[DispId(0x60020001), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing8();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020002), TypeLibFunc((short)1)]
		void Missing9();
		[DispId(0x60020003), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing10();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020004)]
		void Missing11();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020005)]
		void Missing12();
		[DispId(0x60020006), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing13();
		[DispId(0x60020007), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing14();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020008)]
		void Missing15();
		[DispId(0x60020009), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing16();
		[DispId(0x6002000A), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing17();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000B)]
		void Missing18();
	}
	/// <summary>
	/// Same restricted twelve-slot layout under its own Guid, so the vtable order rule applies here
	/// too.
	/// </summary>
	[ComImport, Guid("83F43385-5D0C-4FD4-9403-4FE254F0C0F0"), TypeLibType((short)4304)]
	public interface _CStateIT_Dist {
		[DispId(0x60020000), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing7();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020001)]
		void Missing8();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020002), TypeLibFunc((short)1)]
		void Missing9();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020003), TypeLibFunc((short)1)]
		void Missing10();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020004), TypeLibFunc((short)1)]
		void Missing11();
		[DispId(0x60020005), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1)]
		void Missing12();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020006)]
		void Missing13();
		[DispId(0x60020007), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing14();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short)1), DispId(0x60020008)]
		void Missing15();
		[DispId(0x60020009), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing16();
		[TypeLibFunc((short)1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000A)]
		void Missing17();
		[TypeLibFunc((short)1), DispId(0x6002000B), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing18();
	}
	/// <summary>
	/// Unlike the _Dist interfaces, these members lack PreserveSig. A failing HRESULT therefore
	/// surfaces as an exception, and the decimal comes from the COM retval slot.
	/// </summary>
	[ComImport, Guid("BF1E59AA-7CCC-4BC1-9805-F8714F7DBB00"), TypeLibType((short)4304)]
	public interface _CTaxAmountCalculator {
		/// <summary>
		/// CURRENCY is a 64-bit integer scaled by 10,000, so 1234.5678 crosses as 12345678. More
		/// than four decimal places, or magnitudes beyond about 922 trillion, cannot be carried.
		/// </summary>
		[DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Currency)]
		decimal CalculateTax();
		/// <summary>
		/// Declared second, so it takes the vtable slot after CalculateTax. Its DispId is
		/// 0x60030007 rather than the next number, so late-bound callers must use the id as
		/// written.
		/// </summary>
		[DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Currency)]
		decimal CalculateTaxBasedOnWageTotal();
	}
	/// <summary>
	/// Deriving from IEnumerable lets foreach walk the collection through the marshaled enumerator
	/// below. Add and Remove change the COM-side contents.
	/// </summary>
	[ComImport, Guid("24CEF750-2905-4B9E-87A8-0F3AC77EA899"), TypeLibType((short)4304)]
	public interface _CTaxBrackets : IEnumerable {
		/// <summary>
		/// Key crosses as a BSTR in both directions, so whatever string the callee writes back
		/// replaces the caller's variable. The returned CTaxBracket is a COM interface pointer to
		/// the added item.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
		CTaxBracket Add([In][Out][MarshalAs(UnmanagedType.BStr)] ref string Key);
		/// <summary>
		/// UnmanagedType.Struct marshals the object as a VARIANT, so vIndexKey can carry a number
		/// or a string. Which forms are accepted, and what happens on an unknown key, is decided by
		/// the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
		void Remove([MarshalAs(UnmanagedType.Struct)][In][Out] ref object vIndexKey);
		/// <summary>
		/// DispId -4 is DISPID_NEWENUM. The custom marshaler wraps the returned IEnumVARIANT as an
		/// IEnumerator. The new modifier hides IEnumerable.GetEnumerator, so foreach on this
		/// interface uses the marshaled version. TypeLibFunc 0x40 marks the member hidden.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[DispId(-4), TypeLibFunc((short)0x40)]
		new IEnumerator GetEnumerator();
	}
	/// <summary>
	/// Every method here takes no arguments except Init, so the filter state that ClearFilters
	/// clears is held inside the COM object.
	/// </summary>
	[ComImport, Guid("5BCE4AF4-C2C0-4236-A819-C358669CD564"), TypeLibType((short)4304)]
	public interface _CTimebatchData {
		/// <summary>
		/// The session context is passed as an in/out interface pointer, so the callee can hand
		/// back a different reference in the caller's variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
		void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000A)]
		void CloseDown();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000B)]
		void ClearFilters();
	}
	/// <summary>
	/// Holds the same Init and CloseDown pair as the other form interfaces, plus ShowForm and a
	/// CalledFromEmployee property.
	/// </summary>
	[ComImport, TypeLibType((short)4304), Guid("FA4012C6-1D79-4335-A4BF-A86836FB23EA")]
	public interface _CTimebatchFilterForm {
		/// <summary>
		/// lFilterType is an in-only EPY7TimebatchFilterType enum value and crosses as its
		/// underlying integer.
		/// </summary>
		[DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
		void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] EPY7TimebatchFilterType lFilterType);
		[DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
		void CloseDown();
		/// <summary>
		/// With default COM marshaling the bool result arrives as a VARIANT_BOOL, where true is -1
		/// and false is 0. The runtime maps it back to a managed bool.
		/// </summary>
		[DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
		bool ShowForm();
		/// <summary>
		/// The getter and setter share DispId 0x68030002, which is how COM pairs them into one
		/// property. SpecialName marks them as accessor methods rather than ordinary calls.
		/// </summary>
		[DispId(0x68030002), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
		bool get_CalledFromEmployee();
		/// <summary>
		/// value is passed by reference as an in/out VARIANT_BOOL, so the callee could write a
		/// value back into the caller's variable.
		/// </summary>
		[DispId(0x68030002), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
		void set_CalledFromEmployee([In][Out] ref bool value);
	}
	/// <summary>
	/// Combines Init and CloseDown with an Employee property of type IBBDataObject and a ShowForm
	/// call.
	/// </summary>
	[ComImport, TypeLibType((short)4304), Guid("D93555DF-9517-417F-B8EF-70F9947FA840")]
	public interface _CTrackDetailsForm {
		[DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
		void Init([In][MarshalAs(UnmanagedType.Interface)][Out] ref IBBSessionContext oSC);
		[DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
		void CloseDown();
		/// <summary>
		/// set_Employee is declared before get_Employee, and vtable slots follow declaration order.
		/// The two must stay in this order even though they share DispId 0x68030000.
		/// </summary>
		[SpecialName, DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
		void set_Employee([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject value);
		/// <summary>
		/// Returns the employee object as an interface pointer. No copy is made here; the caller
		/// shares the COM object.
		/// </summary>
		[SpecialName, DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBDataObject get_Employee();
		/// <summary>
		/// oFormToCenterOn is marshaled as an IDispatch pointer and marked optional. A C# caller
		/// may leave it out, and Type.Missing is then sent in its place.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
		void ShowForm([Optional][Out][In][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
	}
}
