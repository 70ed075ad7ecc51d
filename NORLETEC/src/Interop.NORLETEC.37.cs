/*
 * Declares COM interfaces through which .NET code calls objects from an external type library. The
 * objects cover report options, cube reports, data collections and data objects, field filters,
 * sort orders, database-transaction listeners and extended data sets. No member has a managed
 * body: each is marked InternalCall and carries a DispId, so calls pass through the
 * runtime-callable wrapper to the COM object. The interfaces refer to one another by type: a
 * collection's Add returns an IBBDataObject, IBBDataCollectionEx exposes an IBBDataFilter, the
 * cube report's Init takes a session context and a report instance, and the transaction dispatcher
 * accepts listeners.
 */
namespace NORLETEC
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// No InterfaceType attribute is given, so each ComImport interface here is treated as dual and
    /// its vtable slots follow declaration order; reordering, inserting or removing members
    /// misaligns every later call. Each property's get and set share one DispId, as COM property
    /// get/put pairs do.
    /// </summary>
    [ComImport, TypeLibType((short) 4304), Guid("DDBF00F5-E3E1-11D3-9068-00C04F44F100")]
    public interface IBBCrystalReportOptions
    {
        /// <summary>
        /// Marshaled as a BSTR in both directions.
        /// </summary>
        [DispId(0x68030007)]
        string FileName { [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// A plain int rather than an enum, so no managed check limits the value that reaches the
        /// COM object.
        /// </summary>
        [DispId(0x68030006)]
        int ReportSourceType { [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        [DispId(0x68030005)]
        int ReportRunTimeType { [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        [DispId(0x68030004)]
        bool TemplateReport { [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        [DispId(0x68030003)]
        bool ReportDisplayedOutSideOfCrystal { [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        [DispId(0x68030002)]
        bool SupportsBothOrientations { [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        [DispId(0x68030001)]
        int DefaultOrientation { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        [DispId(0x68030000)]
        bool SupportsDoubleSpacing { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }
    }

    /// <summary>
    /// The MSOCubeObject property is written as explicit get_/set_ methods marked SpecialName,
    /// because the setter takes its argument by ref, which a C# property setter cannot express.
    /// </summary>
    [ComImport, Guid("F4FB394E-FFF5-4DD9-9694-BBAF4E66D8D0"), TypeLibType((short) 4304)]
    public interface IBBCubeReport
    {
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        void Save();
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        IBBDataObject get_MSOCubeObject();
        /// <summary>
        /// The data object is passed In/Out by ref, so the callee may replace the caller's
        /// reference.
        /// </summary>
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_MSOCubeObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_0359);
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        /// <summary>
        /// Receives the session context and report instance that the report works against.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, [In, MarshalAs(UnmanagedType.Interface)] IBBReportInstance oReportInstance);
        /// <summary>
        /// Only bRefresh is required. For ComImport interfaces, C# lets a caller omit the optional
        /// ref argument oFormToCenterOn and supplies a temporary for it. bModal and bPromptToSave
        /// default to false, so ShowReport(true) shows a refreshed, non-modal report without a save
        /// prompt.
        /// </summary>
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void ShowReport([In] bool bRefresh, [MarshalAs(UnmanagedType.BStr), In, Optional] string sCaption, [In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, MarshalAs(UnmanagedType.IDispatch), Optional] ref object oFormToCenterOn, [In] bool bPromptToSave = false);
    }

    /// <summary>
    /// URL and UseCustomHeader are read-only. Load hands the object an IDispatch by ref.
    /// </summary>
    [ComImport, Guid("659ADB68-33CA-11D3-9062-00C04F75D3B8"), TypeLibType((short) 4288)]
    public interface IBBCustomShellHeader
    {
        [DispId(0x68030000)]
        string URL { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void Load([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object o);

        [DispId(0x60030002)]
        bool UseCustomHeader { [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)] get; }
    }

    /// <summary>
    /// Listeners are registered and removed by reference, and the dispatcher's DBEvent takes the
    /// same three arguments as the listener's callback, adding a bool result.
    /// </summary>
    [ComImport, Guid("F81EE8E9-7C3B-4675-9439-F669D6005D6F"), TypeLibType((short) 4816)]
    public interface IBBDBTransactionDispatcher
    {
        /// <summary>
        /// The listener is passed In/Out by ref, so the callee can overwrite the variable the
        /// caller supplied.
        /// </summary>
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall)]
        void AddListener([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDBTransactionListener oDBListener);
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        bool DBEvent([In] bbDBTransactionEvents lDBEvent, [In] bbDataObjConstants lObjectType, [In] int lRecordID);
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveListener([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDBTransactionListener oDBListener);
    }

    [ComImport, TypeLibType((short) 4288), Guid("39FE301B-65F5-4DC4-AB04-95807839067D")]
    public interface IBBDBTransactionListener
    {
        /// <summary>
        /// Event kind and object type arrive as enums and the affected record as an int id.
        /// </summary>
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall)]
        void DBEvent([In] bbDBTransactionEvents lDBEvent, [In] bbDataObjConstants lObjectType, [In] int lRecordID);
    }

    /// <summary>
    /// Inherits IEnumerable so that foreach works. Add returns a new IBBDataObject rather than
    /// taking one.
    /// </summary>
    [ComImport, TypeLibType((short) 4288), Guid("CC164410-B663-11D4-A70B-00B0D0273C9F")]
    public interface IBBDataCollection : IEnumerable
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        IBBDataObject Add();
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsMember([In] int lRecordID);
        /// <summary>
        /// DispId -4 is the standard COM new-enum member. The custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator, and 'new' hides IEnumerable.GetEnumerator so foreach
        /// goes through this COM-backed method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(0x40), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// The index is marshaled as a VARIANT, so the boxed value's runtime type decides what the
        /// COM side receives.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object Index);

        [DispId(0x60030006)]
        IBBMetaField MetaField { [return: MarshalAs(UnmanagedType.Interface)][DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)] get; }
    }

    /// <summary>
    /// FilterObject exposes this collection's IBBDataFilter. FilterObjectChanged is write-only,
    /// with no getter to read the flag back.
    /// </summary>
    [ComImport, Guid("8FFD6168-12A7-4EEB-A33A-3D7167194C1C"), TypeLibType((short) 4288)]
    public interface IBBDataCollectionEx
    {
        [DispId(0x68030000)]
        IBBDataFilter FilterObject { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// IndexerName gives the indexer the property name ChildObject. The result comes back as a
        /// bare IDispatch object that callers must cast to a concrete interface.
        /// </summary>
        [IndexerName("ChildObject"), DispId(0x68030001)]
        object this[[In] int lChildID] { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(0x68030002)]
        bool FilterObjectChanged { [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }
    }

    /// <summary>
    /// Comparison values travel as VARIANTs (MarshalAs Struct), so any boxed .NET value is
    /// converted to the matching VARIANT type. Optional bool flags left out by a C# caller arrive
    /// as false.
    /// </summary>
    [ComImport, TypeLibType((short) 4304), Guid("7F2D8575-4C82-466F-9483-382EBA98419B")]
    public interface IBBDataFieldFilter
    {
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void Clear();

        [DispId(0x68030001)]
        EFieldFilterCriteriaOps LogicalOperator { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        /// <summary>
        /// Takes one value per call, so a list is supplied by calling it repeatedly.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void AddInClauseValue([In, MarshalAs(UnmanagedType.Struct)] object vValue);
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void SetIsNullCriteria();
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void SetIsNotNullCriteria();
        /// <summary>
        /// With bNotIn omitted (false) the non-negated form is requested.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        void SetInClauseCriteria([In, Optional] bool bNotIn);
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        void SetGreaterThanCriteria([In, MarshalAs(UnmanagedType.Struct)] object vValue, [In, Optional] bool bOrEqual);
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void SetEqualToCriteria([In, MarshalAs(UnmanagedType.Struct)] object vValue);
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLikeCriteria([In, MarshalAs(UnmanagedType.Struct)] object vValue, [In, Optional] bool bNotLike);
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall)]
        void SetNotEqualToCriteria([In, MarshalAs(UnmanagedType.Struct)] object vValue);
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLessThanCriteria([In, MarshalAs(UnmanagedType.Struct)] object vValue, [In, Optional] bool bOrEqual);
        /// <summary>
        /// Takes both bounds as separate VARIANTs, plus an optional negation flag.
        /// </summary>
        [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall)]
        void SetBetweenCriteria([In, MarshalAs(UnmanagedType.Struct)] object vValue1, [In, MarshalAs(UnmanagedType.Struct)] object vValue2, [In, Optional] bool bNotBetween);
    }

    /// <summary>
    /// WhereClause is read-only, while SortOrder can be both read and set.
    /// </summary>
    [ComImport, Guid("73717391-A73A-4C88-BA12-78325C9FAF87"), TypeLibType((short) 4288)]
    public interface IBBDataFilter
    {
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void Clear();

        [DispId(0x68030004)]
        bbSortOrders SortOrder { [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        [DispId(0x68030000)]
        string WhereClause { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
    }

    /// <summary>
    /// DispId 0 is the COM default member, so late-bound callers can index the object directly by
    /// an int field constant. Values move in and out as VARIANTs.
    /// </summary>
    [ComImport, TypeLibType((short) 4288), Guid("E5A4B18E-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBDataObject
    {
        [IndexerName("Fields"), DispId(0)]
        object this[[In] int lFieldConstant] { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
        /// <summary>
        /// bNonModal defaults to false, so QuickView() with no argument requests the modal form.
        /// </summary>
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall)]
        void QuickView([In] bool bNonModal = false);
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall)]
        void Validate();
        [TypeLibFunc(0x41), DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        [DispId(0x60030024), MethodImpl(MethodImplOptions.InternalCall)]
        void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// Begin, commit and rollback are three separate calls with no arguments, so the interface
        /// itself tracks which transaction is open.
        /// </summary>
        [DispId(0x60030027), MethodImpl(MethodImplOptions.InternalCall)]
        void BeginFieldsTransaction();
        [DispId(0x60030028), MethodImpl(MethodImplOptions.InternalCall)]
        void CommitFieldsTransaction();
        [DispId(0x60030029), MethodImpl(MethodImplOptions.InternalCall)]
        void RollbackFieldsTransaction();
    }

    /// <summary>
    /// Each cursor call returns nothing, so this interface reports no position or end-of-data
    /// state.
    /// </summary>
    [ComImport, Guid("E5A4B1C9-D001-11D3-90B5-00C04F37AA48"), TypeLibType((short) 4288)]
    public interface IBBDataObjectCursor
    {
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        void OpenCursor();
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseCursor();
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void MoveNext();
    }

    /// <summary>
    /// SQLAsyncComplete is a read-only int and SQLAsyncCancel takes no arguments.
    /// </summary>
    [ComImport, Guid("CA8D85A7-0F17-4937-9F4B-E2E7D845DFB6"), TypeLibType((short) 4288)]
    public interface IBBDataSetExtended
    {
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void SQLAsyncCancel();

        [DispId(0x68030000)]
        int SQLAsyncComplete { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        bool NextRecordset();
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void FillOutputParameters();

        /// <summary>
        /// Only one parameterized property can be the C# indexer for an int argument. ParameterType
        /// takes that role, and ParameterLen and ParameterValue are exposed as explicit get_/set_
        /// methods sharing their DispIds.
        /// </summary>
        [IndexerName("ParameterType"), DispId(0x60030004)]
        int this[[In] int l] { [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005), SpecialName]
        void set_ParameterLen([In] int l, [In] int __MIDL_0054);
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        int get_ParameterLen([In] int l);
        /// <summary>
        /// The parameter index here is a short, unlike the int used by ParameterType and
        /// ParameterLen, so callers must narrow it. The value is marshaled as a VARIANT.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_ParameterValue([In] short i, [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_0056);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        object get_ParameterValue([In] short i);

        /// <summary>
        /// Read-only BSTR.
        /// </summary>
        [DispId(0x60030007)]
        string FullyFormedSQL { [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }
    }

    /// <summary>
    /// Sort fields are identified by the same int field constants used by the data object's Fields
    /// indexer.
    /// </summary>
    [ComImport, Guid("2D31372E-A8C7-4A45-82DA-4359A27D6C63"), TypeLibType((short) 4304)]
    public interface IBBDataSortObject
    {
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        bool SortFieldExists([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        bbSortOrders CurrentSortOrder([In] int lFieldConstant);
        /// <summary>
        /// The sort order defaults to bbSortOrders.Ascending, so AddSortField(f) adds field f in
        /// ascending order.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void AddSortField([In] int lFieldConstant, [In] bbSortOrders lSortOrder = bbSortOrders.Ascending);
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveSortField([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void UpdateSortOrder([In] int lFieldConstant, [In] bbSortOrders lSortOrder = bbSortOrders.Ascending);
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        void Clear();
    }
}
