/*
 * Exposes a COM collection of pay types to .NET under several interfaces at once: its own
 * _CPYPayTypes, IBBTopCollection, IBBUICollection, a cursor interface, and IEnumerable so it works
 * with foreach. Every member is extern, and the interop runtime forwards each call to the COM
 * object, which owns the items, the session link and any cursor position. The explicit interface
 * members reach the same object, but Item there returns IBBTopObject instead of CPYPayType. Init
 * receives the session context that the object works with.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{

	// Generated from IDL definition of class CPYPayTypes
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType((short) (TypeLibTypeFlags.FCanCreate))]
	[Guid("1302E674-A52D-47B0-9A93-7A78D68147F7")]
	[ComImport()]
	public class CPYPayTypesClass : _CPYPayTypes,
								CPYPayTypes,
								IBBTopCollection,
								IBBUICollection,
								IBBDataObjectCursor,
								IEnumerable
	{
		/// <summary>
		/// Missing7 through Missing18 are restricted entries hidden from late-bound callers; they
		/// keep their native void signature, so a failure is not raised as an exception.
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
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743810)]
		public virtual extern void Missing9();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743811)]
		public virtual extern void Missing10();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743812)]
		public virtual extern void Missing11();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743813)]
		public virtual extern void Missing12();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743814)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing13();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743815)]
		public virtual extern void Missing14();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743816)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing15();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743817)]
		public virtual extern void Missing16();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743818)]
		public virtual extern void Missing17();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743819)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing18();

		/// <summary>
		/// Count is a method here, not a property, so callers must invoke it with parentheses.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		public virtual extern int Count();

		/// <summary>
		/// Dispatch id 0 makes Item the default member, so late-bound callers can index the
		/// collection directly; vIndex is sent as a VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CPYPayType Item([In] [MarshalAs(UnmanagedType.Struct)] object vIndex);

		/// <summary>
		/// oSC is passed by reference in both directions, so the COM side can replace the caller's
		/// reference; bReadOnlyMode is false when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		public virtual extern void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809353)]
		public virtual extern void CloseDown();

		/// <summary>
		/// Dispatch id -4 is the standard new-enumerator id. The custom marshaler wraps the
		/// returned IEnumVARIANT as an IEnumerator, which lets foreach walk the items.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IBBTopCollection.Count();

		/// <summary>
		/// Through IBBTopCollection the result is typed as IBBTopObject rather than CPYPayType, so
		/// generic callers must cast to reach pay-type members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IBBTopObject IBBTopCollection.Item([In] [MarshalAs(UnmanagedType.Struct)] object vIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBTopCollection.Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBTopCollection.CloseDown();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Refresh();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		extern IEnumerator IBBTopCollection.GetEnumerator();

		/// <summary>
		/// IBBUICollection has its own enumerator entry, which uses the same marshaler so UI code
		/// also receives a managed IEnumerator.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		extern IEnumerator IBBUICollection.GetEnumerator();

		/// <summary>
		/// The three cursor members take no arguments and return nothing, so the cursor position
		/// exists only inside the COM object and results must be read through other members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OpenCursor();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CloseCursor();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void MoveNext();
	}
}
