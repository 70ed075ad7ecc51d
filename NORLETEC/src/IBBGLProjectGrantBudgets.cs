/*
 * Declares a COM dual interface for a collection of project grant budget objects so .NET code can
 * call into an existing COM component; every member is an interop stub, and all behaviour lives in
 * that component. It supports enumeration through IEnumerable, while items are reached through the
 * indexer, Keys and Add. It also exposes filter-based loading, currency totals, a set of
 * collection transaction calls and validation. None of these calls is backed by .NET logic.
 */
namespace NORLETEC;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// ComImport with this Guid binds to the existing COM interface, and calls go through the vtable in
/// declaration order, so reordering, inserting or removing members breaks every call after the
/// change.
/// </summary>
[ComImport]
[Guid("C93B242C-93BB-48FF-8E73-8F3B52F2E73F")]
[TypeLibType((short)4288)]
public interface IBBGLProjectGrantBudgets : System.Collections.IEnumerable
{
	/// <summary>
	/// The filter object travels as an IDispatch reference marked In and Out, so the COM side may
	/// replace the caller's variable on return.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027072)]
	int ProjectBudgetsToBeAddedByFilters([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oFilterTypes);

	/// <summary>
	/// The property has only a setter, so .NET code can write this value but never read it back.
	/// </summary>
	[DispId(1745027073)]
	int MaxNumberofProjectBudgetstoLoadByFilters
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027073)]
		[param: In]
		set;
	}

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809346)]
	void AddProjectBudgetsByFilters([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oFilterTypes);

	/// <summary>
	/// MarshalAs Currency maps the decimal onto COM CURRENCY, a 64-bit integer scaled by 10,000, so
	/// results carry at most four decimal places.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809347)]
	[return: MarshalAs(UnmanagedType.Currency)]
	decimal TotalAmountDistributed();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809348)]
	[return: MarshalAs(UnmanagedType.Interface)]
	IBBGLProjectGrantBudget Add();

	[DispId(1745027077)]
	int Count
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027077)]
		get;
	}

	[DispId(1745027078)]
	bool Dirty
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027078)]
		get;
	}

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809351)]
	bool IsMember([In] int lRecordID);

	/// <summary>
	/// The index is marshalled as a VARIANT, so any boxed value can be passed; how it selects an
	/// item is decided by the COM side.
	/// </summary>
	[DispId(1745027080)]
	IBBGLProjectGrantBudget this[[In][MarshalAs(UnmanagedType.Struct)] object Index]
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027080)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	[DispId(1745027081)]
	object Keys
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027081)]
		[return: MarshalAs(UnmanagedType.Struct)]
		get;
	}

	/// <summary>
	/// Dispatch ID -4 is the standard COM new-enumerator slot. The `new` modifier hides
	/// IEnumerable.GetEnumerator, so foreach uses this member. The custom marshaler wraps the
	/// returned IEnumVARIANT as a .NET IEnumerator.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(-4)]
	[TypeLibFunc((short)64)]
	[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
	new System.Collections.IEnumerator GetEnumerator();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809360)]
	void Remove([In][MarshalAs(UnmanagedType.Struct)] object Index);

	[DispId(1610809361)]
	IBBMetaField MetaField
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809361)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809362)]
	void Validate();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809363)]
	void BeginCollectionTransaction();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809364)]
	void CommitCollectionTransaction();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809365)]
	void RollbackCollectionTransaction();

	[DispId(1610809366)]
	bool CollectionTransactionIsDirty
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809366)]
		get;
	}

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027095)]
	int ItemIndex([In] int lID);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027096)]
	bool DistributedToProject([In][MarshalAs(UnmanagedType.BStr)] string sProjectID);

	/// <summary>
	/// SpecialName get_ methods stand in for COM properties that take arguments, which C# cannot
	/// declare as named properties, so callers invoke them as ordinary methods with the string key.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027097)]
	[SpecialName]
	[return: MarshalAs(UnmanagedType.Interface)]
	IBBStandardCollection get_GetProjectBudgets([In][MarshalAs(UnmanagedType.BStr)] string sProjectID);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027104)]
	[SpecialName]
	[return: MarshalAs(UnmanagedType.Interface)]
	IBBStandardCollection get_GetTCodeBudgets([In][MarshalAs(UnmanagedType.BStr)] string sTCode);

	/// <summary>
	/// The budget type is passed by reference but marked In only, so any change the COM side makes
	/// to it is not copied back.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809377)]
	void UpdateBudgetValues([In][MarshalAs(UnmanagedType.Currency)] decimal cNewAmt, [In] ref EProjectAndTCodeBudgetTypes eType, [In] int lID);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809378)]
	void ValidateUniqueBudgets();
}
