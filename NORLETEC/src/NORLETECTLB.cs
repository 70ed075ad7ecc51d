/*
 * Declares managed views of COM interfaces so that .NET code can call objects implemented outside
 * the runtime. Each interface is matched to its COM counterpart by its Guid attribute and each
 * member by its DispId. None of these types holds state or logic: every member is marked
 * InternalCall, so a call is forwarded through the runtime's COM wrapper to the underlying object.
 * For ComImport interfaces the declaration order of members fixes their vtable slots, so members
 * must not be reordered, added or removed within an interface.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Exposes a single read-only member returned as a late-bound IDispatch object, so callers get
    /// a plain object and must bind its members at run time.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10c0), Guid("4259784D-1E34-4C76-AFD9-70098E0980A6")]
    public interface IBBSBDeterminationTableEx
    {
        [DispId(0x68020001)]
        object BoardTypes { [DispId(0x68020001), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
    }

    /// <summary>
    /// Every property here is write-only. The interface can set the cycle type and the cycle IDs
    /// but offers no way to read them back, so callers must keep their own copies of values they
    /// set.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10c0), Guid("F5C50ED9-BA88-4054-AC82-6BFA4B125C51")]
    public interface IBBSBGABillCodes
    {
        [DispId(0x68020000)]
        int BillingCycleType { [DispId(0x68020000), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x68020001)]
        int BillingCycleID { [DispId(0x68020001), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x68020002)]
        int FromBillingCycleID { [DispId(0x68020002), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x68020003)]
        int ToBillingCycleID { [DispId(0x68020003), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }

    /// <summary>
    /// Accessor pairs are declared as explicit get_/set_ methods marked SpecialName rather than as
    /// C# properties, because each setter takes its value by ref, which property syntax cannot
    /// express.
    /// </summary>
    [ComImport, Guid("19FC65CE-9D0D-4A43-B40C-C8B9EAB7E172"), TypeLibType((short) 0x10c0)]
    public interface IBBSBGenTransFormExtend
    {
        [DispId(0x68020003), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ShowRenameForm();
        /// <summary>
        /// The bool is passed by reference, so the caller must supply a variable rather than a
        /// literal, and the COM side may write back to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020003), SpecialName]
        void set_ShowRenameForm([In, Out] ref bool __MIDL_1484);
        [DispId(0x68020002), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ShowSaveAsForm();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68020002)]
        void set_ShowSaveAsForm([In, Out] ref bool __MIDL_1486);
        /// <summary>
        /// bModal defaults to false when omitted. The two ref arguments are optional and may be
        /// updated by the callee, and the bool result comes straight from the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020004)]
        bool ShowObjectForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020001)]
        bool get_DeleteOnly();
        [DispId(0x68020001), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_DeleteOnly([In, Out] ref bool __MIDL_1489);
        /// <summary>
        /// The setter and the getter that follows share DispId 0x68020000, which binds both to the
        /// same COM property even though the setter is declared first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020000), SpecialName]
        void set_DataObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_1492);
        [DispId(0x68020000), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_DataObject();
        /// <summary>
        /// bForPreview defaults to false, so a plain Generate() call runs with that flag cleared.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020005)]
        void Generate([In] bool bForPreview = false);
    }

    [ComImport, TypeLibType((short) 0x10c0), Guid("AFEA68D2-B883-47F8-8C8E-99514AF9E929"), ComConversionLoss]
    public interface IBBSBGenerateTransactionsExtend
    {
        /// <summary>
        /// Returns the filter value collection as an early-bound interface rather than IDispatch,
        /// so its members can be called without late binding.
        /// </summary>
        [DispId(0x68020000)]
        IBBFilterValueColAPI FilterValues { [DispId(0x68020000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// sDeniedMsg is optional and passed by reference as a BSTR. A caller that wants text back
        /// must pass a variable.
        /// </summary>
        [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeExecuted([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(0x60020002), MethodImpl(MethodImplOptions.InternalCall)]
        void CopyWizard([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oNewWizard);
        /// <summary>
        /// ProcessingOnly is set through an explicit by-ref method and has no getter on this
        /// interface, so its current value cannot be read here.
        /// </summary>
        [DispId(0x60020003), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_ProcessingOnly([In, Out] ref bool value);

        [DispId(0x60020004), TypeLibFunc(0x41), MethodImpl(MethodImplOptions.InternalCall)]
        void RunWithoutUI();

        [DispId(0x60020005)]
        bool OverrideSecurity { [TypeLibFunc(0x41), DispId(0x60020005), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// Unlike the write-only members above, FinAidAmountGenerated can be both read and written
        /// through the same DispId.
        /// </summary>
        [DispId(0x60020006)]
        double FinAidAmountGenerated { [DispId(0x60020006), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x60020006), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }

    [ComImport, Guid("0CB9D308-6713-466B-8829-B9381BBBCAB2"), TypeLibType((short) 0x10d0)]
    public interface IBBSBIndividualRecordEx
    {
        /// <summary>
        /// oStudent is passed by reference, so the COM side may replace it with a different object.
        /// Keep using the variable passed in, not an earlier copy of its value.
        /// </summary>
        [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall)]
        bool ConvertToStudent([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oStudent);
        [DispId(0x60020002), MethodImpl(MethodImplOptions.InternalCall)]
        bool FinishStudentConversion([In] int lNewEA7StudentsID);
    }

    [ComImport, TypeLibType((short) 0x10c0), Guid("E7FC72FE-8332-4AAA-A77A-6CE865957CC8")]
    public interface IBBSBPromoteStudents
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020000)]
        void ShowControlReport([In] bool bPreprocessing);
        /// <summary>
        /// Only bPreprocessing is required. The control report flag and the progress callback may
        /// be omitted.
        /// </summary>
        [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall)]
        void RunPromoteStudentWizard([In] bool bPreprocessing, [In, Optional] bool bShowControlReport, [In, Optional, MarshalAs(UnmanagedType.Interface)] IBBProcessCallback oProgressForm);
    }

    [ComImport, Guid("9737E4BB-7BBC-4831-882E-D3E9EE9C1CC4"), TypeLibType((short) 0x10d0)]
    public interface IBBSBStudentEx
    {
        [DispId(0x68020001)]
        object ResidenceLifeRecords { [DispId(0x68020001), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
    }

    [ComImport, TypeLibType((short) 0x10c0), Guid("49545597-9B7E-4420-B42F-097253DE2819")]
    public interface IBBSSMSelectStores
    {
        /// <summary>
        /// Stores comes back as an early-bound IBBTopCollection.
        /// </summary>
        [DispId(0x60020000)]
        IBBTopCollection Stores { [DispId(0x60020000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// The indexer is keyed by an int ID rather than by position. IndexerName gives it the name
        /// StoreSelected for languages that call it by name, and it is both read and written
        /// through one DispId.
        /// </summary>
        [DispId(0x60020001), IndexerName("StoreSelected")]
        bool this[[In] int lID] { [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }

    [ComImport, Guid("73B70C3F-4C1C-4319-874D-D1102CC7F281"), TypeLibType((short) 0x10c0)]
    public interface IBBSSMStore
    {
        /// <summary>
        /// lbbMetaConstant defaults to bbMetaObjects.bbmoSBSSMStore, so callers naming only a field
        /// constant get choices for that meta object. The result is late-bound.
        /// </summary>
        [DispId(0x60020000), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object FieldChoices([In] int lFieldConstant, [In] bbMetaObjects lbbMetaConstant = bbMetaObjects.bbmoSBSSMStore);
        [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall)]
        void ValidateConnection();
        /// <summary>
        /// All three arguments are passed by reference, so the COM side may replace any of them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020002)]
        void WriteStudent([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oStudent, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBStandardCollection oFilteredAddresses, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oWizardData);
        /// <summary>
        /// Begin, commit and rollback are separate calls. TransactionCount exposes a read-only
        /// count from the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020003)]
        void BeginTransaction();
        [DispId(0x60020004), MethodImpl(MethodImplOptions.InternalCall)]
        void CommitTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020005)]
        void RollbackTransaction();
        [DispId(0x60020006)]
        int TransactionCount { [DispId(0x60020006), MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// This getter is declared as a method because it takes parameters, and it is called as
        /// get_FilteredTransactions(...). lCustomerID defaults to 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020007), SpecialName]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_FilteredTransactions([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oWizardData, [In] int lCustomerID = 0);
        /// <summary>
        /// When omitted, lEA7RecordsID defaults to -1 and lRecordsProcessed to 0. lRecordsProcessed
        /// is passed by reference so the callee can report a count back through it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020008)]
        void ClearStudentBalances([In, Optional, DefaultParameterValue(-1)] int lEA7RecordsID, [In, Out, Optional, DefaultParameterValue(0)] ref int lRecordsProcessed, [In, Optional, MarshalAs(UnmanagedType.Interface)] IBBProcessCallback oProgressForm);
        [DispId(0x60020009), MethodImpl(MethodImplOptions.InternalCall)]
        void ClearStudentIDPrintDates();
        [DispId(0x6002000a), MethodImpl(MethodImplOptions.InternalCall)]
        void ClearFacultyIDPrintDates();
        [DispId(0x6002000b), MethodImpl(MethodImplOptions.InternalCall)]
        int NumberOfStudentsInStore();
        /// <summary>
        /// Only lSearchType is required. The name, customer number and extra-field arguments are
        /// optional, and the result is late-bound.
        /// </summary>
        [DispId(0x6002000c), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object Search([In] int lSearchType, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sLastName, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sFirstName, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sCustomerNo, [In, Optional] int lExtraField, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sExtraDetail);
        /// <summary>
        /// Takes the same print-for, sort and filter arguments as UpdateIDPrintDates below. Callers
        /// that print and then update dates should pass matching values to both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6002000d)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object PrintIDsDataSet([In] bool bForCount, [In] bool bForIDs, [In] EST_SBSSMPrintIDsFor lPrintFor, [In] EST_SBSSMPrintIDsSortBy lOrderBy, [In] ESBSSMPRINTIDSWIZARDFilterChoices lFilterChoice, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sFilterDetail, [In, Optional] bool bPrintAlreadyPrinted);
        [DispId(0x6002000e), MethodImpl(MethodImplOptions.InternalCall)]
        int PrintIDsFieldMapping([In] int lFieldConstant, [In] bbMetaObjects lbbMetaConstant, [In, Optional] int lOptionalFieldNum);
        [DispId(0x6002000f), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsDateField([In] int lFieldConstant, [In] bbMetaObjects lbbMetaConstant);
        [DispId(0x60020010), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateIDPrintDates([In] EST_SBSSMPrintIDsFor lPrintFor, [In] EST_SBSSMPrintIDsSortBy lOrderBy, [In] ESBSSMPRINTIDSWIZARDFilterChoices lFilterChoice, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sFilterDetail, [In, Optional] bool bPrintAlreadyPrinted);
        /// <summary>
        /// Like get_FilteredTransactions, this is a parameterised getter called as a method.
        /// lRecordID defaults to 0, and colTrans is passed by reference.
        /// </summary>
        [SpecialName, DispId(0x60020011), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_DetailFilteredTransactions([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oWizardData, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBStandardCollection colTrans, [In] int lRecordID = 0);
    }

    /// <summary>
    /// Both members take no arguments and return nothing, so any effect is visible only in the
    /// state of the COM object.
    /// </summary>
    [ComImport, Guid("FF3C941A-0AEE-4DB8-8F37-1E1D9CC558F1"), TypeLibType((short) 0x10c0)]
    public interface IBBSSMStoreConversion
    {
        [DispId(0x60020000), MethodImpl(MethodImplOptions.InternalCall)]
        void ConvertStoreIDs();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020001)]
        void UpdateMergedRecords();
    }
}
