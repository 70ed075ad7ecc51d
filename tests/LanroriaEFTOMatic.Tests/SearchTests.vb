Imports System.IO
Imports System.Reflection

''' <summary>
''' The payment search by date range, check number and query, and the payment grid's menu: reset
''' the notice-sent status, set a contact's e-mail, view records and the pay stub, export the grid.
''' </summary>
Public Class SearchTests
    Implements IDisposable

    ''' <summary>
    ''' Both systems are installed, combined with Or in the general info row.
    ''' </summary>
    Private Const AP As Integer = EEltelixSystems.bbEltelix_AP_System
    Private Const PY As Integer = EEltelixSystems.bbEltelix_PY_System
    ''' <summary>
    ''' A notice-sent marker as check notes carry it, ending with a user ID, a date and a recipient.
    ''' The reset test shows that text before the marker ("Paid") is kept and the marker itself is
    ''' removed.
    ''' </summary>
    Private Const SENT As String = " °°°NOTICE SENT°°°|7|3/6/2024|ann@acme.example"

    ''' <summary>
    ''' Two banks (3 payroll, 5 operating); vendor 40 whose contact 41 has an e-mail and a phone;
    ''' on bank 5 the AP checks 1001 (EFT), 1002 (draft), 1003 (EFT, notice sent), 1005 (EFT, April,
    ''' notice sent); on bank 3 the AP check 1004 and the payroll check 5001 (no calculation); an AP
    ''' payments query of 1001 and 1003 and a payroll one of 5001.
    ''' </summary>
    Private Shared Function Organisation() As DataSet
        Dim ds As DataSet = TestData.Empty()
        ' IsSupervisor is False here, unlike the other test files.
        TestData.AddRow(ds, "Session", "UserID", 7, "UserName", "Clerk", "IsSupervisor", False, "DatabaseName", "Test Org")
        TestData.AddRow(ds, "GeneralInfo", "SERIALNUMBER", "TEST-0042", "INSTALLEDPRODUCTS", AP Or PY)
        TestData.AddRow(ds, "Banks", "BANKSID", 3, "ACCOUNTNAME", "Payroll", "DESCRIPTION", "Payroll account", "BANKNAME", "Payroll Bank")
        TestData.AddRow(ds, "Banks", "BANKSID", 5, "ACCOUNTNAME", "Operating", "DESCRIPTION", "Main checking", "BANKNAME", "First Bank")
        TestData.AddRow(ds, "AP7Vendors", "AP7VENDORSID", 40, "USERDEFINEDID", "ACME", "VENDORNAME", "Acme Supply")
        TestData.AddRow(ds, "AP7VendorContacts", "AP7VENDORCONTACTSID", 41, "AP7VENDORSID", 40, "FULLNAME", "Ann Lee", "KEYNAME", "Lee")
        ' Of contact 41's two phones only this one has the e-mail type. The set-email test shows
        ' the "Phone" row is left alone.
        TestData.AddRow(ds, "Phones", "PHONESID", 1, "PARENTID", 41, "PHONETYPE", "Email", "NUM", "ann@acme.example")
        TestData.AddRow(ds, "Phones", "PHONESID", 2, "PARENTID", 41, "PHONETYPE", "Phone", "NUM", "555-0100")
        ' The EFT bank whose name the search results carry as EFTBankName.
        TestData.AddRow(ds, "AP7VendorEFTBanks", "EFTBANKSID", 1, "AP7VENDORSID", 40, "BANKNAME", "Acme Bank", "EFTSTATUS", EST_APVendorEFTBankStatus.staticentry_APVendorEFTBankStatus_EFT)
        ' Every AP check's detail row points at this invoice, and the search results then carry
        ' vendor 40, contact 41 and its e-mail, as the first test asserts.
        TestData.AddRow(ds, "AP7Invoices", "AP7INVOICESID", 50, "AP7VENDORSID", 40, "AP7VENDORCONTACTSID", 41, "INVOICEAMOUNT", 300D)
        AddCheck(ds, 101, 5, AP, EST_CheckTypes.staticentry_CheckTypes_EFTCheck, 1001, #3/4/2024#, Nothing)
        AddCheck(ds, 102, 5, AP, EST_CheckTypes.staticentry_CheckTypes_BankDraft, 1002, #3/5/2024#, Nothing)
        AddCheck(ds, 103, 5, AP, EST_CheckTypes.staticentry_CheckTypes_EFTCheck, 1003, #3/6/2024#, "Paid" & SENT)
        AddCheck(ds, 104, 3, AP, EST_CheckTypes.staticentry_CheckTypes_EFTCheck, 1004, #3/5/2024#, Nothing)
        AddCheck(ds, 105, 5, AP, EST_CheckTypes.staticentry_CheckTypes_EFTCheck, 1005, #4/20/2024#, SENT)
        ' The payroll check has no detail row, because AddCheck adds details for AP checks only.
        AddCheck(ds, 201, 3, PY, EST_CheckTypes.staticentry_CheckTypes_EFTCheck, 5001, #3/5/2024#, Nothing)
        TestData.AddRow(ds, "Queries", "QUERIES7ID", 11, "SYSTEMMASK", AP, "NAME", "Vendor EFTs", "TYPE", bbQueryTypes.QTYPE_APPAYMENT, "HIDDEN", False)
        TestData.AddRow(ds, "Queries", "QUERIES7ID", 21, "SYSTEMMASK", PY, "NAME", "Direct deposits", "TYPE", bbQueryTypes.QTYPE_PY7PAYMENT, "HIDDEN", False)
        ' QRECID holds check IDs (101, 103, 201), not check numbers.
        For Each oRow In {(11, 101), (11, 103), (21, 201)}
            TestData.AddRow(ds, "QueryRows", "QUERIES7ID", oRow.Item1, "QRECID", oRow.Item2)
        Next
        Return ds
    End Function

    Private Shared Sub AddCheck(ds As DataSet, iID As Integer, iBank As Integer, iSystem As Integer, iType As Integer, iNumber As Integer, dDate As Date, sNotes As String)
        ' Every check is written as "Payee <number>" for 300, not voided and written.
        TestData.AddRow(ds, "Checks", "CHECKS7ID", iID, "BANKSID", iBank, "SYSTEMMASK", iSystem, "CHECKTYPE", iType, "CHECKNUMBER", iNumber,
                        "CHECKDATE", dDate, "PAYEENAME", "Payee " & iNumber, "AMOUNT", 300D, "CHECKAMOUNT", 300D, "VOIDED", 0, "UNWRITTEN", False,
                        "TRANSACTIONNOTES", If(CObj(sNotes), DBNull.Value))
        If iSystem = AP Then TestData.AddRow(ds, "CheckDetails", "CHECKDETAILITEMSID", iID, "CHECKS7ID", iID, "PARENTID", 50, "PARENTTYPE", EAPCHECKDETAILITEM_ParentTypes.EACHKDETAIL_Invoice, "AMOUNT", 300D, "DATE", dDate)
    End Sub

    ''' <summary>
    ''' The main window on the organisation's data, its e-mail phone type set, drafts and the
    ''' notice-sent exclusion as given, one search type chosen for bank 5 and AP.
    ''' </summary>
    Private Shared Function Open(sSearchButton As String, bDrafts As Boolean, bExcludeSent As Boolean) As frmMain
        ' The settings are assigned after the window starts on the data.
        Dim oMain As frmMain = StartMainWindow(Organisation())
        ' The refusal test sets this to 0 and the search then asks for configuration, so a nonzero
        ' value here is what lets the searches run.
        cEFTSettings.ContactPhoneTypeID_Email = 81
        cEFTSettings.ContactPhoneType_Email = "Email"
        cEFTSettings.IncludeBankDrafts = bDrafts
        cEFTSettings.ExcludeAlreadyAnnouncedPayments = bExcludeSent
        Find(Of RadioButton)(oMain, sSearchButton).Checked = True
        ' Bank 5 and the AP system are chosen for both the date and the number searches; tests
        ' change these before searching elsewhere.
        Find(Of ComboBox)(oMain, "cboBanks").SelectedValue = 5
        Find(Of ComboBox)(oMain, "cboSystemForDateRange").SelectedValue = EEltelixSystems.bbEltelix_AP_System
        Find(Of ComboBox)(oMain, "cboSystemForCheckRange").SelectedValue = EEltelixSystems.bbEltelix_AP_System
        Return oMain
    End Function

    Private Shared Function SearchByNumbers(oMain As frmMain, sStart As String, sEnd As String) As Integer()
        ' An empty end number is passed through as given.
        Find(Of TextBox)(oMain, "txtStartNum").Text = sStart
        Find(Of TextBox)(oMain, "txtEndNum").Text = sEnd
        Return Search(oMain)
    End Function

    ''' <summary>
    ''' Runs the search and returns the check numbers of the grid's rows.
    ''' </summary>
    Private Shared Function Search(oMain As frmMain) As Integer()
        Click(oMain, "cmdSearchPayments_Click")
        ' Check numbers are read from the rows' bound payments in grid order.
        Return Payments(oMain).Select(Function(p) p.CheckNumber).ToArray()
    End Function

    Private Shared Function Payments(oMain As frmMain) As cEFTPayment()
        Return Find(Of DataGridView)(oMain, "dgvPayments").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CType(r.DataBoundItem, cEFTPayment)).ToArray()
    End Function

    ''' <summary>
    ''' Picks a command of the payment grid's menu for the row, as a right-click on it does.
    ''' </summary>
    Private Shared Sub Menu(oMain As frmMain, sItem As String, iRow As Integer)
        ' The current cell is written straight into the private moCurrentGridCell, and the menu is
        ' read from the private _moDGVMenu, so no mouse event is raised. Column 2 of the row is
        ' used.
        Const PRIVATE_FIELD As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        GetType(frmMain).GetField("moCurrentGridCell", PRIVATE_FIELD).SetValue(oMain, Find(Of DataGridView)(oMain, "dgvPayments").Rows(iRow).Cells(2))
        Dim oMenu = CType(GetType(frmMain).GetField("_moDGVMenu", PRIVATE_FIELD).GetValue(oMain), ContextMenuStrip)
        Click(oMain, "moDGVMenu_ItemClicked", oMenu, New ToolStripItemClickedEventArgs(oMenu.Items(sItem)))
    End Sub

    ''' <summary>
    ''' A check's transaction notes as the data file holds them.
    ''' </summary>
    Private Shared Function SavedNotes(iCheckID As Integer) As String
        Dim ds As New DataSet()
        ds.ReadXml(HostData.FileName, XmlReadMode.ReadSchema)
        ' DBNull.ToString gives "", which is what a fully reset note reads as. A missing check ID
        ' throws on (0).
        Return ds.Tables("Checks").Select("CHECKS7ID = " & iCheckID)(0)("TRANSACTIONNOTES").ToString()
    End Function

    <Fact>
    Public Sub DateRangeSearchFindsTheBanksEftPaymentsOfEachSystem()
        ' Drafts are off and notice-sent payments are excluded.
        Dim oMain As frmMain = Open("radSearchByDateRange", False, True)
        ' Reversed: the dates are swapped and whole days searched.
        Find(Of DateTimePicker)(oMain, "dtpFrom").Value = #3/6/2024 1:00:00 PM#
        ' Check 1002 is a draft, 1003 has the marker, 1004 is on bank 3 and 1005 is out of range,
        ' so only 1001 remains. It is dated at midnight of the earlier day, before the 9 AM given,
        ' so it comes back only because whole days are searched.
        Find(Of DateTimePicker)(oMain, "dtpTo").Value = #3/4/2024 9:00:00 AM#

        Assert.Equal({1001}, Search(oMain))
        Dim oPayment As cEFTPayment = Payments(oMain)(0)
        Assert.Equal(40, oPayment.VendorID)
        Assert.Equal("Ann Lee", oPayment.ContactName)
        Assert.Equal("ann@acme.example", oPayment.ContactEmail)
        Assert.Equal("Acme Bank", oPayment.EFTBankName)
        ' TransactionDetails holds Object items, so the first detail is cast to read the invoice's
        ' 300.
        Assert.Equal(300D, CType(oPayment.TransactionDetails(0), cEFTTransactionDetail).InvoiceAmount)

        Find(Of ComboBox)(oMain, "cboBanks").SelectedValue = 3
        Find(Of ComboBox)(oMain, "cboSystemForDateRange").SelectedValue = EEltelixSystems.bbEltelix_PY_System
        ' Check 1004 is also on bank 3 and in range, but it is AP, so only payroll check 5001
        ' comes back.
        Assert.Equal({5001}, Search(oMain))
        ' The payroll check has no employee behind it, so the contact e-mail is this placeholder
        ' text.
        Assert.Equal("<Employee Not Available>", Payments(oMain)(0).ContactEmail)
    End Sub

    <Fact>
    Public Sub DateRangeSearchTakesDraftsAndNotifiedPaymentsWhenSetTo()
        Dim oMain As frmMain = Open("radSearchByDateRange", True, False)
        Find(Of DateTimePicker)(oMain, "dtpFrom").Value = #3/4/2024#
        Find(Of DateTimePicker)(oMain, "dtpTo").Value = #3/6/2024#

        ' With drafts and notified payments allowed, 1002 and 1003 join 1001. OrderBy is used
        ' because the grid's order is not what is tested.
        Assert.Equal({1001, 1002, 1003}, Search(oMain).OrderBy(Function(i) i))
        ' Only 1003 has the marker, so only it is flagged as NoticeSent.
        Assert.Equal({1003}, Payments(oMain).Where(Function(p) p.NoticeSent).Select(Function(p) p.CheckNumber))
    End Sub

    <Fact>
    Public Sub CheckNumberSearchSwapsAReversedRangeAndTakesABlankEnd()
        Dim oMain As frmMain = Open("radSearchByNumber", False, False)

        ' Draft 1002 is inside the range but drafts are off, leaving 1001 and 1003.
        Assert.Equal({1001, 1003}, SearchByNumbers(oMain, "1003", "1001"))
        Assert.Equal("1001", Find(Of TextBox)(oMain, "txtStartNum").Text)
        Assert.Equal("1003", Find(Of TextBox)(oMain, "txtEndNum").Text)

        ' A blank end leaves the range open upward: 1003 and 1005, since 1004 is on bank 3.
        Assert.Equal({1003, 1005}, SearchByNumbers(oMain, "1003", ""))
        cEFTSettings.ExcludeAlreadyAnnouncedPayments = True
        ' With exclusion on, 1003 and 1005 drop for their marker and 1002 as a draft.
        Assert.Equal({1001}, SearchByNumbers(oMain, "1001", ""))
    End Sub

    <Fact>
    Public Sub SearchRefusesNumbersThatAreNotNumbersAMissingBankAndMissingSettings()
        Dim oMain As frmMain = Open("radSearchByNumber", False, False)
        Using answers As New DialogAnswerer()
            SearchByNumbers(oMain, "10a", "")
            SearchByNumbers(oMain, "1001", "x")
            ' The bank is cleared twice; the bank box that follows shows no bank is selected after
            ' this.
            Find(Of ComboBox)(oMain, "cboBanks").SelectedIndex = -1
            Find(Of ComboBox)(oMain, "cboBanks").SelectedIndex = -1
            SearchByNumbers(oMain, "1001", "")
            Find(Of ComboBox)(oMain, "cboBanks").SelectedValue = 5
            cEFTSettings.ContactPhoneTypeID_Email = 0
            ' A zero e-mail phone type ID stops the search before it runs, so the grid is empty.
            Assert.Empty(SearchByNumbers(oMain, "1001", ""))
            ' Each search meets exactly one refusal, and the boxes appear in that order.
            Assert.Equal({"Invalid Starting Check Number: Please enter a numeric value for the starting check number.",
                          "Invalid Ending Check Number: Please enter a numeric value for the ending check number, or leave the field blank.",
                          "Bank Account: Please select a valid bank account first.",
                          "Configuration: Please configure your settings before searching for payments."}, answers.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub QuerySearchFindsTheQuerysPayments()
        ' Notice-sent payments are set to be excluded here.
        Dim oMain As frmMain = Open("radSearchByAPQuery", False, True)
        Find(Of ComboBox)(oMain, "cboQueriesAPPayments").SelectedValue = 11
        ' Check 1003 carries the marker and is still returned, so the query search does not apply
        ' that exclusion.
        Assert.Equal({1001, 1003}, Search(oMain))
        Assert.Equal("ann@acme.example", Payments(oMain)(1).ContactEmail)

        Find(Of RadioButton)(oMain, "radSearchByPYQuery").Checked = True
        Find(Of ComboBox)(oMain, "cboQueriesPayrollPayments").SelectedValue = 21
        ' The bank is still 5 while check 5001 is on bank 3, so the query search does not filter
        ' by bank either.
        Assert.Equal({5001}, Search(oMain))
    End Sub

    <Fact>
    Public Sub ResetTakesTheNoticeSentMarkerOffOneRowOrAllRows()
        Dim oMain As frmMain = Open("radSearchByNumber", False, False)
        ' All three AP checks on bank 5 from 1001 up, since the draft is left out.
        Assert.Equal({1001, 1003, 1005}, SearchByNumbers(oMain, "1001", ""))
        ' A right-click with no row selected selects the row under the pointer.
        Dim oGrid = Find(Of DataGridView)(oMain, "dgvPayments")
        oGrid.ClearSelection()
        ' The right button goes down on cell 2 of row 1 while nothing is selected.
        Click(oMain, "dgvPayments_CellMouseDown", oGrid, New DataGridViewCellMouseEventArgs(2, 1, 0, 0, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)))
        Assert.Equal({1}, oGrid.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index))

        Using New DialogAnswerer(DialogResult.Yes)
            ' Row 1 is check 1003, and the Yes answers the confirmation.
            Menu(oMain, "mnuResetStatus", 1)
        End Using
        ' Only the marker is cut from 1003's notes; the text before it stays.
        Assert.Equal("Paid", SavedNotes(103))
        ' The one-row reset leaves 1005's notes as they were.
        Assert.Equal(SENT, SavedNotes(105))
        ' The grid's payments reflect the reset at once.
        Assert.Equal({False, False, True}, Payments(oMain).Select(Function(p) p.NoticeSent))

        Using New DialogAnswerer(DialogResult.Yes)
            Menu(oMain, "mnuResetStatusALL", 0)
        End Using
        ' The notes of 1005 were nothing but the marker, so they end up empty.
        Assert.Equal("", SavedNotes(105))
        Assert.False(Payments(oMain)(2).NoticeSent)
    End Sub

    <Fact>
    Public Sub SetEmailReplacesTheContactsEmailPhones()
        ' The set-email test starts from the number search.
        Dim oMain As frmMain = Open("radSearchByNumber", False, False)
        ' A second e-mail phone, so the old ones are removed one after another.
        TestData.AddRow(HostData.Set, "Phones", "PHONESID", 3, "PARENTID", 41, "PHONETYPE", "Email", "NUM", "accounts@acme.example")
        ' Both rows found, 1001 and 1003, belong to vendor 40 and contact 41.
        SearchByNumbers(oMain, "1001", "1003")

        Using answers As New DialogAnswerer()
            answers.Acting(Of frmSetEmail)(
                Sub(f)
                    ' The current e-mail phones are offered joined with ", ".
                    Assert.Equal("ann@acme.example, accounts@acme.example", Find(Of TextBox)(f, "txtEmail").Text)
                    ' The new text holds a blank entry between two addresses.
                    Find(Of TextBox)(f, "txtEmail").Text = "ann@new.example, ,billing@acme.example"
                    f.DialogResult = DialogResult.OK
                End Sub)
            Menu(oMain, "mnuSetEmail", 0)
        End Using

        ' Both payments share contact 41, so both show the text as typed, blank entry included.
        Assert.Equal({"ann@new.example, ,billing@acme.example", "ann@new.example, ,billing@acme.example"}, Payments(oMain).Select(Function(p) p.ContactEmail))
        ' Reloading the file shows what was saved, not the in-memory rows.
        HostData.Load(HostData.FileName)
        ' Both old e-mail phones are gone and the blank entry made no row, while the plain phone
        ' stays. The rows are sorted because their order is not tested.
        Assert.Equal({"Email ann@new.example", "Email billing@acme.example", "Phone 555-0100"},
                     HostData.Children("Phones", "PARENTID", 41).Select(Function(r) r("PHONETYPE") & " " & r("NUM")).OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub ViewCommandsShowTheRecordsAndThePayStubStopsAtTheEmployee()
        Dim oMain As frmMain = Open("radSearchByNumber", False, False)
        ' A single check, 1001, so both view commands act on it.
        SearchByNumbers(oMain, "1001", "1001")
        Dim lsShown As New List(Of String)
        Using answers As New DialogAnswerer()
            For Each sItem In {"mnuViewCheck", "mnuViewVendor"}
                answers.Acting(Of Form)(
                    Sub(f)
                        ' Each view form is expected to hold exactly one ListView of field name
                        ' and value; only CHECKNUMBER and VENDORNAME are kept.
                        lsShown.Add(f.Text & ": " & String.Join(" ", f.Controls.OfType(Of ListView)().Single().Items.Cast(Of ListViewItem)().
                                    Where(Function(i) i.Text = "CHECKNUMBER" OrElse i.Text = "VENDORNAME").Select(Function(i) i.SubItems(1).Text)))
                        f.Close()
                    End Sub)
                Menu(oMain, sItem, 0)
            Next
        End Using
        ' The forms are titled with the table they show.
        Assert.Equal({"Checks: 1001", "AP7Vendors: Acme Supply"}, lsShown)

        ' Payroll: the employee record is a class of the host's COM server, which Mono cannot make.
        Find(Of ComboBox)(oMain, "cboBanks").SelectedValue = 3
        Find(Of ComboBox)(oMain, "cboSystemForCheckRange").SelectedValue = EEltelixSystems.bbEltelix_PY_System
        ' The payroll check 5001 on bank 3.
        SearchByNumbers(oMain, "5001", "")
        ' The stub file is named after check ID 201 under the common application data folder.
        Dim sStub As String = Application.CommonAppDataPath & "\201.PDF"
        ' Deleted first, so the read at the end proves a new file was written.
        File.Delete(sStub)
        Using answers As New DialogAnswerer()
            Menu(oMain, "mnuViewEmployee", 0)
            Menu(oMain, "mnuCheckStub", 0)
            ' Both the employee view and the stub report their errors in boxes.
            Assert.All(answers.Seen, Sub(s) Assert.Contains("ole32", s))
            Assert.EndsWith("[CPS 18]'.", answers.Seen(1))
        End Using
        ' The stub is still written as a PDF even though the stub command showed an error box.
        Assert.StartsWith("%PDF", File.ReadAllText(sStub))
        File.Delete(sStub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridAsTabSeparatedText()
        Dim oMain As frmMain = Open("radSearchByNumber", False, False)
        ' Two rows, 1001 and 1003.
        SearchByNumbers(oMain, "1001", "1003")
        Dim sFile As String = Path.Combine(Path.GetTempPath(), "eft-export-" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            Using answers As New DialogAnswerer()
                ' The save dialog is answered with the temp path.
                answers.SavingAs(sFile)
                Menu(oMain, "mnuExport", 0)
                Assert.Equal("Export Successful: An export file was created on your desktop:" & vbNewLine & vbNewLine & sFile, answers.Seen.Single())
            End Using
            Dim lsLines = File.ReadAllLines(sFile)
            ' The header's first column is blank, then the visible column titles.
            Assert.Equal(vbTab & "Check #" & vbTab & "Date" & vbTab & "Amount" & vbTab & "Payee" & vbTab & "Contact" & vbTab & "Email", lsLines(0))
            ' The date is compared through CStr so it matches in any culture, and 300D is written
            ' as "300".
            Assert.Equal({"", "1001", CStr(#3/4/2024#), "300", "Payee 1001", "Ann Lee", "ann@acme.example"}, lsLines(1).Split(CChar(vbTab)))
            ' A header plus the two rows found.
            Assert.Equal(3, lsLines.Length)
        Finally
            File.Delete(sFile)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the test's windows after each test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

End Class
