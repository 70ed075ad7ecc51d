#pragma warning disable 1591

namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// ComImport with this GUID ties the declaration to the existing native interface, and
    /// TypeLibType 4288 combines the dual, nonextensible and dispatchable flags. No InterfaceType
    /// is given, so the runtime treats the interface as dual and calls through vtable slots in
    /// declaration order. Members must not be reordered, inserted or removed, or calls will land on
    /// the wrong native method.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("FB6E1EB1-31B3-11D4-911E-00C04F37AA48")]
    [TypeLibTypeAttribute(4288)]
    public interface IBBSecurityAccess
    {
        
        /// <summary>
        /// The session context is passed by reference with In and Out, so the native side may
        /// replace the caller's reference on return; the caller must pass a variable.
        /// </summary>
        [DispId(1610809344)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        
        [DispId(1610809345)]
        void CloseDown();
        
        /// <summary>
        /// The system argument is marked Optional, so callers may leave it out.
        /// </summary>
        [DispId(1610809346)]
        bool AccessToCodetable([In] ECodeTableNumbers lCodeTable, [In, Optional] EEltelixSystems lSystem);
        
        [DispId(1610809347)]
        bool AccessToTableEntry([In] int lTableEntriesID);
        
        [DispId(1610809348)]
        bool CanChangePassword();
        
        [DispId(1610809349)]
        bool CanChangeUserOptions();
        
        [DispId(1610809350)]
        bool HasSupervisorRights();
        
        [DispId(1610809351)]
        bool IsSupervisor();
        
        /// <summary>
        /// Returns the per-system access interface declared below, marshaled as an interface
        /// pointer and wrapped for managed use.
        /// </summary>
        [DispId(1610809352)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBSecuritySystemAccess System([In] EEltelixSystems lSystem);
        
        [DispId(1610809353)]
        bool AccessToReportCategory([In] Ebbrep_ReportCategories lReportCategory);
        
        [DispId(1610809354)]
        bool AccessToReport([In] Ebbrep_ReportTypes lReportType);
        
        /// <summary>
        /// The optional account text is marshaled as a BSTR, while the numeric account ID must
        /// always be supplied.
        /// </summary>
        [DispId(1610809355)]
        bool AccessToGLAccount([In] int lAccountID, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sAccount);
        
        [DispId(1610809356)]
        bool AccessToGLProject([In] int lProject, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sProject);
        
        [DispId(1610809357)]
        int AccountSecurity();
        
        [DispId(1610809358)]
        int ProjectSecurity();
        
        /// <summary>
        /// Unlike the GL and employee checks, bank-account access takes a required access type, so
        /// each check names the kind of access asked for.
        /// </summary>
        [DispId(1610809359)]
        bool AccessToBankAccount([In] int lBankAccountID, [In] ESecurityAccessType lAccessType);
        
        [DispId(1610809360)]
        bool AccessToSignature([In] int lSignatureID);
        
        [DispId(1610809361)]
        bool HasViewOnlyRights();
        
        [DispId(1610809362)]
        bool AccessToPYEmployee([In] int lEmployeeID, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sEmployee);
        
        [DispId(1610809363)]
        int EmployeeSecurity();
        
        [DispId(1610809364)]
        bool HasFAWebSupervisorRights();
        
        [DispId(1610809365)]
        bool IsEReqsWebOnlyUser();
        
        [DispId(1610809366)]
        bool AccessToEAStudent([In] int lStudentID);
        
        [DispId(1610809367)]
        bool AccessToEAApplicant([In] int lApplicantID);
        
        [DispId(1610809368)]
        int StudentSecurity();
        
        [DispId(1610809369)]
        int ApplicantSecurity();
        
        /// <summary>
        /// Takes a record type and returns a value of the same enum rather than a bool.
        /// </summary>
        [DispId(1610809370)]
        EST_PersonRecordType RecordTypeAccessToEARecord([In] int lRecordID, [In] EST_PersonRecordType eRecordType);
        
        [DispId(1610809371)]
        bool AccessToEAHoldCode([In] int lHoldCodeID);
    }

    /// <summary>
    /// Per-system access interface reached through IBBSecurityAccess.System. Its DispIds reuse the
    /// values of the first interface, which COM permits because dispatch IDs are scoped to each
    /// interface. The same vtable-order rule applies.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("50AB70B1-31B7-11D4-911E-00C04F37AA48")]
    [TypeLibTypeAttribute(4288)]
    public interface IBBSecuritySystemAccess
    {
        
        [DispId(1610809344)]
        bool AccessToSystem();
        
        [DispId(1610809345)]
        EEltelixSystems SystemMask();
        
        /// <summary>
        /// Module type and option are plain integers here, and the access type narrows the check as
        /// in the bank-account method.
        /// </summary>
        [DispId(1610809346)]
        bool AccessToModule([In] int lModuleType, [In] int lOption, [In] ESecurityAccessType lAccessType);
        
        [DispId(1610809347)]
        bool AccessToNotepadTypes([In] int TableEntriesID, [In] ESecurityAccessType lAccessType);
    }

    /// <summary>
    /// Session-wide context shared with the security interface through Init. For each property, the
    /// getter and setter carry the property's DispId because COM treats them as one member with
    /// separate get and put invocations. Each accessor still takes its own vtable slot in the order
    /// written.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("E5A4B18A-D001-11D3-90B5-00C04F37AA48")]
    [TypeLibTypeAttribute(4288)]
    public interface IBBSessionContext
    {
        
        [DispId(1745027081)]
        IBBErrorObject ErrorObject
        {
            [DispId(1745027081)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1745027079)]
        BBModuleNumber ModuleNumber
        {
            [DispId(1745027079)]
            get;
            // TypeLibFunc 65 combines the restricted and hidden flags, hiding this setter from
            // type-library browsers and macro languages; the getter has no such flags.
            [DispId(1745027079)]
            [param: In()]
            [TypeLibFuncAttribute(((short)(65)))]
            set;
        }
        
        [DispId(1610809356)]
        [TypeLibFuncAttribute(((short)(65)))]
        void CloseDown();
        
        /// <summary>
        /// TypeLibFunc 64 is the hidden flag alone, without the restricted flag.
        /// </summary>
        [DispId(1610809357)]
        [TypeLibFuncAttribute(((short)(64)))]
        void Validate();
        
        [DispId(1745027078)]
        string IniFile
        {
            [DispId(1745027078)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [TypeLibFuncAttribute(((short)(65)))]
            get;
            [DispId(1745027078)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [TypeLibFuncAttribute(((short)(65)))]
            set;
        }
        
        /// <summary>
        /// MainForm is held as a late-bound object and marshaled as an IDispatch pointer in both
        /// directions.
        /// </summary>
        [DispId(1745027077)]
        object MainForm
        {
            [DispId(1745027077)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [DispId(1745027077)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        [DispId(1745027076)]
        string RegRoot
        {
            [DispId(1745027076)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027076)]
            [TypeLibFuncAttribute(((short)(65)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(1745027075)]
        int CurrentUserID
        {
            [DispId(1745027075)]
            get;
            [DispId(1745027075)]
            [param: In()]
            [TypeLibFuncAttribute(((short)(65)))]
            set;
        }
        
        [DispId(1745027073)]
        string MsgBoxCaption
        {
            [DispId(1745027073)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027073)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(1745027088)]
        bbInstalledCountries InstalledCountry
        {
            [DispId(1745027088)]
            get;
            [DispId(1745027088)]
            [TypeLibFuncAttribute(((short)(65)))]
            [param: In()]
            set;
        }
        
        [DispId(1745027083)]
        IBBTransactor Transactor
        {
            [DispId(1745027083)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1745027084)]
        IBBUIDispatcher UIDispatcher
        {
            [DispId(1745027084)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The VBAObject property is declared as explicit set_ and get_ methods under one DispId
        /// rather than as a C# property, because the setter takes the object by reference.
        /// </summary>
        [DispId(1745027085)]
        [TypeLibFuncAttribute(((short)(65)))]
        void set_VBAObject([In, MarshalAs(UnmanagedType.Interface)] ref IBBVBAObject __MIDL_0448);
        
        /// <summary>
        /// Getter paired with set_VBAObject above; the two methods occupy consecutive vtable slots
        /// in this order.
        /// </summary>
        [DispId(1745027085)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [TypeLibFuncAttribute(((short)(65)))]
        IBBVBAObject get_VBAObject();
        
        /// <summary>
        /// Stores a dispatch object under a string key; the SuperData indexer below reads by the
        /// same kind of string key.
        /// </summary>
        [DispId(1610809369)]
        [TypeLibFuncAttribute(((short)(65)))]
        void SetSuperData([In, MarshalAs(UnmanagedType.BStr)] string sLickKey, [In, MarshalAs(UnmanagedType.IDispatch)] object oSuperData);
        
        /// <summary>
        /// IndexerName gives the C# indexer the COM name SuperData, so C# callers write
        /// context[key] while the native side sees a read-only SuperData property taking a string
        /// argument.
        /// </summary>
        [IndexerName("SuperData")]
        [DispId(1745027104)]
        object this[[In, MarshalAs(UnmanagedType.BStr)] string sLicKey]
        {
            [DispId(1745027104)]
            [TypeLibFuncAttribute(((short)(65)))]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// A parameterized property exposed as a method, because C# properties cannot take
        /// arguments; the company ID may be left out.
        /// </summary>
        [DispId(1745027106)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_Company([In, Optional] int lCompanyId);
        
        [DispId(1745027107)]
        IBBObjectCooler ObjectCooler
        {
            [TypeLibFuncAttribute(((short)(65)))]
            [DispId(1745027107)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1745027108)]
        IBBObjectDispatcher ObjectDispatcher
        {
            [DispId(1745027108)]
            [TypeLibFuncAttribute(((short)(65)))]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1745027109)]
        IBBStandardCollection GlobalObjects
        {
            [DispId(1745027109)]
            [TypeLibFuncAttribute(((short)(65)))]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1745027110)]
        IBBPrinterInfo PrinterInfo
        {
            [DispId(1745027110)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Returns the IBBSecurityAccess interface declared above, linking the session to its
        /// permission checks.
        /// </summary>
        [DispId(1745027112)]
        IBBSecurityAccess Security
        {
            [DispId(1745027112)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1745027113)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [TypeLibFuncAttribute(((short)(65)))]
        IBBLockInfo get_LockInfo([In, MarshalAs(UnmanagedType.BStr)] string sLicKey);
        
        [DispId(1745027114)]
        int Reserved_1
        {
            [TypeLibFuncAttribute(((short)(64)))]
            [DispId(1745027114)]
            get;
        }
        
        /// <summary>
        /// Parameterized getter: a BBVersionInfo value selects which version detail comes back as
        /// an int.
        /// </summary>
        [DispId(1745027115)]
        int get_VersionInfo([In] BBVersionInfo lInfoID);
        
        /// <summary>
        /// Read-write here, whereas IBBSessionContextEx below exposes ActiveSystem read-only.
        /// </summary>
        [DispId(1745027116)]
        EEltelixSystems ActiveSystem
        {
            [DispId(1745027116)]
            get;
            [DispId(1745027116)]
            [param: In()]
            set;
        }
        
        [DispId(1745027117)]
        [TypeLibFuncAttribute(((short)(65)))]
        void set_VBAObject2([In, MarshalAs(UnmanagedType.Interface)] ref IBBVBAObject2 __MIDL_0462);
        
        [DispId(1745027117)]
        [TypeLibFuncAttribute(((short)(65)))]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBVBAObject2 get_VBAObject2();
        
        [DispId(1745027118)]
        IBBDBTransactionDispatcher DBDispatcher
        {
            [DispId(1745027118)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Same signature as SetSuperData but under its own DispId, so the two calls reach
        /// different native members.
        /// </summary>
        [DispId(1610809391)]
        [TypeLibFuncAttribute(((short)(65)))]
        void SetSuperDataNoAppRole([In, MarshalAs(UnmanagedType.BStr)] string sLickKey, [In, MarshalAs(UnmanagedType.IDispatch)] object oSuperData);
        
        /// <summary>
        /// Getter counterpart to SetSuperDataNoAppRole, declared as a method because it takes the
        /// key argument.
        /// </summary>
        [DispId(1745027120)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [TypeLibFuncAttribute(((short)(65)))]
        object get_SuperDataNoAppRole([In, MarshalAs(UnmanagedType.BStr)] string sLicKey);
    }

    /// <summary>
    /// Separate interface with its own GUID. A caller reaches it by casting the native object,
    /// which performs a QueryInterface and succeeds only if that object implements this GUID.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("6FC5782E-FACF-4614-93B9-BE1EE616EF0F")]
    [TypeLibTypeAttribute(4288)]
    public interface IBBSessionContextEx
    {
        
        [DispId(1745027072)]
        EEltelixSystems ActiveSystem
        {
            [DispId(1745027072)]
            get;
        }
        
        /// <summary>
        /// Marked hidden with TypeLibFunc 64; it is the only member here that takes a system value
        /// as input.
        /// </summary>
        [DispId(1745027073)]
        [TypeLibFuncAttribute(((short)(64)))]
        void SetSystemDONOTUSE([In] EEltelixSystems lID);
    }

    /// <summary>
    /// Single-member interface exposing the update-process object as a read-only property marshaled
    /// as an interface pointer.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("0075FA62-BD8B-4961-ABB0-41A19B226C1B")]
    [TypeLibTypeAttribute(4288)]
    public interface IBBSetupUpdate
    {
        
        [DispId(1745027120)]
        IBBUpdateProcess UpdateProcess
        {
            [DispId(1745027120)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
#pragma warning restore 1591
