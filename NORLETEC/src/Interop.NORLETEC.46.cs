/*
 * Declares managed views of COM dual interfaces so .NET code can call an external store helper, a
 * salutation builder, a scheduling-changes grid handler and schedule objects through
 * runtime-callable wrappers. Each interface carries ComImport and a fixed GUID, so casting a COM
 * object to one of them makes the runtime call QueryInterface for that GUID, and the cast fails if
 * the object does not support it. No member has a managed body: the runtime forwards every call to
 * the COM object. DispId values let the same members be reached through IDispatch late binding as
 * well as through the vtable. Session contexts, data objects and collections are usually passed by
 * reference, so the COM side can read them and also replace them.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

	/// <summary>
    /// IBBSSMStoreHelper
    /// </summary>
    [ComImport]
    [Guid("55A425DB-4C29-43CC-AED8-2ECA4E9DED1D")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IBBSSMStoreHelper
    {
        /// <summary>
        /// Early-bound calls on a dual ComImport interface are matched by vtable slot, not by name,
        /// so the declaration order in this interface must follow the COM definition. Moving,
        /// removing or inserting a member shifts every slot after it, and calls then land on the
        /// wrong COM method. InternalCall means the runtime routes the call to the wrapped object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809344)]
        void CloseDown();
        
        /// <summary>
        /// Takes a field constant together with a bbMetaObjects value. The result is marshaled as a
        /// raw IDispatch pointer and arrives typed only as object. Callers must cast it to a
        /// suitable interface or use late binding to work with it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object FieldChoices([In] int lFieldConstant, [In] bbMetaObjects lbbMetaConstant);
        
        /// <summary>
        /// Both arguments are [In][Out] interface references passed with ref, so the COM method
        /// receives a pointer to the caller's variable and may store a different object there. C#
        /// callers must pass assignable variables, and they should expect those variables to hold a
        /// different reference after the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809346)]
        void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent);
        
        /// <summary>
        /// C# can declare only one parameterized property per type, as an indexer, so IndexerName
        /// gives it the COM property name ReadOnly, and helper[fieldConstant] reads that property.
        /// The other parameterized property here, Required, cannot also be an indexer and is
        /// therefore exposed as the plain get_Required method.
        /// </summary>
        [IndexerName("ReadOnly")]
        [DispId(1610809347)]
        bool this[[In] int lFieldConstant] { [DispId(1610809347)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
        /// IBBSSMStoreHelper.Required
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        bool get_Required([In] int lFieldConstant);

		/// <summary>
        /// IBBSSMStoreHelper.ConnectToDB
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        void ConnectToDB();

		/// <summary>
        /// IBBSSMStoreHelper.WriteStudent
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void WriteStudent([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oStudent, [In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBStandardCollection oFilteredAddresses, [In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oWizardData);

		/// <summary>
        /// IBBSSMStoreHelper.BeginTransaction
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        void BeginTransaction();

		/// <summary>
        /// IBBSSMStoreHelper.CommitTransaction
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        void CommitTransaction();

		/// <summary>
        /// IBBSSMStoreHelper.RollbackTransaction
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        void RollbackTransaction();

		/// <summary>
        /// IBBSSMStoreHelper.TransactionCount
        /// </summary>
        [DispId(1610809354)]
        int TransactionCount { [DispId(1610809354)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
        /// IBBSSMStoreHelper.FilteredTransactions
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809355)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_FilteredTransactions([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oWizardData, [In] int lCustomerID = 0);

		/// <summary>
        /// IBBSSMStoreHelper.ClearStudentBalances
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        void ClearStudentBalances([In] [Optional] [DefaultParameterValue(-1)] int lEA7RecordsID, [In] [Out] [Optional] [DefaultParameterValue(0)] ref int lRecordsProcessed, [In] [Optional] [MarshalAs(UnmanagedType.Interface)] IBBProcessCallback oProgressForm);

		/// <summary>
        /// IBBSSMStoreHelper.ClearStudentIDPrintDates
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        void ClearStudentIDPrintDates();

		/// <summary>
        /// IBBSSMStoreHelper.ClearFacultyIDPrintDates
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        void ClearFacultyIDPrintDates();

		/// <summary>
        /// IBBSSMStoreHelper.NumberOfStudentsInStore
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        int NumberOfStudentsInStore();

		/// <summary>
        /// IBBSSMStoreHelper.Search
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object Search([In] int lSearchType, [In] [Optional] [MarshalAs(UnmanagedType.BStr)] string sLastName, [In] [Optional] [MarshalAs(UnmanagedType.BStr)] string sFirstName, [In] [Optional] [MarshalAs(UnmanagedType.BStr)] string sCustomerNo, [In] [Optional] int lExtraField, [In] [Optional] [MarshalAs(UnmanagedType.BStr)] string sExtraDetail);

		/// <summary>
        /// IBBSSMStoreHelper.PrintIDsDataSet
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object PrintIDsDataSet([In] bool bForCount, [In] bool bForIDs, [In] EST_SBSSMPrintIDsFor lPrintFor, [In] EST_SBSSMPrintIDsSortBy lOrderBy, [In] ESBSSMPRINTIDSWIZARDFilterChoices lFilterChoice, [In] [Optional] [MarshalAs(UnmanagedType.BStr)] string sFilterDetail, [In] [Optional] bool bPrintAlreadyPrinted);

		/// <summary>
        /// IBBSSMStoreHelper.PrintIDsFieldMapping
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        int PrintIDsFieldMapping([In] int lFieldConstant, [In] bbMetaObjects lbbMetaConstant, [In] [Optional] int lOptionalFieldNum);

		/// <summary>
        /// IBBSSMStoreHelper.IsDateField
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        bool IsDateField([In] int lFieldConstant, [In] bbMetaObjects lbbMetaConstant);

		/// <summary>
        /// IBBSSMStoreHelper.UpdateIDPrintDates
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        void UpdateIDPrintDates([In] EST_SBSSMPrintIDsFor lPrintFor, [In] EST_SBSSMPrintIDsSortBy lOrderBy, [In] ESBSSMPRINTIDSWIZARDFilterChoices lFilterChoice, [In] [Optional] [MarshalAs(UnmanagedType.BStr)] string sFilterDetail, [In] [Optional] bool bPrintAlreadyPrinted);

		/// <summary>
        /// IBBSSMStoreHelper.BuildOpenRowSetQuery
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809365)]
        [TypeLibFunc(((short)(64)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuildOpenRowSetQuery([In] [MarshalAs(UnmanagedType.BStr)] string sSQL);

		/// <summary>
        /// IBBSSMStoreHelper.BuildOpenRowSetTable
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        [TypeLibFunc(((short)(64)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuildOpenRowSetTable([In] [MarshalAs(UnmanagedType.BStr)] string sTableName);

		/// <summary>
        /// IBBSSMStoreHelper.DetailFilteredTransactions
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_DetailFilteredTransactions([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oWizardData, [In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBStandardCollection colTrans, [In] int lRecordID = 0);

		/// <summary>
        /// IBBSSMStoreHelper.RMSDirectConnectionString
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        [TypeLibFunc(((short)(64)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        string RMSDirectConnectionString();
    }
    
	/// <summary>
    /// IBBSalutationProvider
    /// </summary>
    [ComImport]
    [Guid("5E23A576-2770-49E6-A395-F75025A25B43")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IBBSalutationProvider
    {
        /// <summary>
        /// The only member of this interface. It receives a record by reference, and the COM side
        /// may replace that reference. The returned BSTR is converted into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809344)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuildSalutationForRecord([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oExampleRecord);
    }
    
	/// <summary>
    /// IBBSchedChangeGridHdlrEx
    /// </summary>
    [ComImport]
    [Guid("D137FFF7-BD47-485D-9AC3-D760E800DCC0")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IBBSchedChangeGridHdlrEx
    {
        /// <summary>
        /// The grid, the form to centre on and the two combo boxes are passed as untyped IDispatch
        /// objects, so the compiler does not check their types. A C# caller may omit the [Optional]
        /// arguments. When it does, the bool parameters arrive as false and the object parameters
        /// arrive as Type.Missing, which marshals as a missing VARIANT argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oSchedulingChangesGrid, [In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBDataCollection oSchedulingChanges, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In] [Optional] bool bViewOnly, [In] [Optional] bool bAllowMultiSelect, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oFilterCombo, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oClassesCombo);

		/// <summary>
        /// IBBSchedChangeGridHdlrEx.SetComboProperties
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        void SetComboProperties([In] int lStudentID, [In] int lSchoolID, [In] int lYearID, [In] int lSessionID);
    }
    
	/// <summary>
    /// IBBSchedule
    /// </summary>
    [ComImport]
    [Guid("B3D2209F-A3E2-4F6A-A387-BF4B7916C064")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IBBSchedule
    {
        /// <summary>
        /// The value is marshaled as a VARIANT (UnmanagedType.Struct on object), so the getter can
        /// return any boxed type and the setter accepts any value that converts to a VARIANT. The
        /// COM side decides which types each EScheduleFields constant accepts.
        /// </summary>
        [IndexerName("Fields")]
        [DispId(1745027128)]
        object this[[In] EScheduleFields lFieldConstant] { [DispId(1745027128)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(1745027128)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.Struct)] set; }

		/// <summary>
        /// IBBSchedule.Init
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent, [In] bool bInitFields = true, [In] bool bRequireNumItems = false, [In] bool bValidateDateOrder = false, [In] bool bValidateFullyDistributed = false, [In] bool bForAmount = false, [In] [MarshalAs(UnmanagedType.BStr)] string sNumItemsFieldDesc = "Number of items");

		/// <summary>
        /// IBBSchedule.CloseDown
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        void CloseDown();
        
        /// <summary>
        /// A read-only property that returns the details collection as an IBBScheduleDetails
        /// interface. The wrapper handles that interface like any other ComImport type, so using it
        /// on the returned object again depends on the COM object supporting its GUID.
        /// </summary>
        [DispId(1745027077)]
        IBBScheduleDetails ScheduleDetails { [DispId(1745027077)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

		/// <summary>
        /// IBBSchedule.UpdateScheduleDetails
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809434)]
        void UpdateScheduleDetails();

		/// <summary>
        /// IBBSchedule.GetNextPaymentDate
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809436)]
        DateTime GetNextPaymentDate([In] DateTime StartDate, [In] bool bCheckOccurrence, [In] [Out] [Optional] ref int lSpecificDay1, [In] [Out] [Optional] ref int lSpecificDay2);

		/// <summary>
        /// IBBSchedule.GetScheduleString
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809438)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetScheduleString();

		/// <summary>
        /// IBBSchedule.StaticEntryField
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        int get_StaticEntryField([In] EScheduleFields lFieldConstant);

        /// <summary>
        /// Shares a DispId with get_StaticEntryField because the two methods are the read and write
        /// accessors of one indexed COM property. C# cannot declare named indexed properties, so
        /// the property is split into two methods. Keep the pair adjacent and in this order so that
        /// their vtable slots stay aligned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        void set_StaticEntryField([In] EScheduleFields lFieldConstant, [In] int lValue);

		/// <summary>
        /// IBBSchedule.Save
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027082)]
        void Save();

		/// <summary>
        /// IBBSchedule.Load
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        void Load([In] int lParentID);

		/// <summary>
        /// IBBSchedule.Delete
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        void Delete();

		/// <summary>
        /// IBBSchedule.GetFrequencyDate
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809433)]
        DateTime GetFrequencyDate([In] EST_ScheduleFrequency Frequency, [In] DateTime StartDate, [In] [Optional] [DefaultParameterValue(0)] int lStep, [In] [Optional] [DefaultParameterValue(0)] int lDay, [In] [Optional] [DefaultParameterValue((EST_APScheduleDayOfWeek)0)] EST_APScheduleDayOfWeek lDayOfWeek, [In] [Optional] [DefaultParameterValue((EST_WeekOrdinals)0)] EST_WeekOrdinals lWeekToUse, [In] [Optional] [DefaultParameterValue((EST_Months)0)] EST_Months lMonth, [In] [Optional] [DefaultParameterValue(1)] int lSpecificDay1, [In] [Optional] [DefaultParameterValue(15)] int lSpecificDay2, [In] [Optional] EST_APScheduleMonthlyMethod lMonthlyMethod);

		/// <summary>
        /// IBBSchedule.DistributeEvenly
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809435)]
        void DistributeEvenly([In] [MarshalAs(UnmanagedType.Currency)] decimal cTotalAmount);
        
        /// <summary>
        /// The value is marshaled as COM CURRENCY, a 64-bit integer scaled by 10,000. It therefore
        /// keeps only four decimal places and covers roughly ±922 trillion, and a decimal outside
        /// that range cannot be passed. DistributeEvenly takes its total in the same
        /// representation.
        /// </summary>
        [DispId(1745027075)]
        decimal TotalAmount { [DispId(1745027075)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Currency)] get; [DispId(1745027075)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.Currency)] set; }

		/// <summary>
        /// IBBSchedule.UpdateScheduleDetailDates
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        void UpdateScheduleDetailDates();
        
        /// <summary>
        /// This property has a setter only, so managed code can change the flag but can never read
        /// it back. Any caller that needs the current value has to track it separately.
        /// </summary>
        [DispId(1745027167)]
        bool SkipUpdateDetails { [DispId(1745027167)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }
    
	/// <summary>
    /// IBBScheduleAPI
    /// </summary>
    [ComImport]
    [Guid("A88B8B42-CB3A-4C4E-B1F6-24B122E51B93")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IBBScheduleAPI
    {
        /// <summary>
        /// Declares the same Fields property, with the same DispId, as IBBSchedule, so late-bound
        /// calls reach the same COM member. This is still a separate interface with its own GUID
        /// and its own vtable order. Casting to it needs the object to answer QueryInterface for
        /// that GUID, and early-bound calls through it cannot be exchanged with calls through
        /// IBBSchedule.
        /// </summary>
        [IndexerName("Fields")]
        [DispId(1745027128)]
        object this[[In] EScheduleFields lFieldConstant] { [DispId(1745027128)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(1745027128)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.Struct)] set; }
        
        /// <summary>
        /// This interface declares no Init, CloseDown, Save, Load or Delete, and no TotalAmount,
        /// DistributeEvenly or GetFrequencyDate. Code that holds only this view can read and edit
        /// fields and details but must go through IBBSchedule for those other operations.
        /// </summary>
        [DispId(1745027077)]
        IBBScheduleDetails ScheduleDetails { [DispId(1745027077)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

		/// <summary>
        /// IBBScheduleAPI.UpdateScheduleDetails
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809434)]
        void UpdateScheduleDetails();

		/// <summary>
        /// IBBScheduleAPI.GetNextPaymentDate
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809436)]
        DateTime GetNextPaymentDate([In] DateTime StartDate, [In] bool bCheckOccurrence, [In] [Out] [Optional] ref int lSpecificDay1, [In] [Out] [Optional] ref int lSpecificDay2);

		/// <summary>
        /// IBBScheduleAPI.GetScheduleString
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809438)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetScheduleString();

		/// <summary>
        /// IBBScheduleAPI.StaticEntryField
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        int get_StaticEntryField([In] EScheduleFields lFieldConstant);

        /// <summary>
        /// This is the last slot in the interface, and, as with the IBBSchedule pair, it shares its
        /// DispId with get_StaticEntryField above. A new member belongs after it only if the COM
        /// interface adds it in that same position. Placing it anywhere else would shift the vtable
        /// slots that existing calls rely on.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        void set_StaticEntryField([In] EScheduleFields lFieldConstant, [In] int lValue);
    }
}
