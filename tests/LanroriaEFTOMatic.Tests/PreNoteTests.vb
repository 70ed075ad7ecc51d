''' <summary>
''' Vendor pre-notes, opened from the settings with a pre-note vendor query.
''' </summary>
Public Class PreNoteTests
    Implements IDisposable

    ''' <summary>
    ''' Serves both as the installed-products value and as each query's system mask, so the
    ''' session's product and the queries' system agree.
    ''' </summary>
    Private Const AP As Integer = EEltelixSystems.bbEltelix_AP_System
    ''' <summary>
    ''' The loop and the extra query row below give this query vendors 1, 2 and 3, where vendor 3 is
    ''' the one row without an e-mail.
    ''' </summary>
    Private Const QUERY As Integer = 9
    ''' <summary>
    ''' Holds vendors 3 and 4 only. Neither has an e-mail, and vendor 4's bank is not a pre-note.
    ''' </summary>
    Private Const QUERY_NO_EMAIL As Integer = 8
    ''' <summary>
    ''' The safe account number shows eight X's and then the last four digits. For example,
    ''' 900000002422 becomes XXXXXXXX2422, as the preview assert expects.
    ''' </summary>
    Private Const TEMPLATE As String = "Dear {%PRIMARY_CONTACT_NAME%}, from now on {%VENDOR_NAME%} is paid into " &
        "{%PRENOTE_ACCT_TYPE%} account {%PRENOTE_ACCT_NUM_SAFE%} at {%PRENOTE_BANK_NAME%}."

    ''' <summary>
    ''' A pre-note query of three vendors with a pre-note EFT bank each, the third one's contact with
    ''' no e-mail, and a query of that vendor and one whose bank is no pre-note. The settings stream has
    ''' the EULA accepted, e-mail as the contact type and an action type for the vendors.
    ''' </summary>
    Private Shared Function Vendors() As DataSet
        ' Each test builds its data from an empty set, so nothing carries over from another test.
        Dim ds As DataSet = TestData.Empty()
        ' User 7 is the ID that the settings stream at the end lists among the accepted EULA
        ' users.
        TestData.AddRow(ds, "Session", "UserID", 7, "UserName", "Clerk", "IsSupervisor", True, "DatabaseName", "Test Org")
        TestData.AddRow(ds, "GeneralInfo", "SERIALNUMBER", "TEST-0042", "INSTALLEDPRODUCTS", AP)
        TestData.AddRow(ds, "Queries", "QUERIES7ID", QUERY, "SYSTEMMASK", AP, "NAME", "New EFT vendors", "TYPE", bbQueryTypes.QTYPE_APVENDORS, "HIDDEN", False)
        TestData.AddRow(ds, "Queries", "QUERIES7ID", QUERY_NO_EMAIL, "SYSTEMMASK", AP, "NAME", "Freight", "TYPE", bbQueryTypes.QTYPE_APVENDORS, "HIDDEN", False)
        ' Each tuple is (ID, vendor name, contact name). The ID is reused as the vendor, contact,
        ' phone, EFT bank and query record ID.
        For Each v In {(1, "Acme Supply", "Ann Lee"), (2, "Birch Paper", "Bo Park"), (3, "Cole Freight", "Cy Moss"), (4, "Dale Freight", "Di Ray")}
            TestData.AddRow(ds, "AP7Vendors", "AP7VENDORSID", v.Item1, "USERDEFINEDID", "V" & v.Item1, "VENDORNAME", v.Item2)
            ' The contact ID equals the vendor ID, which lets the phone row below point at the
            ' contact through the same number.
            TestData.AddRow(ds, "AP7VendorContacts", "AP7VENDORCONTACTSID", v.Item1, "AP7VENDORSID", v.Item1, "ISPRIMARY", True,
                            "FULLNAME", v.Item3, "ADDRESSBLOCK", v.Item1 & " Main Street", "CITY", "Springfield", "STATE", "IL", "POSTCODE", "62701")
            ' Only vendors 1 and 2 get an e-mail phone. Its type "Email" matches the contact phone
            ' type named in the settings stream.
            If v.Item1 < 3 Then TestData.AddRow(ds, "Phones", "PHONESID", v.Item1, "PARENTID", v.Item1, "PHONETYPE", "Email", "NUM", "vendor" & v.Item1 & "@example.com")
            ' The account number for ID 2 is "90000000" & 2 & "42" & 2 = 900000002422, and the
            ' routing number is 011000012. Vendors 1 to 3 are pre-notes and vendor 4 is a plain
            ' EFT bank, which is what puts vendor 4 into the "Excluded Vendors" box.
            TestData.AddRow(ds, "AP7VendorEFTBanks", "EFTBANKSID", v.Item1, "AP7VENDORSID", v.Item1, "BANKNAME", "Bank " & v.Item1, "ACCOUNTTYPE", "Checking",
                            "ACCOUNTNUMBER", "90000000" & v.Item1 & "42" & v.Item1, "ROUTINGNUMBER", "01100001" & v.Item1, "EFTSTATUS", If(v.Item1 < 4, EST_APVendorEFTBankStatus.staticentry_APVendorEFTBankStatus_PreNote, EST_APVendorEFTBankStatus.staticentry_APVendorEFTBankStatus_EFT))
            ' Vendors 1 and 2 go into QUERY, and vendors 3 and 4 into QUERY_NO_EMAIL.
            TestData.AddRow(ds, "QueryRows", "QUERIES7ID", If(v.Item1 < 3, QUERY, QUERY_NO_EMAIL), "QRECID", v.Item1)
        Next
        ' Vendor 3 is also put into QUERY, so the send there meets one row it has to set apart.
        TestData.AddRow(ds, "QueryRows", "QUERIES7ID", QUERY, "QRECID", 3)
        ' The vendor action type given here, "EFT pre-note", is the ACTIONTYPE that the saved
        ' vendor actions carry in the first test.
        TestData.AddRow(ds, "TextStreams", "NAME", cEFTSettings.TEXTSTREAM_SETTINGS_KEY, "TEXT",
                        "<cEFTSettings><zAcceptedEULAUsers1>|7</zAcceptedEULAUsers1><zContactPhoneType_Email>Email</zContactPhoneType_Email>" &
                        "<zVendorActionType>EFT pre-note</zVendorActionType></cEFTSettings>")
        Return ds
    End Function

    ''' <summary>
    ''' Opens the main window on the vendors; the sends go to the test's SMTP server from the
    ''' organisation's address with the pre-note template.
    ''' </summary>
    Private Shared Function Start(iPort As Integer, bTestMode As Boolean) As frmMain
        ' The e-mail settings are assigned only after the window is started on the data, so the
        ' assignments below are the values the tests run with.
        Dim oMain As frmMain = Ui.StartMainWindow(Vendors())
        ' The loopback address together with the port of the test's mailbox; the test that sends
        ' nothing passes 25.
        cEFTSettings.EMAIL_SMTPServer = "127.0.0.1"
        cEFTSettings.EMAIL_SMTPPort = iPort
        cEFTSettings.EMAIL_FromAddress = "payables@example.org"
        cEFTSettings.EMAIL_FromName = "Payables"
        cEFTSettings.EMAIL_BCCSender = False
        ' In test mode the third test expects every message to go to the From address and no
        ' vendor action to be added.
        cEFTSettings.TEST_MODE = bTestMode
        ' HTMLFormat is True, so the sent messages are read through HtmlBody below.
        cEFTSettings.EMAIL_PreNoteTemplate = New cEmailTemplate With {.Name = "Pre-note", .System = EEltelixSystems.bbEltelix_FAWEBAO_System, .Subject = "EFT pre-note", .Body = TEMPLATE, .HTMLFormat = True}
        Return oMain
    End Function

    ''' <summary>
    ''' Opens the pre-notes form straight on a query ID, without passing through the settings
    ''' window.
    ''' </summary>
    Private Shared Function Opened(iQueryID As Integer) As frmVendorPreNotes
        Dim oForm As New frmVendorPreNotes(iQueryID)
        oForm.Show()
        Return oForm
    End Function

    ''' <summary>
    ''' A right-click on the row and the grid menu's command, as the user picks it.
    ''' </summary>
    Private Shared Sub Menu(oForm As frmVendorPreNotes, iRow As Integer, sItem As String)
        ' The grid handlers are raised in the order a user makes them: the pointer enters the
        ' cell, the right button goes down on it, then the item is picked. The column is always 1
        ' and the row index is zero-based.
        Click(oForm, "dgvVendors_CellMouseEnter", oForm.dgvVendors, New DataGridViewCellEventArgs(1, iRow))
        Click(oForm, "dgvVendors_CellMouseDown", oForm.dgvVendors, New DataGridViewCellMouseEventArgs(1, iRow, 0, 0, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)))
        ' The menu item is looked up by name in the grid's own context menu.
        Click(oForm, "moDGVMenu_ItemClicked", oForm.dgvVendors.ContextMenuStrip, New ToolStripItemClickedEventArgs(oForm.dgvVendors.ContextMenuStrip.Items(sItem)))
    End Sub

    ''' <summary>
    ''' Works a window, then closes it, also when the work fails (which the asserts then show).
    ''' </summary>
    Private Shared Function Closing(Of T As Form)(act As Action(Of T)) As Action(Of T)
        ' Close sits in a Finally, so it runs even when act throws; the exception still reaches
        ' the test.
        Return Sub(oForm)
                   Try
                       act(oForm)
                   Finally
                       oForm.Close()
                   End Try
               End Sub
    End Function

    ''' <summary>
    ''' The vendor actions that the data file holds.
    ''' </summary>
    Private Shared Function Actions() As String()
        Dim ds As New DataSet()
        ' Reads the data file the host saved, with its schema, rather than the in-memory set.
        ds.ReadXml(HostData.FileName, XmlReadMode.ReadSchema)
        ' Rows are sorted by PARENTID and each becomes "parent|type|description". An empty table
        ' gives an empty array, which the tests that send nothing assert.
        Return ds.Tables("AP7VendorActions").Select("", "PARENTID").Select(Function(r) String.Join("|", r("PARENTID"), r("ACTIONTYPE"), r("DESCRIPTION"))).ToArray()
    End Function

    <Fact>
    Public Sub SettingsOpenTheQuerysPreNotesThatPreviewExportAndSendOneEmailAVendorWithItsBankObscured()
        ' A fresh temp file name, so runs do not collide over the export.
        Dim sExport As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xls")
        Using box As New SmtpMailbox()
            Dim oMain As frmMain = Start(box.Port, False)
            Dim sPreview As String = Nothing, oGrid As DataGridView = Nothing
            ' Boxes take these answers in the order they appear: OK for the export notice and Yes
            ' for the send question.
            Using answers As New DialogAnswerer(DialogResult.OK, DialogResult.Yes)
                ' Choosing the query in the settings window and clicking its pre-note send button
                ' opens the pre-notes form, which the next handler works.
                answers.SavingAs(sExport).Acting(Closing(
                    Sub(oConfig As frmConfig)
                        Find(Of ComboBox)(oConfig, "cboPreNoteVendorQuery").SelectedValue = QUERY
                        Click(oConfig, "cmdVendorPreNote_SendEmails_Click")
                    End Sub))
                ' Previews row 1 (vendor 2), exports with row 0 under the pointer, then sends.
                ' Sending is accepted only because a preview was made first.
                answers.Acting(Closing(
                    Sub(oPreNotes As frmVendorPreNotes)
                        oGrid = oPreNotes.dgvVendors
                        Menu(oPreNotes, 1, "mnuPreview")
                        Menu(oPreNotes, 0, "mnuExport")
                        Click(oPreNotes, "cmdSendNotifications_Click")
                    End Sub))
                ' The preview's pane has no HTML engine here: the body it is given is the one made for
                ' the row it shows.
                answers.Acting(Closing(
                    Sub(oPreview As frmPreview)
                        ' The body is rebuilt from the grid's selected row, which the preview left
                        ' on row 1.
                        sPreview = String.Join(" | ", oPreview.lblRecipient.Text, oPreview.lblSender.Text, oPreview.lblSubject.Text,
                            cEFTCommon.CreateEmailBody_PreNote(CType(oGrid.SelectedRows(0).DataBoundItem, cPreNoteVendor), TEMPLATE, True))
                    End Sub))
                ' This single click starts the whole chain; each Acting handler runs as its form
                ' opens.
                Click(oMain, "cmdSettings_Click")

                Assert.Equal("vendor2@example.com | Payables <payables@example.org> | EFT pre-note | " &
                             "Dear Bo Park, from now on Birch Paper is paid into Checking account XXXXXXXX2422 at Bank 2.", sPreview)
                Assert.Equal({"Export Successful", "Send Notifications?", "Sending Complete"}, answers.Seen.Select(Function(s) s.Substring(0, s.IndexOf(":"))))
                ' Only 2 of the query's 3 vendors are mailed, because vendor 3 has no e-mail.
                Assert.Equal("Sending Complete: You successfully sent 2 email notifications.", answers.Seen(2))
            End Using
            ' One tab-separated line per grid row with no header line. Vendor 3 is included with a
            ' blank e-mail, and the account number is written in full.
            Assert.Equal({"Acme Supply	Ann Lee	vendor1@example.com	Bank 1	011000011	900000001421",
                          "Birch Paper	Bo Park	vendor2@example.com	Bank 2	011000012	900000002422",
                          "Cole Freight	Cy Moss		Bank 3	011000013	900000003423"}, IO.File.ReadAllLines(sExport))

            Dim aMail = box.Messages()
            ' Messages are compared in the order the mailbox received them, which follows the
            ' grid's rows.
            Assert.Equal({"vendor1@example.com", "vendor2@example.com"}, aMail.Select(Function(m) m.To.ToString()))
            Assert.All(aMail, Sub(m) Assert.Equal("EFT pre-note", m.Subject))
            Assert.Equal({"Dear Ann Lee, from now on Acme Supply is paid into Checking account XXXXXXXX1421 at Bank 1.",
                          "Dear Bo Park, from now on Birch Paper is paid into Checking account XXXXXXXX2422 at Bank 2."}, aMail.Select(Function(m) m.HtmlBody.TrimEnd()))
            ' One action per mailed vendor, with the recipient in the description; vendor 3 gets
            ' none.
            Assert.Equal({"1|EFT pre-note|Pre-note email sent to:'vendor1@example.com'.", "2|EFT pre-note|Pre-note email sent to:'vendor2@example.com'."}, Actions())
        End Using
        IO.File.Delete(sExport)
    End Sub

    <Fact>
    Public Sub RowsWithoutEmailAreSetApartAndSendRefusesBeforeAPreviewAndWithNoVendorToMail()
        ' Port 25 is enough here because no send gets as far as the server.
        Start(25, False)
        ' No answers are queued; the boxes are only recorded in Seen.
        Using answers As New DialogAnswerer()
            Dim oAll As frmVendorPreNotes = Opened(QUERY)
            ' Sending before any preview yields the "Preview Required" box.
            Click(oAll, "cmdSendNotifications_Click")
            ' Opening the query whose vendor 4 has no pre-note bank raises the "Excluded Vendors"
            ' box, which lists only that vendor.
            Dim oNone As frmVendorPreNotes = Opened(QUERY_NO_EMAIL)
            Menu(oNone, 0, "mnuPreview")
            ' With the only row greyed out, the send finds no vendor and shows "No Vendors
            ' Selected".
            Click(oNone, "cmdSendNotifications_Click")

            Assert.Equal({"Preview Required", "Excluded Vendors", "Email Preview", "No Vendors Selected"}, answers.Seen.Select(Function(s) s.Substring(0, s.IndexOf(":"))))
            Assert.Equal("Excluded Vendors: The following vendors did not have an EFT bank record with a Pre-note status:" & vbCrLf & "Dale Freight", answers.Seen(1))
            ' The e-mail-less row of vendor 3 is light gray and read-only; the two rows with an
            ' e-mail stay white and editable.
            Assert.Equal({"White False", "White False", "LightGray True"}, oAll.dgvVendors.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.DefaultCellStyle.BackColor.Name & " " & r.ReadOnly))
            ' Only vendor 3 remains in this query, because vendor 4 is left out for having no
            ' pre-note bank.
            Assert.Equal({"Cole Freight LightGray"}, oNone.dgvVendors.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value & " " & r.DefaultCellStyle.BackColor.Name))
        End Using
        ' Nothing was sent, so the saved file has no vendor action.
        Assert.Empty(Actions())
    End Sub

    <Fact>
    Public Sub InTestModeEachPreNoteGoesToTheSenderAndNoActionIsAdded()
        Using box As New SmtpMailbox()
            ' Test mode is on, with the mailbox port.
            Start(box.Port, True)
            Using answers As New DialogAnswerer(DialogResult.OK, DialogResult.Yes)
                Dim oForm As frmVendorPreNotes = Opened(QUERY)
                Menu(oForm, 0, "mnuPreview")
                Click(oForm, "cmdSendNotifications_Click")
                ' Test mode adds "... to yourself." to the count in the final box.
                Assert.Equal("Sending Complete: You successfully sent 2 email notifications... to yourself.", answers.Seen.Last())
            End Using
            ' The X-RcptTo header shows where each message really went: both to the From address,
            ' not to the vendors.
            Assert.Equal({"payables@example.org", "payables@example.org"}, box.Messages().Select(Function(m) m.Headers("X-RcptTo")))
            ' The body is still made for the vendor's contact; only the recipient changes.
            Assert.StartsWith("Dear Ann Lee,", box.Messages()(0).HtmlBody)
        End Using
        ' Test mode adds no vendor action.
        Assert.Empty(Actions())
    End Sub

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so every window a test
    ''' opened is closed before the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

End Class
