namespace NORLETEC {
    using System;
    
    
    /// <summary>
    /// This structure is used in passing information in and out of the add transaction engine. It holds settings as well as the
    ///  information necessary for adding a transaction with five outgoing DT tax amounts. 
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4B4D3095-B71A-49F7-8A89-C26236315546")]
    [System.Runtime.InteropServices.StructLayoutAttribute(System.Runtime.InteropServices.LayoutKind.Sequential, Pack=8)]
    public struct TY_ARSB_AddTransactions {
        
        /// <summary>
        /// Set by employee to QP_TRUE to indicate this item is to be added to the AR7 System. The AR7 add will return this value 
        /// to QP_FALSE.
        /// </summary>
        public short bInclude;
        
        /// <summary>
        /// Client name (Name)
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sClientName;
        
        /// <summary>
        /// Client identifier, marshaled as a BSTR like the other string fields. The struct uses
        /// sequential layout with Pack=8, so the unmanaged side reads each member by its declared
        /// position and alignment. Moving, removing or retyping this field, or any field around it,
        /// shifts the offsets of everything after it. That includes the Currency amounts and the
        /// trailing double quantity. The add transaction engine would then read or write the wrong
        /// memory for bValid, sErrMsg, curAmount, curTaxAmount and dQuantity.
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sClientID;
        
        /// <summary>
        /// ClientSSN (not Current)
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sSSN;
        
        /// <summary>
        /// Clienttype (not current)
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sClientType;
        
        /// <summary>
        /// ARSummaryAccount (not Current)
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sClientARSummaryAccount;
        
        /// <summary>
        /// AR7ClientsId (not Current)
        /// </summary>
        public int lAR7ClientsID;
        
        /// <summary>
        /// TransactionsID is currently set to QPARNotSet by employee.
        /// </summary>
        public int lTransactionsID;
        
        /// <summary>
        /// If this transaction is Valid for posting, this value is set to QP_TRUE else QP_FALSE
        /// </summary>
        public short bValid;
        
        /// <summary>
        /// If there is an error, this string will be returned containing the error.
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sErrMsg;
        
        /// <summary>
        /// The AR7 Currency Amount assigned for the transaction to post.
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Currency)]
        public decimal curAmount;
        
        /// <summary>
        /// TaxTransactionsID is currently set to QPARNotSet by employee.
        /// </summary>
        public int lTaxTransactionsID;
        
        /// <summary>
        /// The AR7 Currency Tax Amount assigned for the transaction to post.
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Currency)]
        public decimal curTaxAmount;
        
        /// <summary>
        /// Quantity assigned to the transaction to post.
        /// </summary>
        public double dQuantity;
    }
    
    
    /// <summary>
    /// This structure is used to make generic Process_OnPage routines more versitile. 
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("1181025E-0394-48FF-BA67-3C23035697E2")]
    [System.Runtime.InteropServices.StructLayoutAttribute(System.Runtime.InteropServices.LayoutKind.Sequential, Pack=4)]
    public struct TY_ProcessPageItem {
        
        /// <summary>
        /// Description of cell (used in case of invalid value).
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sDescription;
        
        /// <summary>
        /// Icon of cell.
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sIcon;
        
        /// <summary>
        /// Qualifying name of cell.
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public string sLabel;
        
        /// <summary>
        /// Tag for special parsing outside of gnernic code.
        /// </summary>
        public int lTag;
    }
    
    /// <summary>
    /// The possible filter types to show allowing for greater flexibility.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("7B200D65-0828-11D5-9350-00C04F231689")]
    public enum TopViewFilter_AcctCodes {
        
        /// <summary>
        /// Show All Account codes
        /// </summary>
        tvf_AcctCodes_All = 1,
        
        /// <summary>
        /// Set a custom where clause using the svCustomWhereClause.
        /// </summary>
        tvf_AcctCodes_CustomWhereClause = 2,
        
        /// <summary>
        /// Use a FilterObject to display or filter the Account codes.
        /// </summary>
        tvf_AcctCodes_UseFilterObject = 4,
    }
    
    /// <summary>
    /// The possible filter types to show allowing for greater flexibility.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FF78E9F1-253D-11D5-92DF-00C04F648983")]
    public enum TopViewFilter_Check {
        
        /// <summary>
        /// Show All Checks
        /// </summary>
        tvf_Check_All = 1,
        
        /// <summary>
        /// Set a custom where clause using the svCustomWhereClause.
        /// </summary>
        tvf_Check_CustomWhereClause = 2,
        
        /// <summary>
        /// Show all checks of a certain Check Type. See Constraint for Check_Key_CheckType
        /// </summary>
        tvf_Check_CheckType = 4,
    }
    
    /// <summary>
    /// The possible filter types to show allowing for greater flexibility.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("859278A7-26F1-4D7B-833D-14A32B0A5C76")]
    public enum TopViewFilter_Dashboard {
        
        /// <summary>
        /// Show All Dashboard items
        /// </summary>
        tvf_Dashboard_All = 1,
        
        /// <summary>
        /// Use a FilterObject to display or filter the dashboard.
        /// </summary>
        tvf_Dashboard_UseFilterObject = 2,
    }
    
    /// <summary>
    /// The possible filter types to show allowing for greater flexibility.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("3B7C2164-4335-47FD-B60D-B590BFB10D3A")]
    public enum TopViewFilter_PANEL {
        
        /// <summary>
        /// Show all Panel items
        /// </summary>
        tvf_PANEL_All = 1,
        
        /// <summary>
        /// Use a FilterObject to display or filter the PANEL.
        /// </summary>
        tvf_panel_UseFilterObject = 2,
    }
    
    /// <summary>
    /// These are the dynamic references for the AP transaction activity tab preferences.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("69028F0A-5483-43CC-91EA-24071771A5BE")]
    public enum TransactionActivityPrefs {
        
        /// <summary>
        /// The current default date to utilized within the Transaction Activity tab.
        /// </summary>
        TransactionActDefDate = 1,
        
        /// <summary>
        /// The current default transaction types to display within the Transaction Activity Grid.
        /// (String value)
        /// </summary>
        TransactionActTranType = 2,
        
        /// <summary>
        /// The current default post status types to display within the Transaction Activity Grid.
        /// (String value)
        /// </summary>
        TransactionActPostStatus = 3,
        
        /// <summary>
        /// The current default post date to utilized within the Transaction Activity Grid.
        /// </summary>
        TransactionActPostDate = 4,
        
        /// <summary>
        /// The current default rev post date to utilized within the Transaction Activity Grid.
        /// </summary>
        TransactionActRevPostDate = 5,
    }
    
    /// <summary>
    /// These are the dynamic references for the vendor activity tab preferences.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("58BD4E8F-8AD8-4C7A-BBD4-6BCBB69E2F78")]
    public enum VendorActivityPrefs {
        
        /// <summary>
        /// vendor activity should display deleted records.
        /// </summary>
        VendorActShowDeleted = 1,
        
        /// <summary>
        /// The default date to display in the vendor activity transactions.
        /// </summary>
        VendorActDefaultDate = 2,
    }
    
    /// <summary>
    /// These are the keys utilized by the vendor page model
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("33178509-FAD2-4A15-AFCF-7BC11FAFE973")]
    public enum VendorPrefs {
        
        /// <summary>
        /// Whether the app prefs call for populating a tab with data, when selected.
        /// </summary>
        VendorCheckTabForData = 1,
        
        /// <summary>
        /// The default vendor tab that appears when opened
        /// </summary>
        VendorDefaultTab = 2,
        
        /// <summary>
        /// Whether or not the app prefs call for showing a save info dialog
        /// </summary>
        VendorShowSaveDialog = 3,
    }
    
    /// <summary>
    /// These are the dynamic references for the vendor summary tab preferences.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6EFFE18D-9E61-467A-BA16-3A41141CA83E")]
    public enum VendorSumPrefs {
        
        /// <summary>
        /// The first default range for 1099 dates in vendor summary.
        /// </summary>
        VendorSumDef1099Dates = 1,
        
        /// <summary>
        /// The second default range for 1099 dates in vendor summary.
        /// </summary>
        VendorSumDef1099DatesYear2 = 2,
        
        /// <summary>
        /// The first default fiscal year for transactions.
        /// </summary>
        VendorSumDefFiscalPerYear1 = 3,
        
        /// <summary>
        /// The first default fiscal period for transactions.
        /// </summary>
        VendorSumDefFiscalPerPeriod1 = 4,
        
        /// <summary>
        /// The second default fiscal year for transactions.
        /// </summary>
        VendorSumDefFiscalPerYear2 = 5,
        
        /// <summary>
        /// The second default fiscal period for transactions.
        /// </summary>
        VendorSumDefFiscalPerPeriod2 = 6,
        
        /// <summary>
        /// The beginning date of the first default fiscal year for transactions.
        /// </summary>
        VendorSumDefFiscalYear1 = 7,
        
        /// <summary>
        /// The beginning date of the second default fiscal year for transactions.
        /// </summary>
        VendorSumDefFiscalYear2 = 8,
        
        /// <summary>
        /// The first calendar year for transactions.
        /// </summary>
        VendorSumDefCalYear1 = 9,
        
        /// <summary>
        /// The second calendar year for transactions.
        /// </summary>
        VendorSumDefCalYear2 = 10,
        
        /// <summary>
        /// The beginning date of the first period for transactions.
        /// </summary>
        VendorSumDefDateFrom1 = 11,
        
        /// <summary>
        /// The ending date of the first period for transactions.
        /// </summary>
        VendorSumDefDateTo1 = 12,
        
        /// <summary>
        /// The beginning date of the second period for transactions.
        /// </summary>
        VendorSumDefDateFrom2 = 13,
        
        /// <summary>
        /// The ending date of the second period for transactions.
        /// </summary>
        VendorSumDefDateTo2 = 14,
    }
    
    /// <summary>
    /// What tabs are available on the Vendor Page. If you wish to use a diffrent display order, please adjust
    ///  VendorTabIndex.
    ///  
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("75CF95AB-F64A-4922-8BF4-86650A362FFA")]
    public enum VendorTabBits {
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_Vendor
        /// </summary>
        VendorTab_Vendor = 1,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_Activity
        /// </summary>
        VendorTab_Activity = 2,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_Recurring
        /// </summary>
        VendorTab_Recurring = 4,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_PurchaseOrders
        /// </summary>
        VendorTab_PurchaseOrders = 8,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_Addresses
        /// </summary>
        VendorTab_Addresses = 16,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_BankInfo
        /// </summary>
        VendorTab_BankInfo = 32,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_Distributions
        /// </summary>
        VendorTab_Distributions = 64,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_Attributes
        /// </summary>
        VendorTab_Attributes = 128,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_Notes
        /// </summary>
        VendorTab_Notes = 256,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_History
        /// </summary>
        VendorTab_History = 512,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_Media
        /// </summary>
        VendorTab_Media = 1024,
        
        /// <summary>
        /// The Vendor Page Tab ID VendorTab_Actions
        /// </summary>
        VendorTab_Actions = 2048,
    }
    
    /// <summary>
    /// These are the dynamic references for the visual chart of organization tab Preferences.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("8BB04FE9-FB99-4EC4-B692-6E570FC14274")]
    public enum VisualChartOrgPrefs {
        
        /// <summary>
        /// Stores the path to the template folder which has all the templates stored.
        /// </summary>
        vcoSyncChartTemplate = 1,
        
        /// <summary>
        /// Holds the name of the default template to use to display.
        /// </summary>
        vcoDefaultTemplate = 2,
        
        /// <summary>
        /// Tell the Visual Chart whether they would like to see a warning message before they excute a drill down.
        /// </summary>
        vcoChildWarningMsg = 3,
        
        /// <summary>
        /// Controls the default view starting point on the visual chart of organization (organization, facility, or department).
        /// </summary>
        vcoDefaultView = 4,
    }
    
    /// <summary>
    /// Add Time Form Component
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("109A67B7-762B-422C-B1A0-B12140013034")]
    public interface _CAddTrackForm {
        
        /// <summary>
        /// Initialize the Form the session context object. This is required for the form to initialize properly.
        /// </summary>
        /// <param name="oSC">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        void Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSC);
        
        /// <summary>
        /// Employee to load allocations for.
        /// </summary>
        /// <param name="__MIDL_4655">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        void set_Employee([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject __MIDL_4655);
        
        /// <summary>
        /// Employee to load allocations for.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IBBDataObject get_Employee();
        
        /// <summary>
        /// Shows the form either modal or modeless.
        /// </summary>
        /// <param name="oFormToCenterOn">[in][out][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        void ShowForm([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        
        /// <summary>
        /// CloseDown
        ///  Terminate the classes utilized by the form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        void CloseDown();
    }
    
    /// <summary>
    /// CalcHelper Object
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("41A654FE-46CF-4D8A-8B3F-B144FD9B3201")]
    public interface _CCalculate {
        
        /// <summary>
        /// Initialize the CalcHelper Object
        /// </summary>
        /// <param name="oSessionContext">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        void Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        
        /// <summary>
        /// CloseDown the server
        ///  This should be the same as terminate and is used to clear up memory at the end of your session.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        void CloseDown();
        
        /// <summary>
        /// This object calculates the transaction data objects. Must pass the month and employee id
        ///  in the data object in it before calling this function.
        /// </summary>
        /// <param name="oCalculation">[in]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        void CalculateHistoric([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBDataObject oCalculation);
        
        /// <summary>
        /// This object calculates the transaction data objects. Must pass the employee id
        ///  in the data object in it before calling this function. The DataObject will be returned.
        /// </summary>
        /// <param name="oCalculation">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        void Calculate([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject oCalculation);
        
        /// <summary>
        /// This function re-loads the EmployeePaytype class from the database.
        /// </summary>
        /// <param name="lEmployeeID">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809458)]
        void LoadEmployeePaytype([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int lEmployeeID);
        
        /// <summary>
        /// Returns the portion of the comp types using the schedule id of an employee.
        /// </summary>
        /// <param name="lScheduleID">[in]</param>
        /// <param name="strYear">[in][out]</param>
        /// <param name="dSchHrs">[in][out][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809459)]
        int GetSchedulePeriods(
                    [System.Runtime.InteropServices.In] int lScheduleID, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string strYear, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref double dSchHrs);
        
        /// <summary>
        /// Method is used to process the PY_Config.CompTypeFilter and PY_Config.OrgCompTypeFilter and return the comp type filter text.
        /// </summary>
        /// <param name="oSC">[in][out]</param>
        /// <param name="oFilters">[in][out]</param>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809461)]
        string ProcessPYConfigCompTypeFilter(
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSC, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFilters);
        
        /// <summary>
        /// Returns the Organization Comp Type Id.
        /// </summary>
        /// <param name="lComptypeId">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809464)]
        int GetOrgCompTypeID([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int lComptypeId);
        
        /// <summary>
        /// This object calculates the transaction data objects using just the employee ID.
        /// </summary>
        /// <param name="lEmployeeID">[in]</param>
        /// <param name="sStartDate">[in][string]</param>
        /// <param name="sEndDate">[in][string]</param>
        /// <param name="lBankID">[in][optional]</param>
        /// <param name="bSeparatePayment">[in][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809487)]
        void APICalculate(
                    [System.Runtime.InteropServices.In] int lEmployeeID, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sStartDate, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sEndDate, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] int lBankID, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] bool bSeparatePayment);
    }
    
    /// <summary>
    /// CompTypeHelper DataObject
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("E48B6AD6-B70C-4047-A437-5170D1BE9135")]
    public interface _CCompTypeHelper {
        
        /// <summary>
        /// For a ComImport interface the runtime maps each declared method to a vtable slot by its
        /// order in the declaration, not by name. This declaration holds the first of three slots
        /// that precede Validate, so it must stay first and keep its signature shape. Deleting or
        /// reordering it makes calls to Validate land on a different slot of the COM object. The
        /// TypeLibFunc value 1 marks the function as restricted, so it is not exposed to late-bound
        /// callers. PreserveSig means a failing HRESULT here would not be turned into an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        void Missing7();
        
        /// <summary>
        /// Second of the three leading slots, matching DispId 1610743809. It keeps Validate at its
        /// vtable position, so it must stay between the other two declarations.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        void Missing8();
        
        /// <summary>
        /// Third leading slot, matching DispId 1610743810. Validate's vtable position depends on
        /// all three of these declarations being kept in this order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        void Missing9();
        
        /// <summary>
        /// Validates the entry, and all data. If there are errors, a diaogue will be shown
        ///  which can be canceled by the user.
        /// </summary>
        /// <param name="Cancel">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        void Validate([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool Cancel);
    }
    
    /// <summary>
    /// ExtCompInit
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("4C55ABE2-EDE9-4698-93E6-DCA84631552B")]
    [System.Runtime.InteropServices.ComConversionLossAttribute()]
    public interface _CDistForm {
        
        /// <summary>
        /// Server side - pass through.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IBBPermissionInfo get_PermissionInfo();
        
        /// <summary>
        /// Server side - pass through.
        /// </summary>
        /// <param name="__MIDL_4810">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        void set_PermissionInfo([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBPermissionInfo __MIDL_4810);
        
        /// <summary>
        /// Initialize the external component with the session context, data, and moveserver objects.
        /// </summary>
        /// <param name="oSC">[in]</param>
        /// <param name="oData">[in][out]</param>
        /// <param name="oMoveServer">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        void Init(
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBSessionContext oSC, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject oData, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        
        /// <summary>
        /// Close down all objects used within the form, also used to clear security.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        void CloseDown();
        
        /// <summary>
        /// Main entry point to show the external component. The oFormToCenterOn parameter must be
        ///  an mshtml object.
        /// </summary>
        /// <param name="oFormToCenterOn">[in][out]</param>
        /// <param name="bModal">[in][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        void ShowForm(
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormToCenterOn, 
                    [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true)] bool bModal);
    }
    
    /// <summary>
    /// Employee Assignments Form Component
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("1078D099-1C8E-4FDC-870D-73C1EF52591D")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    public interface _CEmpAssignmentsForm {
        
        /// <summary>
        /// Same slot layout as the other form interfaces in this file. The three restricted
        /// declarations reserve the first vtable positions of this interface. CloseDown, Init,
        /// ShowForm and ShowFormOKCancel are reached through the positions that follow them.
        /// Removing or reordering any of the three would send each later call to the wrong method
        /// on the COM object. The attribute order differs from _CCompTypeHelper, but only
        /// declaration order affects the layout.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        void Missing7();
        
        /// <summary>
        /// Second reserved slot, matching DispId 1610743809. It must stay in place so the methods
        /// below keep their positions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        void Missing8();
        
        /// <summary>
        /// Third reserved slot, matching DispId 1610743810. CloseDown follows directly after it, so
        /// it is the first callable slot after these three.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        void Missing9();
        
        /// <summary>
        /// Closes down all objects used within the assignments form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        void CloseDown();
        
        /// <summary>
        /// Initialize the Assignments Form
        /// </summary>
        /// <param name="oSC">[in]</param>
        /// <param name="oEmployee">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        void Init(
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBSessionContext oSC, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject oEmployee);
        
        /// <summary>
        /// Show the assignments form. If you are opening the form Modal (bModal = true), you should
        ///  pass an mshtml intrinsic object to the oFormToCenterOn. If you are changing all records
        ///  for an activity, you should pass false to bDoNotCloseDataObject. Pass an optional
        ///  moveserver object that keeps track of the master detail items.
        /// </summary>
        /// <param name="bModal">[in][optional][DefaultValue(false)]</param>
        /// <param name="oFormToCenterOn">[in][out][optional]</param>
        /// <param name="bDoNotCloseDataObject">[in][optional]</param>
        /// <param name="oMoveServer">[in][out][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        void ShowForm(
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false)] bool bModal, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormToCenterOn, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] bool bDoNotCloseDataObject, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        
        /// <summary>
        /// Show the assignments form and returns TRUE if user hits OK or FALSE if they cancel.
        /// You should pass an mshtml intrinsic object to the oFormToCenter On.
        /// </summary>
        /// <param name="oFormToCenterOn">[in][out][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        bool ShowFormOKCancel([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }
    
    /// <summary>
    /// This is the child Add Attednace Form Component
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("7445C2C1-E7C4-417A-8FBE-CC0C93609CE0")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    public interface _CEmpAttData {
        
        /// <summary>
        /// Initialize the Employee Attendance Data Object
        /// </summary>
        /// <param name="oSC">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        void Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSC);
        
        /// <summary>
        /// Close Down the Employee attendance Data Object
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        void CloseDown();
        
        /// <summary>
        /// Clear the filters for the attendance form
        /// This should be called before each transaction request.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        void ClearFilters();
    }
    
    /// <summary>
    /// AddAttendance Filter Form
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("7F3D1FAF-E368-4635-A1F6-35D9B8E8DC13")]
    public interface _CEmpAttFilterForm {
        
        /// <summary>
        /// Initialize the Filter form, utilized for either pay period or range of dates.
        /// </summary>
        /// <param name="oSC">[in][out]</param>
        /// <param name="lFilterType">[in]</param>
        /// <param name="oDataObj">[in][out][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        void Init(
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSC, 
                    [System.Runtime.InteropServices.In] EPY7EmpAttendanceFilterType lFilterType, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject oDataObj);
        
        /// <summary>
        /// Utilized to close down all open items within the form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        void CloseDown();
        
        /// <summary>
        /// Show the filter form so the user retrieves the attendance transactions summary.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        bool ShowForm();
    }
    
    /// <summary>
    /// This is the child Add Attednace Form Component
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("05632D3F-1200-4C41-8DE2-86371BB96FD1")]
    public interface _CEmpAtvData {
        
        /// <summary>
        /// Initialize the Employee Activity Data Object
        /// </summary>
        /// <param name="oSC">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        void Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSC);
        
        /// <summary>
        /// Close Down the Employee Activity Data Object
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void CloseDown();
        
        /// <summary>
        /// Clear the filters for the activity form
        /// This should be called before each transaction request.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        void ClearFilters();
    }
    
    /// <summary>
    /// AddActivity Filter Form
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("25949B80-3599-45F8-BD4D-386CE5588656")]
    public interface _CEmpAtvFilterForm {
        
        /// <summary>
        /// Initialize the Filter form, utilized for either pay period or range of dates.
        /// </summary>
        /// <param name="oSC">[in][out]</param>
        /// <param name="lFilterType">[in]</param>
        /// <param name="oDataObj">[in][out][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        void Init(
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSC, 
                    [System.Runtime.InteropServices.In] EPY7EmpActivityFilterType lFilterType, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject oDataObj);
        
        /// <summary>
        /// Utilized to close down all open items within the form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        void CloseDown();
        
        /// <summary>
        /// Show the filter form so the user retrieves the activity transactions summary.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        bool ShowForm();
    }
    
    /// <summary>
    /// Employee Component/Comp Type Wizard Form Component
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("BD5F1025-794A-4E88-9F8B-6B49521FB419")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    public interface _CEmpCompWizardForm {
        
        /// <summary>
        /// The wizard form interface begins with the same three restricted slots as the assignments
        /// form. Their declared order fixes the vtable positions of CloseDown, Init, ShowForm,
        /// ShowFormOKCancel and the EmployeeObject accessors that follow. PreserveSig and
        /// InternalCall must stay as declared so each signature matches the slot it stands for.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        void Missing7();
        
        /// <summary>
        /// Second reserved slot, matching DispId 1610743809. It must stay between its neighbours to
        /// keep every later method aligned with the COM vtable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        void Missing8();
        
        /// <summary>
        /// Third reserved slot, matching DispId 1610743810. The get_EmployeeObject and
        /// set_EmployeeObject pair further down shares DispId 1745027072. That pair is one
        /// property, so both accessors must keep that shared id and their relative order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        void Missing9();
        
        /// <summary>
        /// Closes down all objects used within the Employee Component/Comp Type Wizard form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        void CloseDown();
        
        /// <summary>
        /// Initialize the Employee Component/Comp Type Wizard Form
        /// </summary>
        /// <param name="oSC">[in]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        void Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBSessionContext oSC);
        
        /// <summary>
        /// Show the component comp type assignment form. If you are opening the form Modal (bModal = true), you should
        ///  pass an mshtml intrinsic object to the oFormToCenterOn. If you are changing all records
        ///  for a Employee Component/Comp Type assignments, you should pass false to bDoNotCloseDataObject. 
        ///  Pass an optional moveserver object that keeps track of the master detail items.
        /// </summary>
        /// <param name="bModal">[in][optional][DefaultValue(false)]</param>
        /// <param name="oFormToCenterOn">[in][out][optional]</param>
        /// <param name="bDoNotCloseDataObject">[in][optional]</param>
        /// <param name="oMoveServer">[in][out][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        void ShowForm(
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false)] bool bModal, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormToCenterOn, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] bool bDoNotCloseDataObject, 
                    [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        
        /// <summary>
        /// Show the component comp type assignment form and returns TRUE if user hits OK or FALSE if they 
        /// cancel. You should pass an mshtml intrinsic object to the oFormToCenter On.
        /// </summary>
        /// <param name="oFormToCenterOn">[in][out][optional]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        bool ShowFormOKCancel([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        
        /// <summary>
        /// The DataObject the External Form will use.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IBBDataObject get_EmployeeObject();
        
        /// <summary>
        /// Employee to create master/detail for
        /// </summary>
        /// <param name="__MIDL_4596">[in][out]</param>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        void set_EmployeeObject([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject __MIDL_4596);
    }
}
