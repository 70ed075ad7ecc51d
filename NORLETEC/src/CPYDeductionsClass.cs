/*
 * Declares a creatable runtime-callable wrapper for a deductions collection COM coclass, and each
 * extern InternalCall member forwards straight to the COM object. Several operations appear twice.
 * One copy is public for the class interfaces, and the other is an explicit implementation of the
 * generic top-collection interface, whose Item returns IBBTopObject instead of CPYDeduction. The
 * members cover counting and indexing, setup with a session context and teardown, permission
 * checks that report a reason and a message, COM enumeration, and a record cursor.
 */
namespace NORLETEC 
{

using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;



#pragma warning disable 1591



	/// <summary>
	/// Because the class is ComImport, FCanCreate lets new CPYDeductionsClass() activate the COM
	/// object through the Guid attribute.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("126742BE-1562-471D-97B4-8FA558702DC6")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport()]
	public class CPYDeductionsClass : _CPYDeductions, CPYDeductions, IBBUICollection, IBBPermissionInfo, IBBTopCollection, IBBDataObjectCursor, IEnumerable
	{
		/// <summary>
		/// Missing7 through Missing21 are fifteen restricted PreserveSig entries with consecutive
		/// DispIds, and a failing HRESULT from any of them is not turned into an exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743808)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing7();
		[DispId(1610743809)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void Missing8();
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743810)]
		public virtual extern void Missing9();
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743811)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void Missing10();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743812)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing11();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743813)]
		public virtual extern void Missing12();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743814)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing13();
		[DispId(1610743815)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void Missing14();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743816)]
		public virtual extern void Missing15();
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743817)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void Missing16();
		[DispId(1610743818)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void Missing17();
		[DispId(1610743819)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void Missing18();
		[DispId(1610743820)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing19();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(1610743821)]
		public virtual extern void Missing20();
		[DispId(1610743822)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing21();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		public virtual extern int Count();
		/// <summary>
		/// DispId 0 makes Item the default member, so late-bound callers can index the collection
		/// directly. vIndex crosses as a VARIANT, and the COM side decides which index values it
		/// accepts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(0)]
		public virtual extern CPYDeduction Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);
		/// <summary>
		/// oSC is passed by ref, so the COM side may replace the reference the caller holds, and
		/// bReadOnlyMode is false when omitted.
		/// </summary>
		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);
		[DispId(1610809353)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CloseDown();
		/// <summary>
		/// DispId -4 is the standard new-enumerator id, and the custom marshaler wraps the returned
		/// IEnumVARIANT as an IEnumerator so foreach works on the class.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern IEnumerator GetEnumerator();
		/// <summary>
		/// Same marshaling as the public GetEnumerator, but reachable only through an
		/// IBBUICollection reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		extern IEnumerator NORLETEC.IBBUICollection.GetEnumerator();
		/// <summary>
		/// Each Can method returns a bool and may fill a bbCantSaveReasons code and a BSTR message
		/// through its ref parameters. Those parameters are marked Optional, so callers can omit
		/// them when they only need the bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanBeSaved([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanBeDeleted([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		/// <summary>
		/// Unlike the other checks, this one also takes the id of the record to be loaded.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanLoad([In] int lID, [In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanAdd([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		/// <summary>
		/// These explicit IBBTopCollection members mirror the public ones. Code holding only that
		/// interface gets IBBTopObject from Item and must cast to reach deduction members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int NORLETEC.IBBTopCollection.Count();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IBBTopObject NORLETEC.IBBTopCollection.Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void NORLETEC.IBBTopCollection.Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void NORLETEC.IBBTopCollection.CloseDown();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Refresh();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		extern IEnumerator NORLETEC.IBBTopCollection.GetEnumerator();
		/// <summary>
		/// The cursor calls take and return nothing, so any position they open or advance is kept
		/// inside the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OpenCursor();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CloseCursor();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void MoveNext();
	}



#pragma warning restore 1591

}
