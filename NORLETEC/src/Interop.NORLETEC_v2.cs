/*
 * Declares managed views of dual COM interfaces, so .NET code can call an external COM component
 * through wrappers the runtime generates. No member has a managed body: each is marked
 * InternalCall, and the interop layer forwards the call to the COM object. The Guid ties each
 * interface to its COM counterpart. Each member is matched by its DispId for late-bound calls and
 * by its position for early-bound vtable calls, so members must not be reordered, inserted or
 * removed. Collections hand back the COM enumerator as an IEnumerator for foreach, and money
 * crosses the boundary as COM CURRENCY.
 */
#pragma warning disable CS1591, CS0169, CS0649

namespace NORLETEC
{
	using System;
	using System.Collections;
	using System.Runtime.InteropServices;
	using System.Runtime.CompilerServices;
	using Scripting;
	

	#region Interfaces


	/// <summary>
	/// Dual means the runtime can call through the vtable or through IDispatch with the DispIds.
	/// FNonExtensible says the object exposes no dispatch members beyond those declared.
	/// </summary>
	[ComImport, Guid("41079A2E-791C-11D4-A6C1-00B0D0273C9F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IBBAppHost
	{
		/// <summary>
		/// PreserveSig is not set, so the int is the COM method's own return value, not its
		/// HRESULT. A failing HRESULT is thrown as an exception. vArgs travels as a VARIANT by
		/// reference and is marked optional, so callers may leave it out.
		/// </summary>
		[DispId(1610809346), MethodImpl(MethodImplOptions.InternalCall)]
		int Init([In, MarshalAs(UnmanagedType.Interface)] IBBSysHost oSysHost, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object vArgs);
		[DispId(1745027073)]
		IBBSysHost Host { [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
		/// <summary>
		/// Marshaled as IDispatch and typed object, so its members can only be reached late-bound,
		/// for example through dynamic.
		/// </summary>
		[DispId(1745027072)]
		object SessionContext { [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
		/// <summary>
		/// bCancel is passed in and out, so any value the callee writes is copied back into the
		/// caller's variable when the call returns.
		/// </summary>
		[DispId(1610809347), MethodImpl(MethodImplOptions.InternalCall)]
		void QueryUnload([In, Out] ref bool bCancel, [In] bool bHostIsUnloading);
		[DispId(1610809348), MethodImpl(MethodImplOptions.InternalCall)]
		void CloseDown();
		[DispId(1745027077)]
		string ProgID { [DispId(1745027077), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		/// <summary>
		/// Returns the Scripting Runtime Dictionary, whose keys and items come back as VARIANTs
		/// typed object and need casting.
		/// </summary>
		[DispId(1745027078)]
		Scripting.Dictionary HostedApps { [DispId(1745027078), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
		/// <summary>
		/// The default of true is compiled into each C# call site that omits the argument.
		/// </summary>
		[DispId(1610809351), MethodImpl(MethodImplOptions.InternalCall)]
		int Activate([In] bool bDoDefaultProcessing = true);
		[DispId(1610809352), MethodImpl(MethodImplOptions.InternalCall)]
		void Deactivate();
		/// <summary>
		/// Unlike Init, vArgs is not optional here, so callers must supply a variable, which the
		/// callee may rewrite.
		/// </summary>
		[DispId(1610809353), MethodImpl(MethodImplOptions.InternalCall)]
		int HandleCommandLine([In, Out, MarshalAs(UnmanagedType.Struct)] ref object vArgs);
	}

	[ComImport, Guid("E5A4B198-D001-11D3-90B5-00C04F37AA48"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IBBAttribute
	{
		/// <summary>
		/// IndexerName makes the indexer visible as a Fields property to languages without
		/// indexers. Get and set share one DispId, as a COM property get/put pair. Values travel as
		/// VARIANTs: assigning a boxed int sends VT_I4, and reads return object that callers must
		/// cast to suit the field.
		/// </summary>
		[IndexerName("Fields")]
		[DispId(1745027094)]
		object this[[In] EattributeFields cmp] { [DispId(1745027094), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(1745027094), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
		[DispId(1745027074)]
		string ShortDescription { [DispId(1745027074), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		[DispId(1745027073)]
		bbAttributeTypes AttributeDataType { [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] get; }
		[DispId(1745027072)]
		bool MustBeUnique { [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] get; }
		[DispId(1745027075)]
		bbGlobalAttributeTypes AttributeRecordType { [DispId(1745027075), MethodImpl(MethodImplOptions.InternalCall)] get; }
	}

	/// <summary>
	/// Has the same members as IBBAttribute, without MustBeUnique, keyed by EattributeActionFields.
	/// Same-named members share DispIds, but the vtable positions follow this declaration's own
	/// order.
	/// </summary>
	[ComImport, Guid("640EB60E-06C5-419A-86B3-4C5626A8662B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IBBAttributeAction
	{
		[IndexerName("Fields")]
		[DispId(1745027094)]
		object this[[In] EattributeActionFields cmp] { [DispId(1745027094), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(1745027094), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
		[DispId(1745027074)]
		string ShortDescription { [DispId(1745027074), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		[DispId(1745027073)]
		bbAttributeTypes AttributeDataType { [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] get; }
		[DispId(1745027075)]
		bbGlobalAttributeTypes AttributeRecordType { [DispId(1745027075), MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
		/// StaticEntryField is a property that takes a parameter, which C# cannot declare as a
		/// property. Its put and get therefore appear as SpecialName methods sharing one DispId.
		/// __MIDL_0975 is the value being stored, and set must stay declared before get to keep the
		/// vtable slots aligned.
		/// </summary>
		[DispId(1745027095), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		void set_StaticEntryField([In] EattributeActionFields lFieldConstant, [In] int __MIDL_0975);
		[DispId(1745027095), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		int get_StaticEntryField([In] EattributeActionFields lFieldConstant);
	}


	/// <summary>
	/// There is no InterfaceType attribute here, so the ComImport default of dual applies.
	/// Inheriting IEnumerable lets foreach work on the interface type.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("87AF9A31-2A9F-4AB5-BA5B-66E98752823F")]
	public interface IBBAttributeActionsAPI : IEnumerable
	{
		[DispId(1610809346), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBAttributeAction Add();
		/// <summary>
		/// Count is a method rather than a property, so it must be called as Count().
		/// </summary>
		[DispId(1610809347), MethodImpl(MethodImplOptions.InternalCall)]
		int Count();
		[DispId(1610809349), MethodImpl(MethodImplOptions.InternalCall)]
		bool IsMember([In] int lAttributeActionID);
		/// <summary>
		/// vIndex is marshaled as a VARIANT, so the runtime type of the argument decides what the
		/// COM side receives; a boxed int becomes VT_I4 and a string becomes VT_BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBAttributeAction Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
		/// <summary>
		/// DispId -4 is the standard DISPID_NEWENUM. The custom marshaler wraps the returned
		/// IEnumVARIANT as an IEnumerator, and new hides IEnumerable.GetEnumerator so foreach binds
		/// here. Items arrive as object and need casting to IBBAttributeAction.
		/// </summary>
		[DispId(-4), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		/// <summary>
		/// The argument is marshaled as a VARIANT, following the same rule as Item.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
		void Remove([In, MarshalAs(UnmanagedType.Struct)] object vAttributeActionOrID);
		[DispId(1745027072)]
		IBBMetaField MetaField { [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
		/// <summary>
		/// These three calls and InTransaction are separate COM members. Nothing in the
		/// declarations pairs a begin with a later commit or rollback, so a caller must arrange
		/// that itself, for example in try/finally.
		/// </summary>
		[DispId(1610809355), MethodImpl(MethodImplOptions.InternalCall)]
		void BeginCollectionTransaction();
		[DispId(1610809356), MethodImpl(MethodImplOptions.InternalCall)]
		void CommitCollectionTransaction();
		[DispId(1610809358), MethodImpl(MethodImplOptions.InternalCall)]
		void RollbackCollectionTransaction();
		[DispId(1610809359)]
		bool InTransaction { [DispId(1610809359), MethodImpl(MethodImplOptions.InternalCall)] get; }
		/// <summary>
		/// Get and set share DispId 1745027073 as a COM property pair.
		/// </summary>
		[DispId(1745027073)]
		bool Dirty { [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
	}


	[ComImport, Guid("0CC87EAB-450D-419C-A62D-20AC66EAD40A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IBBAttributeFilter
	{
		[DispId(1745027072)]
		IBBFilterTypeAPI AttributeFilterObject { [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
	}


	/// <summary>
	/// Has the same shape as the attribute-action collection, with one extra member at the end.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("E5A4B19A-D001-11D3-90B5-00C04F37AA48")]
	public interface IBBAttributesAPI : IEnumerable
	{
		[DispId(1610809346), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBAttribute Add();
		[DispId(1610809347), MethodImpl(MethodImplOptions.InternalCall)]
		int Count();
		[DispId(1610809349), MethodImpl(MethodImplOptions.InternalCall)]
		bool IsMember([In] int lAttributeID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBAttribute Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
		void Remove([In, MarshalAs(UnmanagedType.Struct)] object vAttributeOrID);
		[DispId(1745027072)]
		IBBMetaField MetaField { [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(1610809355), MethodImpl(MethodImplOptions.InternalCall)]
		void BeginCollectionTransaction();
		[DispId(1610809356), MethodImpl(MethodImplOptions.InternalCall)]
		void CommitCollectionTransaction();
		[DispId(1610809358), MethodImpl(MethodImplOptions.InternalCall)]
		void RollbackCollectionTransaction();
		[DispId(1610809359)]
		bool InTransaction { [DispId(1610809359), MethodImpl(MethodImplOptions.InternalCall)] get; }
		[DispId(1745027073)]
		bool Dirty { [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
		/// <summary>
		/// This is the last vtable slot. Any member added to match the COM interface must follow
		/// it.
		/// </summary>
		[DispId(1610809360), MethodImpl(MethodImplOptions.InternalCall)]
		void AddRequiredAttributes();
	}


	[ComImport, Guid("ADE11805-211E-474E-9E20-3923AB840B0F"), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IBBBank2
	{
		/// <summary>
		/// The decimal crosses as COM CURRENCY, a 64-bit integer scaled by 10,000 that holds four
		/// decimal places. For example, 1234.5678 travels as 12345678.
		/// </summary>
		[DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Currency)]
		decimal FutureBalance([In] bool bCleared, [In] bool Posted);
		/// <summary>
		/// Readable and writable through a shared DispId.
		/// </summary>
		[DispId(1745027073)]
		int ActiveSystemMask { [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
	}


	[ComImport, Guid("23BB8772-5235-4F56-B582-B18A6FD9287D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IBBBankProps
	{
		[DispId(1745027072)]
		IBBUICollection DepositInfo { [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
	}


	/// <summary>
	/// FOleAutomation limits the members to automation-compatible types, so the standard
	/// type-library marshaler can carry calls.
	/// </summary>
	[ComImport, Guid("15D68C35-72AB-4D81-9A5B-A29A5180E263"), TypeLibType(TypeLibTypeFlags.FOleAutomation | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IBBBankRecHelper
	{
		/// <summary>
		/// The property has only a setter, so it cannot be read back. The date is passed as a BSTR,
		/// and this declaration sets no format for the string.
		/// </summary>
		[DispId(1610809345)]
		string ReconciliationDate { [DispId(1610809345), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(1610809346), MethodImpl(MethodImplOptions.InternalCall)]
		bool UnpostedTransactionExists([In] int lBankID);
	}


	[ComImport, Guid("780275F4-9094-4913-AE19-D098F071BF6F"), TypeLibType(TypeLibTypeFlags.FOleAutomation | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IBBBankRecTransactionsHidden
	{
		/// <summary>
		/// A read-only indexer exposed under the name TranTotalForAllVoidedRecords. Both int
		/// parameters carry Optional, so COM clients may omit them, and the total comes back as
		/// CURRENCY.
		/// </summary>
		[IndexerName("TranTotalForAllVoidedRecords")]
		[DispId(1745027072)]
		decimal this[[Optional, In] int lCheckType, [Optional, In] int lPostStatus] { [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Currency)] get; }
	}


	[ComImport, Guid("DE97DAF5-7CE3-4747-B986-E6E5F8CD69F6"), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IBBBillingItem2
	{
		[DispId(1745027073)]
		IBBUICollection DateDistributions { [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(1745027072)]
		IBBFilterValueColAPI Restrictions { [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(1745027074)]
		IBBFilterTypesAPI RestrictionsFilterTypes { [DispId(1745027074), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(1745027075)]
		IBBUICollection GradeAmounts { [DispId(1745027075), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
		/// <summary>
		/// lGradeAmountID is marked optional, so a COM client may leave it out.
		/// </summary>
		[DispId(1745027076), MethodImpl(MethodImplOptions.InternalCall)]
		void CopyGLDistributionToGradeAmountChildren([In, Optional] int lGradeAmountID);
		/// <summary>
		/// Both interface pointers are passed by reference, so callers must supply assignable
		/// variables rather than expressions.
		/// </summary>
		[DispId(1745027077), MethodImpl(MethodImplOptions.InternalCall)]
		void CopyGradeAmountGLDistributions([In, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oSrcGradeAmt, [In, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDestGradeAmt);
		[DispId(1745027078), MethodImpl(MethodImplOptions.InternalCall)]
		void UpdateTransactionsWith1098TInfo();
	}


	[ComImport, Guid("41AF1A0A-ECB3-48A5-995B-883BF26E96E6"), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IBBBillingScheduleEx
	{
		[DispId(1745027072)]
		int StudentGradeValue { [DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall)] get; }
	}


	[ComImport, Guid("E821D4F4-E717-45A9-88DE-076B1FD0610C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IBBBindInfo
	{
		/// <summary>
		/// A parameterized property with only a getter, exposed as a SpecialName method and keyed
		/// by a field constant.
		/// </summary>
		[DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		int get_DBFieldLength([In] int lFieldConstant);
	}


	[ComImport, Guid("A98BABD8-A663-476A-AF6B-36942490E06E"), TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IBBBudgetCheck
	{
		/// <summary>
		/// A read-only indexer exposed as DistributionFields, returning CURRENCY values selected by
		/// EBudgetCheckDistributionFields.
		/// </summary>
		[IndexerName("DistributionFields")]
		[DispId(1745027075)]
		decimal this[[In] EBudgetCheckDistributionFields lFieldConstant] { [DispId(1745027075), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Currency)] get; }
		/// <summary>
		/// oTranDist is marshaled in and out by reference, so the callee may replace the interface
		/// pointer held in the caller's variable.
		/// </summary>
		[DispId(1745027074), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		[return: MarshalAs(UnmanagedType.Currency)]
		decimal get_TransactionDistributionFields([In, MarshalAs(UnmanagedType.Interface), Out] ref IBBTranDistribution oTranDist, [In] EBudgetCheckTransDistributionFields lFieldConstant);
		[DispId(1745027073)]
		bool BudgetExistsForAccount { [DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall)] get; }
		/// <summary>
		/// A getter-only parameterized property that takes a project ID. It shares the SpecialName
		/// pattern used by get_BudgetExistsForTCodeinDistribution below.
		/// </summary>
		[DispId(1745027072), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		bool get_BudgetExistsForProjectinDistribution([In] int lProjectID);
		[DispId(1745027076), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		bool get_BudgetExistsForTCodeinDistribution([In] int lTCodeID);
	}

	#endregion
}
