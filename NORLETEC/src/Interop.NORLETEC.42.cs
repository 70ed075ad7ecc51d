/*
 * Declares managed views of COM interfaces for category summaries, fiscal year closing, project
 * activity years, a project budget form, project budget collections, and grant budgets with their
 * per-period details. None of the types has a body. Each member is marked InternalCall, so the
 * runtime sends every call to the COM object behind a runtime callable wrapper, and a failing
 * HRESULT comes back as an exception. The interfaces reach one another through return types. A
 * project activity year hands out category summaries, a grant budget hands out its details
 * collection, and that collection hands out single detail objects.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// The GUID must match the interface identifier the COM object answers to, or casting a wrapper
    /// to this type throws InvalidCastException. No InterfaceType is given, so the interface is
    /// treated as dual, and calls go through vtable slots in declaration order. Reordering,
    /// inserting or removing members here or in any interface below shifts the slots and makes
    /// calls reach the wrong COM member.
    /// </summary>
    [ComImport]
    [GuidAttribute("1CACE6C0-342A-4DAF-8321-7D76540ECC70")]
    [TypeLibType(4288)]
    public interface IBBGLCategorySummaries
    {
        /// <summary>
        /// Count is a method here, unlike the Count property of the details collection, so callers
        /// must write Count().
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        int Count();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        bool IsMember([In] int lCategoryID);

        /// <summary>
        /// vIndex goes by ref as a VARIANT, so callers must pass a variable of type object, and the
        /// COM side may write back into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject Item([In, MarshalAs(UnmanagedType.Struct)] ref object vIndex);

        /// <summary>
        /// The result is a VARIANT unpacked into object, so its runtime type is set by the COM side
        /// and callers should check it before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();

        /// <summary>
        /// Each of these filter properties uses one DispId for both its getter and its setter, as
        /// COM property pairs do.
        /// </summary>
        [DispId(5)]
        int ClassFilter
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            [param: In]
            set;
        }

        [DispId(6)]
        int JournalFilter
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            [param: In]
            set;
        }

        [DispId(7)]
        int TranCodeSequence
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(7)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(7)]
            [param: In]
            set;
        }

        /// <summary>
        /// The value crosses the boundary as a BSTR in both directions.
        /// </summary>
        [DispId(8)]
        string TransCodeFilterValue
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(8)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(8)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Every parameter is optional, and an omitted integer arrives as 0 through
        /// DefaultParameterValue. Because the interface is ComImport, C# lets callers drop the ref
        /// on the string; the compiler then passes a temporary, so nothing written back reaches the
        /// caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        void Refresh([In, Optional, DefaultParameterValue(0)] int lClassFilter,
                     [In, Optional, DefaultParameterValue(0)] int lJournalFilter,
                     [In, Optional, DefaultParameterValue(0)] int lTranCodeSequence,
                     [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sTransCodeFilterValue);
    }

    /// <summary>
    /// FiscalYear has only a getter, so it cannot be assigned through this interface.
    /// </summary>
    [ComImport]
    [TypeLibType(4288)]
    [GuidAttribute("B66EEB97-1EA4-474E-ABC7-8F70932AB5D9")]
    public interface IBBGLCloseFiscalYearEx
    {
        [DispId(1)]
        IBBDataObject FiscalYear
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// SaveNew and Delete take no arguments and return nothing. A failed save or delete shows up
    /// only as an exception from its HRESULT.
    /// </summary>
    [ComImport]
    [TypeLibType(4304)]
    [GuidAttribute("3B1A1E21-36CA-4BE1-867E-0C5A0E747FCC")]
    public interface IBBGLGrantExpenseBillingItemSave
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        void SaveNew();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        void Delete();
    }

    /// <summary>
    /// The budget scenario is declared as a raw accessor pair rather than a property, so C# callers
    /// call set_BudgetScenario and get_BudgetScenario directly.
    /// </summary>
    [ComImport]
    [GuidAttribute("C0C66A22-6D60-4229-A458-F5D435BF6A8E")]
    [TypeLibType(4288)]
    public interface IBBGLProjectActivityYearEx
    {
        /// <summary>
        /// This returns the category summaries interface declared at the top of the file, so its
        /// filters and Refresh apply to the returned object.
        /// </summary>
        [DispId(1)]
        IBBGLCategorySummaries CategoryActivitySummaries
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The value is passed by ref, so callers need an int variable. This setter comes before
        /// the getter, and that order fixes their two vtable slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(2)]
        void set_BudgetScenario([In] ref int __MIDL_1905);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(2)]
        int get_BudgetScenario();
    }

    /// <summary>
    /// PeriodNumber, BudgetScenario and ReadOnly can be set but not read through this interface, so
    /// callers that need those values must keep their own copies.
    /// </summary>
    [ComImport]
    [ComConversionLoss]
    [GuidAttribute("A316D3A5-0670-4FB3-93D7-C1008253D47D")]
    [TypeLibType(4288)]
    public interface IBBGLProjectBudgetForm2
    {
        [DispId(1745027073)]
        int PeriodNumber
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            set;
        }

        /// <summary>
        /// Only a setter exists for ReadOnly, and it takes a bool variable by ref, marshaled as a
        /// VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027079)]
        void set_ReadOnly([In] ref bool value);

        [DispId(1745027074)]
        IBBDataObject GLAccountBudget
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }

        [DispId(1745027075)]
        IBBDataObject BudgetScenario
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        void CloseDown();

        /// <summary>
        /// oSessionContext is In/Out by ref, so the caller's variable may hold a different
        /// reference after the call. eViewBy is a plain int with no enum, so the managed side
        /// checks no range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext,
                  [In] int eViewBy);

        /// <summary>
        /// A caller that omits bModal or bDoNotCloseDataObject sends false. The two ref parameters
        /// are In/Out, so their variables may be replaced by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal,
                      [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn,
                      [In, Optional] bool bDoNotCloseDataObject,
                      [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
    }

    [ComImport]
    [GuidAttribute("A5635808-7A18-4252-8997-5C11940FB0F3")]
    [TypeLibType(4288)]
    public interface IBBGLProjectBudgets2
    {
        /// <summary>
        /// The counting methods and the Add methods below take the same IDispatch filter object by
        /// ref. A caller can therefore count with one variable first and then add with it, but the
        /// interface itself enforces no order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        int ProjectBudgetsToBeAddedByFilters([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFilterTypes);

        /// <summary>
        /// This property is write-only, so the limit cannot be read back here.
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
        void AddProjectBudgetsByFilters([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFilterTypes);

        /// <summary>
        /// The CURRENCY result becomes a decimal with at most four fractional digits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal TotalAmountDistributedToProjectsAndTCodes();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        int GrantBudgetsToBeAddedByFilters([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFilterTypes);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        void AddGrantBudgetsByFilters([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFilterTypes);
    }

    [ComImport]
    [GuidAttribute("B387AC16-366A-4B5A-88E5-D99C275576A8")]
    [TypeLibType(4288)]
    public interface IBBGLProjectGrantBudget
    {
        /// <summary>
        /// IndexerName makes this indexer appear as Fields to COM and other languages, while C#
        /// callers still write budget[field]. Values travel as VARIANTs, so reads need a cast, and
        /// a value the COM side rejects throws on assignment.
        /// </summary>
        [IndexerName("Fields")]
        [DispId(1745027073)]
        object this[[In] EGLPROJECTBUDGETSFields eField]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }

        [DispId(1745027074)]
        IBBGLProjectGrantBudgetDetails BudgetDetails
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(1745027075)]
        IBBUICollection Adjustments
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// If bDoNotAdd is omitted, the C# caller sends false, the default for a value type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_GetLastAdjustment([In, Optional] bool bDoNotAdd);

        /// <summary>
        /// This member differs by one letter from UpdateProjectAndGrantTotals further down. The two
        /// are separate COM members with their own DispIds and slots, and neither stands in for the
        /// other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027079)]
        void UpdateProjectAndGrantTotal();

        [DispId(1745027080)]
        int CollectionIndex
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            get;
        }

        /// <summary>
        /// The bool is marshaled as a VARIANT_BOOL in both directions.
        /// </summary>
        [DispId(1745027081)]
        bool SynchronizeAccountTotals
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            [param: In]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027089)]
        void UpdateProjectAndGrantTotals();
    }

    [ComImport]
    [GuidAttribute("1585AC93-1D88-4C3C-8574-B017C7EA1757")]
    [TypeLibType(4288)]
    public interface IBBGLProjectGrantBudgetDetail
    {
        [IndexerName("Fields")]
        [DispId(1745027073)]
        object this[[In] EGLPROJECTBUDGETDETAILSFields eField]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }

        [DispId(1745027074)]
        int CollectionIndex
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            get;
        }

        /// <summary>
        /// The net change arrives as CURRENCY, so it has at most four decimal places.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetNetChange();
    }

    /// <summary>
    /// Because the interface extends IEnumerable and its GetEnumerator carries DispId -4, foreach
    /// works over the collection.
    /// </summary>
    [ComImport]
    [TypeLibType(4288)]
    [GuidAttribute("91DAE6DD-0010-45E8-8E01-C8205B404326")]
    public interface IBBGLProjectGrantBudgetDetails : System.Collections.IEnumerable
    {
        /// <summary>
        /// Count here is a read-only property, not a method.
        /// </summary>
        [DispId(1745027072)]
        int Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
        }

        [DispId(1745027073)]
        bool Dirty
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            get;
        }

        /// <summary>
        /// The IsMember name applies to COM and other languages. C# callers test membership by
        /// record ID with details[id].
        /// </summary>
        [IndexerName("IsMember")]
        [DispId(1745027074)]
        bool this[[In] int lRecordID]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            get;
        }

        /// <summary>
        /// Unlike Item on the category summaries, this takes the index VARIANT by value, so any
        /// boxed value can be passed directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBGLProjectGrantBudgetDetail get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index);

        [DispId(1745027076)]
        object Keys
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        /// <summary>
        /// The custom marshaler turns the COM IEnumVARIANT into an IEnumerator. The new modifier
        /// makes calls through the base IEnumerable type resolve to this member too.
        /// TypeLibFunc(64) marks the function hidden.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(64)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();

        [DispId(1610809349)]
        IBBMetaField MetaField
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809349)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// These three calls take no arguments and return nothing. The only managed-side view of
        /// pending changes is CollectionTransactionIsDirty, and failures surface as exceptions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void BeginCollectionTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        void CommitCollectionTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        void RollbackCollectionTransaction();

        [DispId(1610809353)]
        bool CollectionTransactionIsDirty
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809353)]
            get;
        }

        /// <summary>
        /// This maps a record ID to an int index, which can then be passed as the VARIANT Index of
        /// get_Item or Remove.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        int ItemIndex([In] int lID);

        /// <summary>
        /// An omitted cTotalPercent is sent as 0m. A supplied value must fit the CURRENCY range and
        /// is held to four decimal places.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027089)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal get_TotalDistributed([In, Optional, MarshalAs(UnmanagedType.Currency)] decimal cTotalPercent);

        /// <summary>
        /// AddByPeriodSequence, AddByPeriodID and AddByBudgetSequence each take a different kind of
        /// int key and return a detail interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBGLProjectGrantBudgetDetail AddByPeriodSequence([In] int lPeriodSequence);

        /// <summary>
        /// Like get_Item, Remove takes its index as a VARIANT by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// The GetBudgetDetailBy methods look up by fiscal period ID, period sequence or budget
        /// sequence, and they return the same detail interface as the Add methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027092)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBGLProjectGrantBudgetDetail GetBudgetDetailByPeriodID([In] int GL7FiscalPeriodsID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027093)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBGLProjectGrantBudgetDetail GetBudgetDetailByPeriodSequence([In] int lSequence);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBGLProjectGrantBudgetDetail AddByPeriodID([In] int lPeriodID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027095)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBGLProjectGrantBudgetDetail AddByBudgetSequence([In] int lSequence);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027096)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBGLProjectGrantBudgetDetail GetBudgetDetailByBudgetSequence([In] int lSequence);
    }
}
