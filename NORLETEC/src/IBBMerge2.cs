/*
 * Declares the COM surface of a scenario merge object: lookups that return scenario collections,
 * add and clear calls that build fiscal-year and period-range scenario id lists, and read-write
 * properties that hold source and target years, scenario ids and merge flags. Every member is an
 * InternalCall stub that the runtime forwards to the COM object. The interface defaults to dual,
 * so declaration order fixes the vtable layout and members must not be moved.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC {
	[TypeLibType(4288)]
	[Guid("9200F0A0-288C-42FC-92D9-A01B810740BA")]
	[ComImport]
	public interface IBBMerge2
	{
		/// <summary>
		/// lYearID goes by reference as a pointer to a 32-bit integer, so C# callers must pass a
		/// variable with ref, not a literal.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027073)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBStandardCollection GetFiscalYearBudgetScenarios([MarshalAs(UnmanagedType.I4)] [In] ref int lYearID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1745027074)]
		IBBStandardCollection GetPeriodRangeBudgetScenarios();

		/// <summary>
		/// Results come back through the ref BSTR and int parameters: each current value is
		/// marshaled in and the callee's value is copied back on return, so callers read the
		/// variables after the call; only lScenarioID is input-only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027075)]
		void GetPeriodRangeBudgetScenarioInformation([MarshalAs(UnmanagedType.I4)] [In] int lScenarioID, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string sShortDesc, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string sLongDesc, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string sStartYear, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string sStartPeriod, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string sEndYear, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string sEndPeriod, [MarshalAs(UnmanagedType.I4)] [In] [Out] ref int lGL7BudgetScenariosID);

		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027076)]
		IBBStandardCollection GetPeriodRangeBudgetScenarioStartYears([MarshalAs(UnmanagedType.I4)] [In] ref int lScenarioID);

		/// <summary>
		/// The session context goes as an in/out interface reference, so the object the caller
		/// holds afterwards may differ from the one passed in.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		void Init([MarshalAs(UnmanagedType.Interface)] [In] [Out] ref IBBSessionContext oSessionContext);

		/// <summary>
		/// Getter and setter share one dispatch id, as COM property get/put pairs do; the same
		/// holds for the other read-write properties here.
		/// </summary>
		[DispId(1745027078)]
		int FromFiscalYearID
		{
			[DispId(1745027078)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[DispId(1745027078)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}

		[DispId(1745027080)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AddFiscalYearScenario([MarshalAs(UnmanagedType.I4)] [In] int lGL7BudgetScenariosID);

		[DispId(1745027081)]
		int ResultScenario
		{
			[DispId(1745027081)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[DispId(1745027081)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027088)]
		void ClearFiscalYearCollection();

		[DispId(1745027089)]
		IBBStandardCollection FiscalYearsScenarioIDs
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027089)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1745027090)]
		string ErrorMessage
		{
			[DispId(1745027090)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// C# allows only one indexer per type, so this read-only property with a string parameter
		/// is declared as an indexer and renamed ValidScenario through IndexerName.
		/// </summary>
		[IndexerName("ValidScenario")]
		[DispId(1745027091)]
		bool this[[MarshalAs(UnmanagedType.BStr)] [In] string sMsg]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027091)]
			get;
		}

		[DispId(1745027092)]
		bool ReturnToSelect
		{
			[DispId(1745027092)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027093)]
		void CloseDown();

		[DispId(1745027094)]
		int ToFiscalYearID
		{
			[DispId(1745027094)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027094)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}

		[DispId(1745027095)]
		bool OverwriteExistingScenario
		{
			[DispId(1745027095)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027095)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027096)]
		void AddPeriodRangeScenario([MarshalAs(UnmanagedType.I4)] [In] int lGL7BudgetScenariosID);

		[DispId(1745027097)]
		IBBStandardCollection PeriodRangeScenarioIDs
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027097)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027104)]
		void ClearPeriodRangeCollection();

		[DispId(1745027105)]
		bool MergePeriodRangeBudgets
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027105)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[DispId(1745027105)]
			set;
		}

		[DispId(1745027106)]
		bool MergeFiscalYearBudgets
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027106)]
			get;
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027106)]
			set;
		}

		[DispId(1745027107)]
		int ToScenarioID
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027107)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027107)]
			[param: In]
			set;
		}
	}
}
