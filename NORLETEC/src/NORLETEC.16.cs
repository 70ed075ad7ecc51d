/*
 * Declares managed views of COM interfaces for default accounts and payers, deletion rules,
 * deposits, transaction distributions and a hosted document, so .NET code can call objects
 * implemented outside this assembly. No member has a body. Each interface is ComImport and each
 * member is InternalCall, so the runtime routes every call through the COM object's interface.
 * Strings, currency and variants are converted according to the MarshalAs settings shown. The
 * payer and distribution collections hand out items through Add and Item, and foreach can walk
 * them through a marshaled enumerator. Accessors that take an argument appear as get_ and set_
 * methods rather than C# properties.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	/// <summary>
	/// Every Guid here must equal the IID the COM side registers. A ComImport interface without an
	/// InterfaceType attribute is treated as dual, so the order in which members are declared fixes
	/// their vtable slots. Reordering, inserting or removing members sends calls to the wrong
	/// method. In this interface, OldDefaultAccount and OldDefaultFundAccounts have no getter, so
	/// values set through them cannot be read back here, while RowOfError can only be read.
	/// </summary>
	[TypeLibType(4288)]
	[Guid("F8F1DB5C-2D3A-4C68-8360-437C8CD78BC1")]
	[ComImport]
	public interface IBBDefaultAccounts
	{
		[DispId(1)]
		string OldDefaultAccount { [DispId(1)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }

		[DispId(2)]
		int RowOfError { [DispId(2)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
		/// The value is an interface pointer to the COM Scripting Dictionary rather than a .NET
		/// collection, so callers must build it through that COM type.
		/// </summary>
		[DispId(3)]
		Scripting.Dictionary OldDefaultFundAccounts { [DispId(3)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }
	}

	[Guid("BFF024B0-2743-4739-B3A8-57056C508B25")]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBDefaultAcctCategory
	{
		/// <summary>
		/// C# cannot declare named properties that take arguments, so this one and the two below
		/// are exposed as get_ methods keyed by EBBTranDistributionType. SpecialName marks them as
		/// accessors, and their differing DispIds keep them as separate COM members.
		/// </summary>
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_WarnIfDifferent([In] EBBTranDistributionType lAcctType);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027073)]
		bool get_EnforceDefault([In] EBBTranDistributionType lAcctType);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027072)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_WarningMessage([In] EBBTranDistributionType lAcctType);
	}

	[Guid("39B070B5-29F4-496F-B7D5-2AB631EE793E")]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBDefaultPayer
	{
		/// <summary>
		/// IndexerName gives the C# indexer the COM-visible name StaticEntryField. The getter and
		/// setter share one DispId, so both reach the same COM property.
		/// </summary>
		[IndexerName("StaticEntryField")]
		[DispId(1745027077)]
		int this[[In] EDEFAULTPAYERSFields lFieldConstant]
		{
			[DispId(1745027077)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;

			[DispId(1745027077)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Unlike the int-typed indexer above, Fields moves values as VARIANTs, so the caller gets
		/// or supplies an object whose runtime type depends on the field. get_Fields and set_Fields
		/// share a DispId and together form one parameterized property.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1745027072)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		object get_Fields([In] EDEFAULTPAYERSFields lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027072)]
		[SpecialName]
		void set_Fields([In] EDEFAULTPAYERSFields lFieldConstant, [In] [MarshalAs(UnmanagedType.Struct)] object __MIDL_1131);
	}

	/// <summary>
	/// Inheriting IEnumerable lets callers use foreach. The GetEnumerator redeclared below is the
	/// member the COM object actually serves.
	/// </summary>
	[ComImport]
	[TypeLibType(4288)]
	[Guid("3D28E4B4-BD8F-491B-8DBA-C46DCFDD3C64")]
	public interface IBBDefaultPayers : IEnumerable
	{
		[DispId(1610809345)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		IBBDefaultPayer Add();
		/// <summary>
		/// BeginCollectionTransaction, CommitCollectionTransaction and
		/// RollbackCollectionTransaction are separate calls. Nothing in these declarations enforces
		/// their pairing, so any ordering rule lives in the COM implementation.
		/// </summary>
		[DispId(1610809346)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void BeginCollectionTransaction();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809347)]
		void CommitCollectionTransaction();
		[DispId(1610809348)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int Count();
		[DispId(1745027077)]
		bool Dirty { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027077)] get; }

		[DispId(1745027078)]
		bool InTransaction { [DispId(1745027078)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool IsMember([In] int lDefaultPayerID);
		/// <summary>
		/// vIndex is marshaled as a VARIANT, so one parameter can carry different value kinds.
		/// Which kinds are accepted is decided by the COM object, not by this declaration.
		/// </summary>
		[DispId(1610809352)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		IBBDefaultPayer Item([In] [MarshalAs(UnmanagedType.Struct)] object vIndex);
		[DispId(1745027081)]
		IBBMetaField MetaField { [DispId(1745027081)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

		/// <summary>
		/// DispId -4 is the standard COM id for the new-enumerator member. The custom marshaler
		/// wraps the returned IEnumVARIANT as a .NET IEnumerator, and each item arrives as an
		/// object that callers cast.
		/// </summary>
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[TypeLibFunc(64)]
		IEnumerator GetEnumerator();
		[DispId(1745027082)]
		IBBDataObject Parent { [DispId(1745027082)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

		/// <summary>
		/// vDefaultPayerOrID is a VARIANT, so the same slot can carry either an object reference or
		/// a number.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809355)]
		void Remove([In] [MarshalAs(UnmanagedType.Struct)] object vDefaultPayerOrID);
		[DispId(1610809356)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void RollbackCollectionTransaction();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809357)]
		void AddDefaultPayer();
	}

	[TypeLibType(4288)]
	[Guid("AAA92562-DF3A-4EAD-8475-F6E75678AEAB")]
	[ComImport]
	public interface IBBDeleteSBAdvanceDeposits
	{
		/// <summary>
		/// Both properties can be read and written. AdvanceDepositIDS travels as a VARIANT, so its
		/// shape depends on what the caller passes.
		/// </summary>
		[DispId(1)]
		bool Delete { [DispId(1)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

		[DispId(2)]
		object AdvanceDepositIDS { [DispId(2)] [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [param: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] [DispId(2)] set; }
	}

	[Guid("E5A4B197-D001-11D3-90B5-00C04F37AA48")]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBDeletionRule
	{
		/// <summary>
		/// Count, Description and Valid are addressed by an int rule number. These declarations do
		/// not say whether numbering starts at 0 or 1, so take the bounds from Count and the COM
		/// side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809344)]
		int Count();
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809345)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string Description([In] int lRuleNumber);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809346)]
		bool Valid([In] int lRuleNumber);
	}

	[Guid("D08808F2-5248-4155-A016-9369AE2F965F")]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBDeletionRuleOverride
	{
		/// <summary>
		/// The indexer is exposed to COM as OverrideRule, with a getter and a setter on one DispId.
		/// OverrideAllRules below can only be set.
		/// </summary>
		[IndexerName("OverrideRule")]
		[DispId(1745027072)]
		bool this[[In] int lRuleNumber]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;

			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1745027073)]
		bool OverrideAllRules { [DispId(1745027073)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

		/// <summary>
		/// RuleOverridable is read-only and keyed by rule number, so it appears as a get_ method
		/// rather than a property.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027074)]
		bool get_RuleOverridable([In] int lRuleNumber);
	}

	[Guid("869439EC-FF53-42DF-B60D-6FB0C20A349E")]
	[ComImport]
	[TypeLibType(4288)]
	public interface IBBDepositEx
	{
		/// <summary>
		/// The parameter named System hides the System namespace only inside this signature. It is
		/// an int passed by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1611137025)]
		void DefaultSystem([In] int System);
		/// <summary>
		/// TypeLibFunc is informational metadata copied from the type library and does not change
		/// how .NET calls the member.
		/// </summary>
		[DispId(1611137026)]
		[TypeLibFunc(64)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SyncPaymentsPostDateWithDepositPostDate();
		/// <summary>
		/// UserOverridingFromUI can only be set, so its current value cannot be read through this
		/// interface.
		/// </summary>
		[DispId(1611137027)]
		bool UserOverridingFromUI { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1611137027)] [param: In] [TypeLibFunc(64)] set; }

		[TypeLibFunc(64)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1611137028)]
		void ResetDepositCache();
	}

	[Guid("7ADBBB05-399D-48F4-893A-35F3B4445FAE")]
	[TypeLibType(4304)]
	[ComImport]
	public interface IBBDisposable
	{
		/// <summary>
		/// CloseDown is the only member. IBBDistributions and IBBDocument each declare their own
		/// CloseDown with a different DispId, so calls through those interfaces do not go through
		/// this one.
		/// </summary>
		[DispId(1610809345)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CloseDown();
	}

	[TypeLibType(4288)]
	[Guid("93255B45-08F9-11D5-91BA-00C04F64899D")]
	[ComImport]
	public interface IBBDistribution
	{
		[DispId(1745027076)]
		IBBAttributesAPI Attributes { [DispId(1745027076)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

		/// <summary>
		/// The get-only indexer, named TransactionDistributions for COM, takes an optional
		/// EBBTranDistributionType and returns an IBBTranDistributions interface pointer.
		/// </summary>
		[IndexerName("TransactionDistributions")]
		[DispId(1745027075)]
		IBBTranDistributions this[[In] [Optional] EBBTranDistributionType TranDistType]
		{
			[DispId(1745027075)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[TypeLibFunc(64)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		void SetSecurity();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		void CopySecondaryTranDistributionFromPrimary();
		/// <summary>
		/// DispId 0 marks get_Fields as the default member of the COM interface, so late-bound
		/// callers reach it without naming it. Values come back as VARIANTs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_Fields([In] EBBDistributionsFields lFieldConstant);
	}

	[Guid("E1A229C9-3A87-4BAE-BADC-2B9EC57582A1")]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBDistributionHelper
	{
		/// <summary>
		/// cAmount is marshaled as COM CURRENCY, a 64-bit integer scaled by 10,000, so a decimal
		/// such as 12.34567 with more than four fractional digits cannot be carried exactly.
		/// cAmount is Optional with no default. The three flags default to true, false and false
		/// when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027072)]
		void CopyTransactionDistribution([In] [MarshalAs(UnmanagedType.Interface)] ref IBBTranDistributions iBBSrcTran, [In] EBBTranDistributionType lDistType, [In] [MarshalAs(UnmanagedType.BStr)] string sAccount, [In] [Optional] [MarshalAs(UnmanagedType.Currency)] decimal cAmount, [In] bool bValidateForFund = true, [In] bool bCleanForFund = false, [In] bool bAddDefaultRow = false);
	}

	[TypeLibType(4288)]
	[Guid("93255B47-08F9-11D5-91BA-00C04F64899D")]
	[ComImport]
	public interface IBBDistributions : IEnumerable
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBDistribution Add();
		/// <summary>
		/// AmountDistributed is a method, while AmountToDistribute below is a read-write property.
		/// Both carry money as COM CURRENCY.
		/// </summary>
		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Currency)]
		decimal AmountDistributed();
		[DispId(1745027077)]
		decimal AmountToDistribute { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Currency)] [DispId(1745027077)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.Currency)] [DispId(1745027077)] set; }

		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void BeginCollectionTransaction();
		[DispId(1610809353)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CloseDown();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809354)]
		void CommitCollectionTransaction();
		[DispId(1610809355)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int Count();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809356)]
		void DeleteAllDistributions();
		[DispId(1745027075)]
		bool Dirty { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027075)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1745027075)] set; }

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809357)]
		void DistributeEvenly();
		/// <summary>
		/// Both object arguments are ref with In and Out, so the marshaler passes them in and
		/// copies back whatever reference the callee leaves there. A caller's variables may
		/// therefore change after the call. lDistributionTypes defaults to 0 and bMiscEntries to
		/// false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809358)]
		void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent, [In] bbMetaObjects lBBDistributionParentType, [In] EST_BBDistributionType lDistributionTypes = 0, [In] bool bMiscEntries = false);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809359)]
		bool IsMember([In] int lDistId);
		[DispId(1610809360)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBDistribution Item([In] [MarshalAs(UnmanagedType.Struct)] object vIndex);
		[DispId(1745027073)]
		IBBMetaField MetaField { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027073)] [return: MarshalAs(UnmanagedType.Interface)] get; }

		/// <summary>
		/// This is the same DispId -4 enumerator bridge used on IBBDefaultPayers, which is what
		/// makes foreach work on this collection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[TypeLibFunc(64)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		IEnumerator GetEnumerator();
		[DispId(1610809362)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Refresh();
		[DispId(1610809363)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Remove([In] [MarshalAs(UnmanagedType.Struct)] object vDistOrID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809364)]
		void RollbackCollectionTransaction();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809365)]
		void Save();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809366)]
		void Validate();
		/// <summary>
		/// vDefaultID is a VARIANT, so the id may be given in whatever form the COM side accepts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		void LoadDefaultDistribution([In] [MarshalAs(UnmanagedType.Struct)] object vDefaultID);
	}

	[TypeLibType(4304)]
	[Guid("EAC7A172-FF3F-11D3-90E3-00C04F37AA48")]
	[ComImport]
	public interface IBBDocument
	{
		/// <summary>
		/// Init and Load take ref arguments marked In and Out, so the object passed in may be
		/// replaced on return. Load marshals its argument as IDispatch, so that object must support
		/// late binding.
		/// </summary>
		[DispId(1610809346)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBHost oHost);
		[DispId(1610809347)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Load([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oDoc);
		[DispId(1610809348)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool QueryUnload([In] bool bAppIsTerminating);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		void CloseDown();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		bool HandlesDataObjectField([In] int lField);
		/// <summary>
		/// lField is Optional, so HandleError can be called with only an error number and a
		/// message.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		void HandleError([In] int lErrNum, [In] [MarshalAs(UnmanagedType.BStr)] string serr, [In] [Optional] int lField);
		/// <summary>
		/// ActiveControl and UserDocControls below are read-only and come back as IDispatch
		/// objects. Their members are reached by late binding or by casting to a known interface.
		/// </summary>
		[DispId(1745027073)]
		object ActiveControl { [DispId(1745027073)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

		[DispId(1745027072)]
		object UserDocControls { [DispId(1745027072)] [return: MarshalAs(UnmanagedType.IDispatch)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027074)]
		void ProcessOptions([In] EGLUserDocProcessOptions eProcessOption);
	}
}
