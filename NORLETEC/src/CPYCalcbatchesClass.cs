/*
 * Exposes a native COM collection of CPYCalcbatch objects to managed code; every member is extern
 * InternalCall, so each call crosses COM interop and the native object does the work. A caller
 * initialises it through one of the Init overloads with a session context, then reads batches
 * through Count, Item or enumeration. A filter can be read or assigned through the FilterObject
 * accessors. The same object also answers lifetime, permission, cursor, listener, safety,
 * field-deferral and top-collection interfaces, several of which re-expose Count, Item, Refresh,
 * CloseDown and GetEnumerator through explicit implementations.
 */
namespace NORLETEC {
	#region Imports
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	#endregion

	/// <summary>
	/// FCanCreate marks the coclass as creatable, so constructing this class asks COM for the
	/// native object with this GUID; ClassInterfaceType.None means callers work only through the
	/// listed interfaces.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("73052581-7A69-4BB4-811D-53C7B3796357")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class CPYCalcbatchesClass : _CPYCalcbatches, CPYCalcbatches, IBBWeakObj, IBBPermissionInfo, IBBDataObjectCursor, IBBCollectionIndexInfo, IBBSpecificListener, IBBUICollection, IBBObjectListener, IObjectSafety, IBBFieldDefer, IBBTopCollection, System.Collections.IEnumerable {
		/// <summary>
		/// get_FilterObject and set_FilterObject share DispId 1745027075, so late-bound callers see
		/// them as one FilterObject property.
		/// </summary>
		[DispId(1745027075)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CPYCalcbatchFilter get_FilterObject();
		/// <summary>
		/// The filter is passed by ref as In and Out, so the native side can replace the caller's
		/// reference before returning.
		/// </summary>
		[DispId(1745027075)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_FilterObject([MarshalAs(UnmanagedType.Interface), In] [Out] ref CPYCalcbatchFilter __MIDL_2850);
		/// <summary>
		/// Passes lID to the native collection and returns the int it computes; get_IndexFromID
		/// further down takes the same kind of argument.
		/// </summary>
		[DispId(1610809392)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int ItemIndex([In] int lID);
		/// <summary>
		/// Count is a method, not a property, so it needs parentheses; IBBTopCollection.Count
		/// further down is a separate explicit slot.
		/// </summary>
		[DispId(1610809369)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Count();
		/// <summary>
		/// Missing7 to Missing39 fill restricted vtable slots in order, with DispIds running up
		/// from 1610743808, so that Init and every later member keep their native slot positions.
		/// </summary>
		[TypeLibFunc((short)1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743808)]
		public virtual extern void Missing7();
		[TypeLibFunc((short)1)]
		[DispId(1610743809)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing8();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743810)]
		public virtual extern void Missing9();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743811)]
		[TypeLibFunc(1)]
		public virtual extern void Missing10();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc((short)1)]
		[DispId(1610743812)]
		public virtual extern void Missing11();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743813)]
		public virtual extern void Missing12();
		[TypeLibFunc(1)]
		[DispId(1610743814)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing13();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc((short)1)]
		[DispId(1610743815)]
		public virtual extern void Missing14();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743816)]
		public virtual extern void Missing15();
		[TypeLibFunc(1)]
		[DispId(1610743817)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing16();
		[DispId(1610743818)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing17();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc((short)1)]
		[DispId(1610743819)]
		public virtual extern void Missing18();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743820)]
		public virtual extern void Missing19();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743821)]
		public virtual extern void Missing20();
		[DispId(1610743822)]
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing21();
		[DispId(1610743823)]
		[TypeLibFunc((short)1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing22();
		[TypeLibFunc(1)]
		[DispId(1610743824)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing23();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743825)]
		public virtual extern void Missing24();
		[DispId(1610743826)]
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing25();
		[TypeLibFunc((short)1)]
		[DispId(1610743827)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing26();
		[TypeLibFunc(1)]
		[DispId(1610743828)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing27();
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743829)]
		public virtual extern void Missing28();
		[DispId(1610743830)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		public virtual extern void Missing29();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743831)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing30();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743832)]
		public virtual extern void Missing31();
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743833)]
		public virtual extern void Missing32();
		[DispId(1610743834)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		public virtual extern void Missing33();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743835)]
		[TypeLibFunc(1)]
		public virtual extern void Missing34();
		[TypeLibFunc((short)1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743836)]
		public virtual extern void Missing35();
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743837)]
		[TypeLibFunc(1)]
		public virtual extern void Missing36();
		[DispId(1610743838)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		public virtual extern void Missing37();
		[DispId(1610743839)]
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing38();
		[DispId(1610743840)]
		[TypeLibFunc((short)1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		public virtual extern void Missing39();
		/// <summary>
		/// The session context goes by ref, followed by four optional arguments: a read-only flag
		/// defaulting to false, a sort field and a sort order as In/Out refs the native side can
		/// write back, and a custom where-clause marshalled as a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809370)]
		public virtual extern void Init([MarshalAs(UnmanagedType.Interface), In] [Out] ref IBBSessionContext oSessionContext, [In] [DefaultParameterValue(false)] [Optional] bool bReadOnlyMode, [Out] [In] [Optional] ref EPYCALCBATCHFields lSortField, [Out] [In] [Optional] ref int lSortOrder, [MarshalAs(UnmanagedType.BStr), In] [Optional] string sCustomWhereClause);
		[DispId(1610809371)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Refresh();
		/// <summary>
		/// DispId 0 makes Item the default member for late-bound callers; vIndex crosses as a
		/// VARIANT, and the native object decides how to read it.
		/// </summary>
		[DispId(0)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CPYCalcbatch Item([MarshalAs(UnmanagedType.Struct), In] object vIndex);
		/// <summary>
		/// DispId -4 with the hidden flag (TypeLibFunc 64) marks the COM _NewEnum member;
		/// EnumeratorToEnumVariantMarshaler wraps the native IEnumVARIANT as an IEnumerator, which
		/// is what lets foreach run over the collection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[TypeLibFunc(64)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern System.Collections.IEnumerator GetEnumerator();
		[DispId(1610809372)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CloseDown();
		/// <summary>
		/// RemoveRef returns a second answer through bStayalive, which is passed by ref so the
		/// native object can set it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void AddRef([In] int lChildPtr);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RemoveRef([In] int lChildPtr, [In] [Out] ref bool bStayalive);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void WeakReferenceTerminated([In] int lRefPtr);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Terminate();
		/// <summary>
		/// CanBeSaved, CanBeDeleted, CanLoad and CanAdd each return a bool and can also fill an
		/// optional bbCantSaveReasons code and a BSTR message through ref parameters; CanLoad also
		/// takes the identifier to check.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanBeSaved([Out] [In] [Optional] ref bbCantSaveReasons lDeniedReason, [Out] [In] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanBeDeleted([Out] [In] [Optional] ref bbCantSaveReasons lDeniedReason, [Out] [In] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanLoad([In] int lID, [Out] [In] [Optional] ref bbCantSaveReasons lDeniedReason, [Out] [In] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanAdd([Out] [In] [Optional] ref bbCantSaveReasons lDeniedReason, [Out] [In] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		/// <summary>
		/// OpenCursor, CloseCursor and MoveNext pass no values, so any cursor position is held
		/// inside the native object between calls.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void OpenCursor();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CloseCursor();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void MoveNext();
		/// <summary>
		/// SpecialName makes this the getter of an indexed IndexFromID property, keyed by
		/// identifier.
		/// </summary>
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int get_IndexFromID([In] int lID);
		/// <summary>
		/// This explicit IBBUICollection.GetEnumerator is reached only through an IBBUICollection
		/// reference and uses the same marshaler as the public one.
		/// </summary>
		[TypeLibFunc(64)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern System.Collections.IEnumerator IBBUICollection.GetEnumerator();

		/// <summary>
		/// ObjectEvent and MetaObjectEvent take an event code, an object type and the affected
		/// object; bCancel is In/Out, so the handler can write a cancel answer back to whoever
		/// raised the event.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ObjectEvent([In] bbObjectEvents lObjectEvent, [In] bbDataObjConstants lObjectType, [MarshalAs(UnmanagedType.Interface), In] IBBDataObject oDataObject, [Out] [In] ref bool bCancel);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void MetaObjectEvent([In] bbObjectEvents lObjectEvent, [In] bbMetaObjects lObjectType, [MarshalAs(UnmanagedType.Interface), In] IBBMetaField oMetaObject, [Out] [In] ref bool bCancel);
		/// <summary>
		/// GetInterfaceSafetyOptions and SetInterfaceSafetyOptions form the IObjectSafety pair,
		/// through which a host queries and sets the object's safety options.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetInterfaceSafetyOptions([In] int riid, [In] ref int pdwSupportedOptions, [In] ref int pdwEnabledOptions);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetInterfaceSafetyOptions([In] int riid, [In] int dwOptionsSetMask, [In] int dwEnabledOptions);
		/// <summary>
		/// DeferFields takes no arguments, so whatever it defers is tracked inside the native
		/// object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DeferFields();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RequestException([In] int lFieldConstant);
		/// <summary>
		/// The IBBTopCollection members from here are explicit, reached only through an
		/// IBBTopCollection reference; their Item returns the general IBBTopObject rather than
		/// CPYCalcbatch.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IBBTopCollection.Count();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern IBBTopObject IBBTopCollection.Item([MarshalAs(UnmanagedType.Struct), In] object vIndex);

		/// <summary>
		/// This public Init overload takes only the session context and read-only flag. A call such
		/// as Init(ref sc) fits both overloads, since the longer one's remaining parameters are
		/// optional too.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Init([MarshalAs(UnmanagedType.Interface), In, Out] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBTopCollection.CloseDown();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBTopCollection.Refresh();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		extern System.Collections.IEnumerator IBBTopCollection.GetEnumerator();
	}
}
