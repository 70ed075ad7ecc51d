/*
 * Declares managed views of COM dual interfaces so .NET code can call objects that live outside
 * the runtime. None of these types has a body, so every call goes through COM interop. The runtime
 * binds each interface by its Guid. It maps each member to a vtable slot by the order of
 * declaration, and to the DispId shown for late-bound callers. Several interfaces pair an Init
 * that takes a session context by reference with a CloseDown. The collections expose Count, Item
 * and a DISPID_NEWENUM enumerator so they can be walked with foreach.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Collections;
namespace NORLETEC
{
	/// <summary>
	/// Members must stay in this order. For a ComImport interface the runtime derives vtable slots
	/// from declaration order, so reordering or inserting members makes early-bound calls reach the
	/// wrong native function even when every DispId is right.
	/// </summary>
	[ComImport ]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[Guid("E5A4B1BE-D001-11D3-90B5-00C04F37AA48")]
	public interface IBBSystemBusinessRule 
	{
		/// <summary>
		/// oSessionContext is passed by reference with In and Out, so the COM side may replace the
		/// reference and the caller's variable holds the new object afterwards. Omitting
		/// lSystemMask sends bbEltelix_GL_System.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809344)]
		void Init(
[In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext,
[In] EEltelixSystems lSystemMask = EEltelixSystems.bbEltelix_GL_System);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809345)]
		void CloseDown();
		/// <summary>
		/// This is a SpecialName get_ method rather than a C# property because the COM property
		/// takes an argument, so callers invoke get_GetRule(ref rule) directly. The result arrives
		/// as a VARIANT and is unboxed to whatever type the COM side stored, so callers must cast
		/// it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1610809346)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_GetRule([In] ref ESystemBusinessRules bbSysBusinessRule);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1610809347)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_GetGeneratedID([In] ref bbNextAvailableIdTypes eNextAvailIDType);
		/// <summary>
		/// sLastUsedID is a BSTR passed by reference but marked In only, so the marshaler does not
		/// copy a changed string back into the caller's variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809348)]
		void UpdateLastGeneratedID(
[In] ref bbNextAvailableIdTypes eNextAvailIDType,
[In, MarshalAs(UnmanagedType.BStr)] ref string sLastUsedID);
	}

	[ComImport]
	[Guid("E47A9C71-1A0A-11D4-9057-00C04F6501E7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface IBBTabDefinition
	{
		/// <summary>
		/// All four members are get-only. The vtable follows this listing (caption, index,
		/// controls, key), while the DispIds run from 1745027072 for TabKey to 1745027075 for
		/// TabControls, so both the order and the IDs must be kept as they are.
		/// </summary>
		[DispId(1745027074)]
		string TabCaption
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027074)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
		[DispId(1745027073)]
		int TabIndex
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			get;
		}
		[DispId(1745027075)]
		IBBSortedCollection TabControls
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027075)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
		[DispId(1745027072)]
		Ebbrep_TabKeys TabKey
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;
		}
	}

	//********************************************************************
	// IBBTableEntryMerge Interface 
	//********************************************************************
	[ComImport()]
	[Guid("784EF928-938C-48DB-A3F6-D4D7C1805556")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface IBBTableEntryMerge
	{
		#region Methods
		/// <summary>
		/// sFailedEntries is a SAFEARRAY passed by reference in both directions, so the callee may
		/// hand back a different array than the one passed in. bDelete defaults to false when
		/// omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809497)]
		bool ReplaceTableEntry([In] EStaticTableNumbers lTableNum, [In, MarshalAs(UnmanagedType.Interface)] ref IBBStandardCollection colTableEntries, [In] int lNewTableEntry, [In, Out] ref Array sFailedEntries, [In, Optional, DefaultParameterValue(false)] bool bDelete);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809600)]
		void GetCodeTableDisplayText([In] int lTableNumber, [In, Out] ref Array sDisplayText);
		/// <summary>
		/// It takes the same arguments as ReplaceTableEntry plus oFailedEntries, which is marshaled
		/// as an IDispatch pointer both ways and is Optional, so C# callers may leave it out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809601)]
		bool ReplaceTableEntryEx([In] EStaticTableNumbers lTableNum, [In, MarshalAs(UnmanagedType.Interface)] ref IBBStandardCollection colTableEntries, [In] int lNewTableEntry, [In, Out] ref Array sFailedEntries, [In,Optional ,DefaultParameterValue(false)] bool bDelete, [MarshalAs(UnmanagedType.IDispatch), In, Out, Optional] ref object oFailedEntries);
		#endregion
	}
	//********************************************************************
	// End of IBBTableEntryMerge Interface 
	//********************************************************************

	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[Guid("1AA3F14D-3CD2-4026-BDDE-7801BAA23D24")]
	public interface IBBTableLookupHandler2
	{
		/// <summary>
		/// OKOnly is declared as a method, so callers write OKOnly(true) rather than assigning a
		/// value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027072)]
		void OKOnly([In] bool bOKOnly);
	}

	[ComImport]
	[Guid("51C8C14B-B724-4094-A2E1-EE325266BDD1")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface IBBTaxAdjustment
	{
		/// <summary>
		/// Each getter returns an interface reference marshaled as a COM interface pointer. The
		/// DispIds descend from 1745027076 to 1745027074, while the vtable follows this listing.
		/// </summary>
		[DispId(1745027076)]
		IBBDistributions AdjustedTaxDistribution
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027076)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
		[DispId(1745027075)]
		IBBDistributions PreviousTaxDistribution
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027075)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
		[DispId(1745027074)]
		IBBDistributions ReversingTaxDistribution
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027074)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
	}

	[ComImport]
	[Guid("F18DCAC9-3E03-44E0-902B-99598C7DEE3C")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface IBBTaxParent
	{
		/// <summary>
		/// Both properties are read-only and return COM interface pointers wrapped as runtime
		/// callable wrappers.
		/// </summary>
		[DispId(1745027160)]
		IBBDistributions TaxDistribution
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027160)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
		[DispId(1745027161)]
		IBBDataCollection GSTSalesTax
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027161)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
		/// <summary>
		/// get_RebuildRebate and set_RebuildRebate share DispId 1745027162, because IDispatch tells
		/// a property read from a write by invoke flags, not by ID. They are plain methods, so the
		/// setter needs a variable passed by ref, not a literal.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027162)]
		bool get_RebuildRebate();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027162)]
		void set_RebuildRebate([In] ref bool bRebuildRebate);
	}

	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[Guid("0252E1A7-726A-45DD-B262-494F119F7CF4")]
	public interface IBBTopCollection : IEnumerable
	{
		/// <summary>
		/// Count is a method rather than a property, so each call is a separate COM call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809345)]
		int Count();
		/// <summary>
		/// vIndex travels as a VARIANT, so any value the runtime can convert, such as an int or a
		/// string, is passed through. How the key is read is up to the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809346)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBTopObject Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
		/// <summary>
		/// bReadOnlyMode defaults to false when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809347)]
		void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] bool bReadOnlyMode = false);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809348)]
		void CloseDown();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		void Refresh();
		/// <summary>
		/// DispId -4 is DISPID_NEWENUM. The custom marshaler wraps the object's IEnumVARIANT as an
		/// IEnumerator, which is what lets foreach walk the collection. Its assembly is named by
		/// full strong name and must be loadable at run time.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		IEnumerator GetEnumerator();
	}

	[ComImport]
	[Guid("E5A4B18C-D001-11D3-90B5-00C04F37AA48")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface IBBTopLockable
	{
		/// <summary>
		/// lID is a 32-bit int, matching a COM long.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809344)]
		void LoadReadOnly([In] int lID);
	}

	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[Guid("E5A4B18B-D001-11D3-90B5-00C04F37AA48")]
	public interface IBBTopObject
	{
		/// <summary>
		/// DispIds here start at 1610809345. Late-bound callers need these exact values, while
		/// early-bound calls depend on the order Init, Load, Delete, Save, CloseDown.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809345)]
		void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809346)]
		void Load([In] int lID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809347)]
		void Delete();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809348)]
		void Save();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		void CloseDown();
	}

	[ComImport]
	[Guid("93255B49-08F9-11D5-91BA-00C04F64899D")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface IBBTranDistribution
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809348)]
		ECodeTableNumbers GetTranCodeCodetable([In] int lTranCode);
		/// <summary>
		/// IndexerName makes the indexer a parameterized property called Fields in COM, read and
		/// written through DispId 1745027073. C# code uses it as dist[field], and values cross as
		/// VARIANTs both ways.
		/// </summary>
		[IndexerName("Fields")]
		[DispId(1745027073)]
		object this[[In] EBBTRANSACTIONDISTRIBUTIONSFields lFieldConstant]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			[param: In, MarshalAs(UnmanagedType.Struct)]
			set;
		}
		/// <summary>
		/// oParentCol is marked In, Out but is not ref, so the callee cannot replace the caller's
		/// reference. lMetaObjectType is Optional, and omitting it from C# sends the enum's default
		/// value, zero.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In, Out, MarshalAs(UnmanagedType.Interface)] IBBDataCollection oParentCol, [In, Optional] bbMetaObjects lMetaObjectType);
		/// <summary>
		/// bReadOnly defaults to false when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		void Load([In] int lID, [In] bool bReadOnly = false);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		void Save();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		bool ProjectIsActive();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809353)]
		void LoadDefaults();
	}

	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[Guid("93255B4B-08F9-11D5-91BA-00C04F64899D")]
	public interface IBBTranDistributions : IEnumerable
	{
		/// <summary>
		/// Properties (Dirty, InTransaction, the two amounts, ParentObjectType) are interleaved
		/// with methods here, and each occupies vtable slots in place, so none may be moved.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBTranDistribution Add();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		void BeginCollectionTransaction();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		void CloseDown();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		void CommitCollectionTransaction();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809353)]
		int Count();
		[DispId(1745027076)]
		bool Dirty
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027076)]
			get;
		}
		/// <summary>
		/// Both oSessionContext and oParent are ref with In and Out, so the callee may replace
		/// either reference and the caller sees the change.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809354)]
		void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent, [In, Optional] bbMetaObjects lMetaObjectType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809355)]
		bool IsMember([In] int lTranDistID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809356)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBTranDistribution Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
		/// <summary>
		/// FHidden keeps this member out of type-library browsers. It is the same DISPID_NEWENUM
		/// enumeration used by IBBTopCollection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		IEnumerator GetEnumerator();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809357)]
		void Refresh();
		/// <summary>
		/// The argument is passed as a VARIANT, and the COM object decides how to interpret it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809358)]
		void Remove([In, MarshalAs(UnmanagedType.Struct)] object vTranDistOrID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809359)]
		void RollbackCollectionTransaction();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809360)]
		void Save();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809361)]
		void Validate();
		[DispId(1745027073)]
		bool InTransaction
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			get;
		}
		/// <summary>
		/// Currency marshaling maps a COM CURRENCY, a 64-bit integer scaled by 10,000, to decimal,
		/// so four decimal places survive. For example, a raw 1234500 arrives as 123.4500m.
		/// </summary>
		[DispId(1610809362)]
		decimal AmountDistributed
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610809362)]
			[return: MarshalAs(UnmanagedType.Currency)]
			get;
		}
		/// <summary>
		/// Uses the same CURRENCY-to-decimal conversion as AmountDistributed.
		/// </summary>
		[DispId(1745027072)]
		decimal AmountToDistribute
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[return: MarshalAs(UnmanagedType.Currency)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809363)]
		void DeleteAllDistributions();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809364)]
		void DistributeEvenly();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809365)]
		void UpdatePercentagesFromAmounts();
		[DispId(1610809366)]
		bbMetaObjects ParentObjectType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610809366)]
			get;
		}
		/// <summary>
		/// vDefaultID goes as a VARIANT, so its type is not checked on the managed side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		void LoadDefaultDistribution([In, MarshalAs(UnmanagedType.Struct)] object vDefaultID);
	}

	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[Guid("341F8EFA-FFA6-4B8A-A3AD-0EB970FB08A3")]
	public interface IBBTransactionDetails
	{
		/// <summary>
		/// Only a setter is declared, so the property is write-only and reading it from C# does not
		/// compile.
		/// </summary>
		[DispId(1610809344)]
		bool ExposeTransactionDetails
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610809344)]
			[param: In]
			set;
		}
		[DispId(1610809345)]
		string AccessTableName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610809345)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
	}

	[ComImport]
	[Guid("D4781BA9-921A-4560-9446-1582686F03E4")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface IBBTransactionDistributionParent
	{
		/// <summary>
		/// The getter and setter share DispId 1745027073 and pass the distribution as a COM
		/// interface pointer in both directions.
		/// </summary>
		[DispId(1745027073)]
		IBBDistribution ParentDistribution
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			[param: In, MarshalAs(UnmanagedType.Interface)]
			set;
		}
	}

	[ComImport]
	[Guid("E5A4B19E-D001-11D3-90B5-00C04F37AA48")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface IBBTransactor
	{
		/// <summary>
		/// All three parameters are Optional. Omitting lObjectType or lRecordID sends the default
		/// value of its type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809346)]
		void BeginTrans([In, Optional, MarshalAs(UnmanagedType.BStr)] string sDescription, [In, Optional] bbDataObjConstants lObjectType, [In, Optional] int lRecordID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809347)]
		void Commit();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809348)]
		void Rollback();
		/// <summary>
		/// TranCount and DescriptionChain are get-only, so C# code can read them but not assign
		/// them.
		/// </summary>
		[DispId(1745027073)]
		int TranCount
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			get;
		}
		[DispId(1745027072)]
		string DescriptionChain
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
	}
}
