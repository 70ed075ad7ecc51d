/*
 * Declares managed views of COM dual interfaces so .NET code can call objects implemented outside
 * this assembly. Each interface is marked ComImport with a fixed GUID, and each member is
 * InternalCall with Runtime code type, so the CLR forwards calls to the COM object and there is no
 * managed body. DispIds bind members for late-bound callers. MarshalAs attributes fix how values
 * cross the boundary: object as VARIANT, string as BSTR, and interface pointers and SAFEARRAYs as
 * declared. Some interfaces hand out others: IBBAddressHeaders yields IBBAddressHeader, which
 * exposes IBBAddress, IBBAddressOptions, IBBName and the phone interfaces.
 */
namespace NORLETEC
{
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	using System.Runtime.InteropServices.ComTypes;

	/// <summary>
	/// FDual means the object can be called both through its vtable and through IDispatch.
	/// FNonExtensible means IDispatch accepts only the members the type library describes, so names
	/// added here would fail at run time.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("0E74BF9F-2776-4810-BE9A-DE036624B4A1")]
	public interface IBBAddTransactions
	{
		/// <summary>
		/// otyTransactions crosses as a VARIANT and lTotTransactions as an int, both by reference
		/// in and out, so the COM side can replace them. When a C# caller omits lARClientsIDtoSkip,
		/// the compiler passes 0 at the call site.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809344)]
		void LoadClientsInfo([In] int lQueryID, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object otyTransactions, [In, Out] ref int lTotTransactions, [In] int lARClientsIDtoSkip = 0);
		/// <summary>
		/// Takes its argument as a by-reference VARIANT and returns a plain int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809345)]
		int NumItems([In, MarshalAs(UnmanagedType.Struct)] ref object TyTransactions);
	}

	/// <summary>
	/// FHidden keeps the interface out of object browsers but does not change how it is called.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("E5A4B1C8-D001-11D3-90B5-00C04F37AA48")]
	public interface IBBAddrSalProvider
	{
		/// <summary>
		/// The session context goes in by reference and may be replaced by the callee, so the
		/// caller's variable can point at a different object afterwards.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809344)]
		void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809345)]
		void CloseDown();
		/// <summary>
		/// oCombo is marshaled as IDispatch, so any object with a dispatch interface can be passed.
		/// C# callers who leave out the last two flags get false for both.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809346)]
		void LoadComboWithAddrSals([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDataObject, [In] bool bShowBackslashes, [In] bool bAddBlankEntry = false, [In] bool bShowEmbeddedSals = false);
		/// <summary>
		/// The returned BSTR arrives as a managed string. The flags argument uses the EAddrSalFlags
		/// enum, which marshals as its underlying integer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809347)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string BuildAddrSal([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDataObject, [In] EAddrSalFlags lFlags, [In] int lAddrSalToUse, [In] int lAddrSalOtherwise, [In] int lAddrSalFromTable, [In] int lBreakPos);

		/// <summary>
		/// IndexerName gives this read-only indexer the COM property name HasEmbeddedAddrSal, keyed
		/// by lAddrSalID.
		/// </summary>
		[IndexerName("HasEmbeddedAddrSal")]
		[DispId(1610809348)]
		bool this[[In] int lAddrSalID] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809348)] get; }

		[DispId(1610809349)]
		int AddrSalUsed { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809349)] get; }

		/// <summary>
		/// Same parameter shape and defaults as LoadComboWithAddrSals, with the first argument
		/// renamed to oBBList.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809350)]
		void LoadBBListGridWithAddrSals([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBBList, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDataObject, [In] bool bShowBackslashes, [In] bool bAddBlankEntry = false, [In] bool bShowEmbeddedSals = false);
	}

	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("7D0106E4-0B69-45B0-BDA0-4CD3856E98B1")]
	public interface IBBAddress
	{
		/// <summary>
		/// Getter and setter share one DispId because they are the get and put halves of a single
		/// COM property keyed by EADDRESSFields. Values travel as VARIANTs in both directions.
		/// </summary>
		[IndexerName("Fields")]
		[DispId(1745027072)]
		object this[[In] EADDRESSFields cmp]
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027072)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027072)]
			[param: In, MarshalAs(UnmanagedType.Struct)]
			set;
		}
	}

	/// <summary>
	/// For a ComImport interface the runtime maps declaration order to vtable slots. Reordering
	/// these members would make early-bound calls land on the wrong methods even though every
	/// DispId stays the same.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("5C33E7E9-9296-484D-92A6-A8327061B016")]
	public interface IBBAddressHeader
	{
		[DispId(1745027078)]
		IBBAttributesAPI Attributes
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027078)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// An int-valued indexer keyed by EAddressHeaderFields, read and written under one DispId.
		/// </summary>
		[IndexerName("StaticEntryField")]
		[DispId(1745027077)]
		int this[[In] EAddressHeaderFields lFieldConstant]
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027077)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027077)]
			[param: In]
			set;
		}

		[DispId(1745027076)]
		IBBAddressOptions AddressOptions
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027076)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1745027075)]
		IBBAddress Address
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027075)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1745027074)]
		IBBName NameObject
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027074)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1745027073)]
		IBBPhonesAPI Phones
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027073)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Exposed as SpecialName methods rather than a second indexer because C# cannot declare
		/// two indexers with the same parameter type. Callers invoke get_Fields and set_Fields
		/// directly.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), SpecialName, DispId(1745027072)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_Fields([In] EAddressHeaderFields lFieldConstant);

		/// <summary>
		/// __MIDL_1109 is the VARIANT value written for the given field constant.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), SpecialName, DispId(1745027072)]
		void set_Fields([In] EAddressHeaderFields lFieldConstant, [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_1109);

		/// <summary>
		/// Declared last even though its DispId is the highest, because the vtable position comes
		/// from declaration order.
		/// </summary>
		[DispId(1745027079)]
		IBBPhoneHeaders PhoneHeaders
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027079)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
	}

	/// <summary>
	/// Inheriting IEnumerable lets foreach run over the collection through the GetEnumerator member
	/// declared below.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("95B0B392-7DCB-4AAE-A2D5-B8F8E89193BE")]
	public interface IBBAddressHeaders : System.Collections.IEnumerable
	{
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809350)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBAddressHeader Add();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809351)]
		void BeginCollectionTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809352)]
		void CommitCollectionTransaction();
		/// <summary>
		/// Count is a method here, not a property, so callers must write Count().
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809353)]
		int Count();

		[DispId(1745027077)]
		bool Dirty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027077)]
			get;
		}

		/// <summary>
		/// Read-only indexer that looks up a header by EAddressOptions_AddressTypes. In, Out on a
		/// by-value enum does not pass a value back to the caller.
		/// </summary>
		[DispId(1745027076)]
		[IndexerName("GetAddress")]
		IBBAddressHeader this[[In, Out] EAddressOptions_AddressTypes lAddressType]
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027076)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1745027075)]
		bool InTransaction
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027075)]
			get;
		}

		/// <summary>
		/// Both arguments are by reference in and out, so the callee can change the header object
		/// and the address type seen by the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809354)]
		void SetAddress([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBAddressHeader oAddressHeader, [In, Out] ref EAddressOptions_AddressTypes lAddressType);

		/// <summary>
		/// A parameterized property getter written as a method because C# indexers cannot take ref
		/// parameters.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), SpecialName, DispId(1745027074)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBAddressHeader get_AddAddress([In, Out] ref EAddressOptions_AddressTypes lAddressType);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809355)]
		bool IsMember([In] int lAddressHeaderID);

		/// <summary>
		/// vIndex crosses as a VARIANT, so which index forms are accepted is decided by the COM
		/// object, not by this declaration.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809356)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBAddressHeader Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);

		[DispId(1745027073)]
		IBBMetaField MetaField
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027073)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// DispId -4 is the standard COM enumerator id. The custom marshaler wraps the object's
		/// IEnumVARIANT as a managed IEnumerator, which is what foreach uses.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		System.Collections.IEnumerator GetEnumerator();

		[DispId(1745027072)]
		IBBDataObject Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027072)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Takes a VARIANT, so the argument can be either a header object or an id boxed as object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809357)]
		void Remove([In, MarshalAs(UnmanagedType.Struct)] object vAddressHeaderOrID);

		/// <summary>
		/// Nothing in these declarations ties Begin, Commit and Rollback together; InTransaction
		/// reports the state the COM object keeps.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809358)]
		void RollbackCollectionTransaction();
		/// <summary>
		/// Because the interface is ComImport, C# lets callers omit the optional arguments,
		/// including the ref bDontSave, which then falls back to false. The two header references
		/// are marked In only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809359)]
		void CopyAddress([In, MarshalAs(UnmanagedType.Interface)] ref IBBAddressHeader oSourceAddress, [In, MarshalAs(UnmanagedType.Interface)] ref IBBAddressHeader oDestAddress, [In, Optional] bool bLinkAddress, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sAddressType, [In, Optional, DefaultParameterValue(false)] ref bool bDontSave);

		/// <summary>
		/// Returns another IBBAddressHeaders collection, selected by a VARIANT index.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), SpecialName, DispId(1745027088)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBAddressHeaders get_AddressLinks([In, MarshalAs(UnmanagedType.Struct)] object vIndex);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809361)]
		void BreakLink([In] int lCurrentAddressHeaderID, [In] int lLinkedAddressHeaderID);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809362)]
		void DeleteAllLinks([In] int lAddressHeaderID);
		/// <summary>
		/// Same signature and optional-argument rules as CopyAddress.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809363)]
		void CopyAddressWithoutPhones([In, MarshalAs(UnmanagedType.Interface)] ref IBBAddressHeader oSourceAddress, [In, MarshalAs(UnmanagedType.Interface)] ref IBBAddressHeader oDestAddress, [In, Optional] bool bLinkAddress, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sAddressType, [In, Optional, DefaultParameterValue(false)] ref bool bDontSave);

		/// <summary>
		/// A read-write flag whose getter and setter share one DispId.
		/// </summary>
		[DispId(1610809364)]
		bool IsLoadingFromDefaults
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809364)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809364)]
			[param: In]
			set;
		}

		/// <summary>
		/// Takes the header id plus a flag that widens the call to all links.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809365)]
		void DeleteAddressFromPayments([In] int lAddressHeaderID, [In] bool bAllLinks);
	}

	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("F76F3D4D-27AB-4F28-8DF7-F9A1148E5193")]
	public interface IBBAddressOptions
	{
		[DispId(1745027074)]
		IBBMetaField MetaField
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027074)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[IndexerName("Fields")]
		[DispId(1745027073)]
		object this[[In] EAddressOptionsFields lFieldConstant]
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027073)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027073)]
			[param: In, MarshalAs(UnmanagedType.Struct)]
			set;
		}

		/// <summary>
		/// set_StaticEntryField is declared before get_StaticEntryField. That order fixes their
		/// vtable slots, so swapping the two lines would cross the calls. As above, these are
		/// methods because Fields already uses this parameter type for the indexer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), SpecialName, DispId(1745027072)]
		void set_StaticEntryField([In] EAddressOptionsFields lFieldConstant, [In] int __MIDL_1090);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), SpecialName, DispId(1745027072)]
		int get_StaticEntryField([In] EAddressOptionsFields lFieldConstant);
	}

	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("5AA872B6-E934-4D44-A87D-F92A0842EF32")]
	public interface IBBAdminAccount
	{
		/// <summary>
		/// VARIANT-valued indexer keyed by an int, read and written under the DispId named
		/// TyAccount.
		/// </summary>
		[IndexerName("TyAccount")]
		[DispId(1745027072)]
		object this[[In, Out] int lIndex]
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027072)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027072)]
			[param: In, MarshalAs(UnmanagedType.Struct)]
			set;
		}

		/// <summary>
		/// lTotAccounts is by reference in and out, and o is passed as an IDispatch pointer that
		/// the callee may replace.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1610809345)]
		void ProcessAccounts([In, Out] ref int lTotAccounts, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o);

		/// <summary>
		/// Unlike IBBAddTransactions.NumItems, this one returns a VARIANT, so callers receive
		/// object and must convert it.
		/// </summary>
		[DispId(1610809346)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object NumItems();
	}

	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible), Guid("BEBABCE5-4D98-4CCA-A6BB-5600D624A0CD")]
	public interface IBBAdminRecords
	{
		[DispId(1745027073)]
		bool RecordPresent
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027073)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(1745027073)]
			[param: In]
			set;
		}

		/// <summary>
		/// Passes a SAFEARRAY of VT_RECORD elements. SafeArrayUserDefinedSubType tells the
		/// marshaler to lay out each element as typAccrueException. The array is by reference in
		/// and out, so the callee can replace it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), SpecialName, DispId(1745027074)]
		void set_Exceptions([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(typAccrueException))] ref System.Array __MIDL_1368);

		/// <summary>
		/// Returns the same SAFEARRAY of typAccrueException records as a System.Array, which
		/// callers cast or iterate.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), SpecialName, DispId(1745027074)]
		[return: MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(typAccrueException))]
		System.Array get_Exceptions();
	}
}
