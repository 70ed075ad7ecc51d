<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The host loads the plug-in, and its main window opens on the host's data.
''' </summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' User 7 is the session user: the first test's EULA list already names it, and the second test
    ''' expects it appended after user 3.
    ''' </summary>
    Private Const USER_ID As Integer = 7
    Private Const AP As Integer = EEltelixSystems.bbEltelix_AP_System
    Private Const PY As Integer = EEltelixSystems.bbEltelix_PY_System

    ''' <summary>
    ''' A small organisation: user 7, accounts payable and payroll installed, two banks, payment
    ''' queries of both systems (and one AP query of another type), and the plug-in's settings
    ''' stream, whose EULA list names the users given.
    ''' </summary>
    Private Shared Function Organisation(sAcceptedEULAUsers As String) As DataSet
        Dim ds As DataSet = TestData.Empty()
        TestData.AddRow(ds, "Session", "UserID", USER_ID, "UserName", "Clerk", "IsSupervisor", False, "DatabaseName", "Test Org")
        ' INSTALLEDPRODUCTS is the bitwise Or of both system flags, which is why each system combo
        ' lists Accounts Payable and Payroll.
        TestData.AddRow(ds, "GeneralInfo", "SERIALNUMBER", "TEST-0042", "INSTALLEDPRODUCTS", AP Or PY)
        TestData.AddRow(ds, "Banks", "BANKSID", 3, "ACCOUNTNAME", "Payroll", "DESCRIPTION", "Payroll account")
        TestData.AddRow(ds, "Banks", "BANKSID", 5, "ACCOUNTNAME", "Operating", "DESCRIPTION", "Main checking")
        ' Queries 11 and 12 are AP payment queries; the window lists them sorted by name, so
        ' "Utility EFTs" comes before "Vendor EFTs".
        TestData.AddRow(ds, "Queries", "QUERIES7ID", 11, "SYSTEMMASK", AP, "NAME", "Vendor EFTs", "TYPE", bbQueryTypes.QTYPE_APPAYMENT, "HIDDEN", False)
        TestData.AddRow(ds, "Queries", "QUERIES7ID", 12, "SYSTEMMASK", AP, "NAME", "Utility EFTs", "TYPE", bbQueryTypes.QTYPE_APPAYMENT, "HIDDEN", False)
        ' Query 13 is an AP vendor query, not a payment query, so it must not appear in the AP
        ' payments combo.
        TestData.AddRow(ds, "Queries", "QUERIES7ID", 13, "SYSTEMMASK", AP, "NAME", "All vendors", "TYPE", bbQueryTypes.QTYPE_APVENDORS, "HIDDEN", False)
        TestData.AddRow(ds, "Queries", "QUERIES7ID", 21, "SYSTEMMASK", PY, "NAME", "Direct deposits", "TYPE", bbQueryTypes.QTYPE_PY7PAYMENT, "HIDDEN", False)
        ' The settings stream keeps accepted users as a pipe-separated list, and stores
        ' IncludeBankDrafts as true so a test can see it read back.
        TestData.AddRow(ds, "TextStreams", "NAME", cEFTSettings.TEXTSTREAM_SETTINGS_KEY, "TEXT",
                        "<cEFTSettings><zAcceptedEULAUsers1>" & sAcceptedEULAUsers & "</zAcceptedEULAUsers1>" &
                        "<zIncludeBankDrafts>true</zIncludeBankDrafts></cEFTSettings>")
        Return ds
    End Function

    <Fact>
    Public Sub HostLoadsThePluginReadsItsHeaderAndOpensTheMainWindow()
        ' The EULA list "|7" names the session user, so opening the window should not ask for the
        ' EULA.
        TestData.Load(Organisation("|" & USER_ID))
        Dim oPlugin As Object = CreateObject("EFTOMatic.cEFTPlugin")

        Dim oHeader = CType(oPlugin, IBBHeaderInfo)
        Assert.Equal("EFT-LanroRia™", oHeader.Caption)
        Assert.Equal("EFT-LanroRia™", oHeader.Name)
        Assert.Equal("Tools to manage your EFT Process and email AP reports", oHeader.Description)
        Assert.Equal("", oHeader.Image)
        Assert.True(CType(oPlugin, IBBHeaderInfoEX).ValidForSystemState)

        Dim oApp As New HostedApp()
        Dim oHosted = CType(oPlugin, IBBHostedPlugin)
        oHosted.OnInit(oApp)
        ' OnInit shares the host's session context through the static moSC, and OnClosedown must
        ' clear it again.
        Assert.Same(oApp.System.SessionContext, cEFTPlugin.moSC)

        Using answers As New DialogAnswerer()
            Dim oMain As frmMain = OpenMainWindow(oHosted)
            Assert.True(oMain.Visible)
            oMain.Close()
        End Using

        oHosted.OnClosedown()
        Assert.Null(cEFTPlugin.moSC)
    End Sub

    <Fact>
    Public Sub MainWindowOpensOnTheDataAndAsksForTheEulaOncePerUser()
        ' Only user 3 has accepted, so user 7 is asked once.
        TestData.Load(Organisation("|3"))
        ' The remembered search type and AP query are set before opening, so the window must
        ' restore them: search by number on, query 12 selected.
        MySettings()("MRU_SearchType") = "CHECK_NUM"
        MySettings()("MRU_APQueryID") = 12
        ' Cleared here so that true after opening can only come from the settings stream.
        cEFTSettings.IncludeBankDrafts = False
        Dim oPlugin = CType(CreateObject("EFTOMatic.cEFTPlugin"), IBBHostedPlugin)
        oPlugin.OnInit(New HostedApp())

        ' Two OK answers are queued: the first for the licence message, the second for the EULA.
        Using answers As New DialogAnswerer(DialogResult.OK, DialogResult.OK)
            Dim oMain As frmMain = OpenMainWindow(oPlugin)

            Assert.True(cEFTSettings.IncludeBankDrafts)
            Assert.Equal({"Payroll - Payroll account", "Operating - Main checking"}, Texts(Find(Of ComboBox)(oMain, "cboBanks")))
            Assert.Equal({"Accounts Payable", "Payroll"}, Texts(Find(Of ComboBox)(oMain, "cboSystemForDateRange")))
            Assert.Equal({"Accounts Payable", "Payroll"}, Texts(Find(Of ComboBox)(oMain, "cboSystemForCheckRange")))
            Dim oAPQueries = Find(Of ComboBox)(oMain, "cboQueriesAPPayments")
            Assert.Equal({"Utility EFTs", "Vendor EFTs"}, Texts(oAPQueries))
            Assert.Equal(12, oAPQueries.SelectedValue)
            Assert.Equal({"Direct deposits"}, Texts(Find(Of ComboBox)(oMain, "cboQueriesPayrollPayments")))
            Assert.True(Find(Of RadioButton)(oMain, "radSearchByNumber").Checked)
            Assert.True(Find(Of TextBox)(oMain, "txtStartNum").Enabled)

            ' No key is made: the licence check fails and the search and send buttons stay off.
            Assert.StartsWith("Activation Required: This evaluation software license has expired or the authorization key is incorrect", answers.Seen(0))
            Assert.False(Find(Of Button)(oMain, "cmdSearchPayments").Enabled)
            Assert.False(Find(Of Button)(oMain, "cmdSendNotifications").Enabled)

            Assert.StartsWith("End User License Agreement:", answers.Seen(1))
            Assert.Equal(2, answers.Seen.Count)
            ' Accepting writes the user back into the host's stream, turning "|3" into "|3|7".
            Assert.Contains("|3|7", CStr(HostData.Find("TextStreams", "NAME", cEFTSettings.TEXTSTREAM_SETTINGS_KEY)("TEXT")))
            oMain.Close()

            ' A second opening shows only the licence message, taking the count from 2 to 3,
            ' because user 7 is now on the list.
            OpenMainWindow(oPlugin).Close()
            Assert.Equal(3, answers.Seen.Count)
            Assert.StartsWith("Activation Required:", answers.Seen(2))
        End Using
    End Sub

    ''' <summary>
    ''' Runs after each test, since forms, HostData and moSC are static and outlive a test. This
    ''' shared state is why the assembly turns off parallel tests.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

End Class
