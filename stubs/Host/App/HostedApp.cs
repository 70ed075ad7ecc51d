// Stand-in for the host's application objects that it hands to a plug-in's OnInit: the hosted app,
// its app host and the session context (current user and rights, from the data file's Session table).
using System;
using System.Data;

namespace NORLETEC
{
    public class HostedApp : IBBHostedApp
    {
        /// <summary>
        /// In this stub only System answers; every IBBHostedApp member throws
        /// NotSupportedException, so a plug-in can reach the app host and its session context but
        /// cannot drive the app through the interface.
        /// </summary>
        public IBBAppHost System { get; } = new AppHost();

        string IBBHostedApp.ProgID { get => throw new NotSupportedException(); }
        int IBBHostedApp.Init(IBBAppHost oHost, ref object vArgs) => throw new NotSupportedException();
        int IBBHostedApp.Activate(bool bDoDefaultProcessing) => throw new NotSupportedException();
        void IBBHostedApp.Deactivate() => throw new NotSupportedException();
        void IBBHostedApp.QueryUnload(ref bool bCancel, bool bHostIsUnloading) => throw new NotSupportedException();
        void IBBHostedApp.CloseDown() => throw new NotSupportedException();
        int IBBHostedApp.HandleCommandLine(ref object vArgs) => throw new NotSupportedException();
    }

    public class AppHost : IBBAppHost
    {
        public object SessionContext { get; } = new SessionContext();

        IBBSysHost IBBAppHost.Host { get => throw new NotSupportedException(); }
        string IBBAppHost.ProgID { get => throw new NotSupportedException(); }
        global::Scripting.Dictionary IBBAppHost.HostedApps { get => throw new NotSupportedException(); }
        int IBBAppHost.Init(IBBSysHost oSysHost, ref object vArgs) => throw new NotSupportedException();
        void IBBAppHost.QueryUnload(ref bool bCancel, bool bHostIsUnloading) => throw new NotSupportedException();
        void IBBAppHost.CloseDown() => throw new NotSupportedException();
        int IBBAppHost.Activate(bool bDoDefaultProcessing) => throw new NotSupportedException();
        void IBBAppHost.Deactivate() => throw new NotSupportedException();
        int IBBAppHost.HandleCommandLine(ref object vArgs) => throw new NotSupportedException();
    }

    public class SessionContext : IBBSessionContext
    {
        /// <summary>
        /// Each access reads row 0 of the data file's Session table again, so CurrentUserID and
        /// both supervisor checks follow whatever that row holds at the time. A Session table with
        /// no rows makes every one of them throw.
        /// </summary>
        internal static DataRow Session => HostData.Table("Session").Rows[0];

        public int CurrentUserID { get => Convert.ToInt32(Session["UserID"]); set => throw new NotSupportedException(); }
        public IBBSecurityAccess Security { get; } = new SecurityAccess();

        IBBErrorObject IBBSessionContext.ErrorObject { get => throw new NotSupportedException(); }
        BBModuleNumber IBBSessionContext.ModuleNumber { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBSessionContext.IniFile { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        object IBBSessionContext.MainForm { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBSessionContext.RegRoot { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        string IBBSessionContext.MsgBoxCaption { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        bbInstalledCountries IBBSessionContext.InstalledCountry { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        IBBTransactor IBBSessionContext.Transactor { get => throw new NotSupportedException(); }
        IBBUIDispatcher IBBSessionContext.UIDispatcher { get => throw new NotSupportedException(); }
        object IBBSessionContext.this[string sLicKey] { get => throw new NotSupportedException(); }
        IBBObjectCooler IBBSessionContext.ObjectCooler { get => throw new NotSupportedException(); }
        IBBObjectDispatcher IBBSessionContext.ObjectDispatcher { get => throw new NotSupportedException(); }
        IBBStandardCollection IBBSessionContext.GlobalObjects { get => throw new NotSupportedException(); }
        IBBPrinterInfo IBBSessionContext.PrinterInfo { get => throw new NotSupportedException(); }
        int IBBSessionContext.Reserved_1 { get => throw new NotSupportedException(); }
        EEltelixSystems IBBSessionContext.ActiveSystem { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
        IBBDBTransactionDispatcher IBBSessionContext.DBDispatcher { get => throw new NotSupportedException(); }
        void IBBSessionContext.CloseDown() => throw new NotSupportedException();
        void IBBSessionContext.Validate() => throw new NotSupportedException();
        void IBBSessionContext.set_VBAObject(ref IBBVBAObject __MIDL_0448) => throw new NotSupportedException();
        IBBVBAObject IBBSessionContext.get_VBAObject() => throw new NotSupportedException();
        void IBBSessionContext.SetSuperData(string sLickKey, object oSuperData) => throw new NotSupportedException();
        IBBDataObject IBBSessionContext.get_Company(int lCompanyId) => throw new NotSupportedException();
        IBBLockInfo IBBSessionContext.get_LockInfo(string sLicKey) => throw new NotSupportedException();
        int IBBSessionContext.get_VersionInfo(BBVersionInfo lInfoID) => throw new NotSupportedException();
        void IBBSessionContext.set_VBAObject2(ref IBBVBAObject2 __MIDL_0462) => throw new NotSupportedException();
        IBBVBAObject2 IBBSessionContext.get_VBAObject2() => throw new NotSupportedException();
        void IBBSessionContext.SetSuperDataNoAppRole(string sLickKey, object oSuperData) => throw new NotSupportedException();
        object IBBSessionContext.get_SuperDataNoAppRole(string sLicKey) => throw new NotSupportedException();
    }

    public class SecurityAccess : IBBSecurityAccess
    {
        /// <summary>
        /// HasSupervisorRights and IsSupervisor give the same answer here, from the IsSupervisor
        /// column of the Session row. The stub keeps no finer rights, and every other
        /// IBBSecurityAccess member throws.
        /// </summary>
        public bool HasSupervisorRights() => Convert.ToBoolean(SessionContext.Session["IsSupervisor"]);
        public bool IsSupervisor() => HasSupervisorRights();

        void IBBSecurityAccess.Init(ref IBBSessionContext oSessionContext) => throw new NotSupportedException();
        void IBBSecurityAccess.CloseDown() => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToCodetable(ECodeTableNumbers lCodeTable, EEltelixSystems lSystem) => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToTableEntry(int lTableEntriesID) => throw new NotSupportedException();
        bool IBBSecurityAccess.CanChangePassword() => throw new NotSupportedException();
        bool IBBSecurityAccess.CanChangeUserOptions() => throw new NotSupportedException();
        IBBSecuritySystemAccess IBBSecurityAccess.System(EEltelixSystems lSystem) => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToReportCategory(Ebbrep_ReportCategories lReportCategory) => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToReport(Ebbrep_ReportTypes lReportType) => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToGLAccount(int lAccountID, string sAccount) => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToGLProject(int lProject, string sProject) => throw new NotSupportedException();
        int IBBSecurityAccess.AccountSecurity() => throw new NotSupportedException();
        int IBBSecurityAccess.ProjectSecurity() => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToBankAccount(int lBankAccountID, ESecurityAccessType lAccessType) => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToSignature(int lSignatureID) => throw new NotSupportedException();
        bool IBBSecurityAccess.HasViewOnlyRights() => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToPYEmployee(int lEmployeeID, string sEmployee) => throw new NotSupportedException();
        int IBBSecurityAccess.EmployeeSecurity() => throw new NotSupportedException();
        bool IBBSecurityAccess.HasFAWebSupervisorRights() => throw new NotSupportedException();
        bool IBBSecurityAccess.IsEReqsWebOnlyUser() => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToEAStudent(int lStudentID) => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToEAApplicant(int lApplicantID) => throw new NotSupportedException();
        int IBBSecurityAccess.StudentSecurity() => throw new NotSupportedException();
        int IBBSecurityAccess.ApplicantSecurity() => throw new NotSupportedException();
        EST_PersonRecordType IBBSecurityAccess.RecordTypeAccessToEARecord(int lRecordID, EST_PersonRecordType eRecordType) => throw new NotSupportedException();
        bool IBBSecurityAccess.AccessToEAHoldCode(int lHoldCodeID) => throw new NotSupportedException();
    }
}
