Imports System.IO
Imports System.Reflection
Imports PdfSharp.Pdf.IO

''' <summary>
''' The 1099 and purchase-order forms tab.
''' </summary>
Public Class FormsTabTests
    Implements IDisposable

    ''' <summary>
    ''' Serves both as the installed product in GeneralInfo and as each query's SYSTEMMASK, so the
    ''' product row and the query rows name the same system.
    ''' </summary>
    Private Const AP As Integer = EEltelixSystems.bbEltelix_AP_System

    ''' <summary>
    ''' Three vendors: Acme's primary contact is also its 1099 address, Blue River's 1099 address is
    ''' another contact than its primary one, and Cedar has a phone but no e-mail. One purchase order
    ''' of Blue River, a 1099 query and a purchase-order query, one report format of each type, an
    ''' AP template and the settings (e-mail phone type, action types, the test's SMTP server).
    ''' </summary>
    Private Shared Function Organisation(iPort As Integer) As DataSet
        ' Organisation starts from an empty host data set; each AddRow call names a table, then
        ' alternates column names and values for one row.
        Dim ds As DataSet = TestData.Empty()
        ' User 7 is the same user the settings stream below lists in zAcceptedEULAUsers1.
        TestData.AddRow(ds, "Session", "UserID", 7, "UserName", "Clerk", "IsSupervisor", False, "DatabaseName", "Test Org")
        TestData.AddRow(ds, "GeneralInfo", "SERIALNUMBER", "TEST-0042", "INSTALLEDPRODUCTS", AP)
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 1, "CODETABLESID", ECodeTableNumbers.ctnumPhoneType, "LONGDESCRIPTION", "Phone", "ACTIVE", True)
        ' Entry 3 is the Email phone type; the settings repeat its ID and description, and the
        ' Phones rows name their type by that description.
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 3, "CODETABLESID", ECodeTableNumbers.ctnumPhoneType, "LONGDESCRIPTION", "Email", "ACTIVE", True)
        ' Entries 11, 21 and 22 are the action types the settings name for EFT notices, 1099
        ' e-mails and PO e-mails; the tests read their descriptions back from AP7VendorActions.
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 11, "CODETABLESID", ECodeTableNumbers.ctnumAPActionType, "LONGDESCRIPTION", "EFT notice", "ACTIVE", True)
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 21, "CODETABLESID", ECodeTableNumbers.ctnumAPActionType, "LONGDESCRIPTION", "1099 e-mailed", "ACTIVE", True)
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 22, "CODETABLESID", ECodeTableNumbers.ctnumAPActionType, "LONGDESCRIPTION", "PO e-mailed", "ACTIVE", True)
        TestData.AddRow(ds, "AP7Vendors", "AP7VENDORSID", 1, "VENDORNAME", "Acme Office Supply")
        TestData.AddRow(ds, "AP7Vendors", "AP7VENDORSID", 2, "VENDORNAME", "Blue River Printing")
        TestData.AddRow(ds, "AP7Vendors", "AP7VENDORSID", 3, "VENDORNAME", "Cedar Facilities")
        ' Contact 11 is both primary and 1099 address, so vendor 1's address, e-mail and contact
        ' come from one row.
        TestData.AddRow(ds, "AP7VendorContacts", "AP7VENDORCONTACTSID", 11, "AP7VENDORSID", 1, "ISPRIMARY", True, "IS1099ADDRESS", True,
                        "POSITION", "Accounts Receivable", "FULLNAME", "Jane Smith", "ADDRESSBLOCK", "12 Market Street")
        ' Vendor 2's primary contact has a blank POSITION and DESCRIPTION; the tests expect its
        ' FULLNAME to be shown as the primary contact.
        TestData.AddRow(ds, "AP7VendorContacts", "AP7VENDORCONTACTSID", 21, "AP7VENDORSID", 2, "ISPRIMARY", True, "IS1099ADDRESS", False,
                        "POSITION", "", "DESCRIPTION", "", "FULLNAME", "Robert Brown", "ADDRESSBLOCK", "48 River Road")
        ' Contact 22 is vendor 2's 1099 address but not its primary; the tests expect its e-mail
        ' and ADDRESSBLOCK to be used instead of the primary contact's.
        TestData.AddRow(ds, "AP7VendorContacts", "AP7VENDORCONTACTSID", 22, "AP7VENDORSID", 2, "ISPRIMARY", False, "IS1099ADDRESS", True,
                        "FULLNAME", "Tax Office", "ADDRESSBLOCK", "PO Box 9")
        TestData.AddRow(ds, "AP7VendorContacts", "AP7VENDORCONTACTSID", 31, "AP7VENDORSID", 3, "ISPRIMARY", True, "IS1099ADDRESS", True,
                        "POSITION", "Owner", "FULLNAME", "Carol White", "ADDRESSBLOCK", "7 Cedar Lane")
        ' Phones belong to contacts through PARENTID; contact 31 has only a Phone row, which
        ' leaves vendor 3 with an empty e-mail address.
        TestData.AddRow(ds, "Phones", "PHONESID", 1, "PARENTID", 11, "PHONETYPE", "Email", "NUM", "jane@acme.example")
        TestData.AddRow(ds, "Phones", "PHONESID", 2, "PARENTID", 11, "PHONETYPE", "Phone", "NUM", "555-0101")
        TestData.AddRow(ds, "Phones", "PHONESID", 3, "PARENTID", 21, "PHONETYPE", "Email", "NUM", "robert@blue.example")
        TestData.AddRow(ds, "Phones", "PHONESID", 4, "PARENTID", 22, "PHONETYPE", "Email", "NUM", "tax@blue.example")
        TestData.AddRow(ds, "Phones", "PHONESID", 5, "PARENTID", 31, "PHONETYPE", "Phone", "NUM", "555-0103")
        ' The one purchase order belongs to vendor 2, so purchase-order mode yields a single
        ' recipient, vendor 2 with order 8.
        TestData.AddRow(ds, "AP7PurchaseOrders", "AP7PURCHASEORDERSID", 8, "AP7VENDORSID", 2, "PURCHASEORDERNUMBER", "PO-2026-008", "DESCRIPTION", "Annual report")
        ' Query 31 returns vendor IDs and query 32 purchase-order IDs; the QueryRows below list
        ' the record IDs each query returns.
        TestData.AddRow(ds, "Queries", "QUERIES7ID", 31, "SYSTEMMASK", AP, "NAME", "1099 vendors", "TYPE", bbQueryTypes.QTYPE_APVENDORS, "HIDDEN", False)
        TestData.AddRow(ds, "Queries", "QUERIES7ID", 32, "SYSTEMMASK", AP, "NAME", "Open purchase orders", "TYPE", bbQueryTypes.QTYPE_APPURCHASEORDER, "HIDDEN", False)
        ' The 1099 query returns all three vendors, including the one with no e-mail.
        For Each iVendor In {1, 2, 3}
            TestData.AddRow(ds, "QueryRows", "QUERIES7ID", 31, "QRECID", iVendor)
        Next
        TestData.AddRow(ds, "QueryRows", "QUERIES7ID", 32, "QRECID", 8)
        ' There is exactly one report per form type, so each mode's format combo holds one entry;
        ' the report's Name is what the tests expect as the attached PDF's title.
        TestData.AddRow(ds, "Reports", "ReportID", 1, "Name", "1099-MISC 2026", "ReportType", Ebbrep_ReportTypes.gartadex_AP_1099Forms)
        TestData.AddRow(ds, "ReportParameters", "ReportID", 1, "ParameterID", 1, "Value", "2026")
        TestData.AddRow(ds, "ReportParameters", "ReportID", 1, "ParameterID", 2, "Value", "False")
        TestData.AddRow(ds, "Reports", "ReportID", 2, "Name", "Purchase order form", "ReportType", Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders)
        TestData.AddRow(ds, "ReportParameters", "ReportID", 2, "ParameterID", 12, "Value", "PURPOUSO0LPP001")
        ' Settings are XML under TEXTSTREAM_SETTINGS_KEY; SMTP points at the loopback address on
        ' the test mailbox's port, with test mode, BCC and SSL off.
        TestData.AddRow(ds, "TextStreams", "NAME", cEFTSettings.TEXTSTREAM_SETTINGS_KEY, "TEXT",
                        "<cEFTSettings><zAcceptedEULAUsers1>|7</zAcceptedEULAUsers1>" &
                        "<zContactPhoneTypeID_Email>3</zContactPhoneTypeID_Email><zContactPhoneType_Email>Email</zContactPhoneType_Email>" &
                        "<zVendorActionTypeID>11</zVendorActionTypeID><zVendor1099ActionTypeID>21</zVendor1099ActionTypeID><zVendorPOActionTypeID>22</zVendorPOActionTypeID>" &
                        "<zTEST_MODE>false</zTEST_MODE><zEMAIL_BCCSender>false</zEMAIL_BCCSender><zEMAIL_SMTPSSL>false</zEMAIL_SMTPSSL>" &
                        "<zEMAIL_SMTPServer>127.0.0.1</zEMAIL_SMTPServer><zEMAIL_SMTPPort>" & iPort & "</zEMAIL_SMTPPort>" &
                        "<zEMAIL_FromAddress>ap@org.example</zEMAIL_FromAddress><zEMAIL_FromName>Accounts Payable</zEMAIL_FromName></cEFTSettings>")
        ' The template's stream name is the AP prefix plus "00" and its TextStreamID repeats it;
        ' in 1099 mode the purchase-order placeholder is empty, so the trimmed body ends at the
        ' address.
        TestData.AddRow(ds, "TextStreams", "NAME", cEmailTemplate.EMAIL_TEMPLATE_PREFIX_AP & "00", "TEXT",
                        "<cEmailTemplate><Name>Forms</Name><Subject>Your form</Subject><HTMLFormat>false</HTMLFormat>" &
                        "<TextStreamID>" & cEmailTemplate.EMAIL_TEMPLATE_PREFIX_AP & "00</TextStreamID>" &
                        "<Body>Dear {%CONTACT_NAME%} of {%VENDOR_NAME%}, {%VENDOR_ADDRESS%} {%PURCHASE_ORDER_NUMBER%}</Body></cEmailTemplate>")
        Return ds
    End Function

    ''' <summary>
    ''' Opens the forms tab in the mode given and lists the recipients of its query.
    ''' </summary>
    Private Shared Function OpenTab(iPort As Integer, bPurchaseOrders As Boolean) As frmMain
        ' The window is started over the organisation's host data, with the given port in its SMTP
        ' settings.
        Dim oMain As frmMain = Ui.StartMainWindow(Organisation(iPort))
        ' Controls are looked up by their designer names, so renaming one breaks these tests.
        Find(Of TabControl)(oMain, "TabControl1").SelectedTab = Find(Of TabPage)(oMain, "tab1099")
        ' The mode is set before a query is chosen, so the query combo lists the queries of that
        ' mode.
        If bPurchaseOrders Then Find(Of RadioButton)(oMain, "rdoPurchaseOrders").Checked = True
        ' Index 0 is the only query of the chosen mode.
        Find(Of ComboBox)(oMain, "cboQueriesRecipients").SelectedIndex = 0
        ' Click calls the named handler directly rather than pressing the button.
        Click(oMain, "cmdGetQueryResults_Click")
        Return oMain
    End Function

    ''' <summary>
    ''' Reads the grid's bound items, so the list reflects the grid as it is now; sent recipients
    ''' disappear from it.
    ''' </summary>
    Private Shared Function Recipients(oMain As frmMain) As List(Of c1099Recipient)
        Return Find(Of DataGridView)(oMain, "dgv1099Vendors").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CType(r.DataBoundItem, c1099Recipient)).ToList()
    End Function

    ''' <summary>
    ''' Selects every recipient with e-mail, previews the first e-mail and sends, answering the
    ''' questions with Yes.
    ''' </summary>
    Private Shared Function SendAll(oMain As frmMain) As List(Of String)
        ' Answers are used in the order boxes open: OK for the first, Yes for the second, and OK
        ' for every later one, such as the completion message.
        Using answers As New DialogAnswerer(DialogResult.OK, DialogResult.Yes)
            Click(oMain, "lnkSelectAllVendors_Click")
            ' PreviewEmail is private, so it is reached by reflection, with the recipients grid as
            ' its only argument.
            GetType(frmMain).GetMethod("PreviewEmail", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oMain, {Find(Of DataGridView)(oMain, "dgv1099Vendors")})
            Click(oMain, "btnSend1099s_Click")
            ' Seen is returned inside the Using block; leaving it stops the timer and rethrows any
            ' failed act.
            Return answers.Seen
        End Using
    End Function

    Private Shared Function Attachment(oMessage As MimeKit.MimeMessage) As PdfSharp.Pdf.PdfDocument
        ' Single fails the test unless the message carries exactly one MIME attachment.
        Dim oPart = oMessage.Attachments.OfType(Of MimeKit.MimePart)().Single()
        Dim oBytes As New MemoryStream()
        oPart.Content.DecodeTo(oBytes)
        ' DecodeTo leaves the stream at its end, so it is rewound before PdfReader reads it.
        oBytes.Position = 0
        Return PdfReader.Open(oBytes, PdfDocumentOpenMode.Import)
    End Function

    <Fact>
    Public Sub SendsEachSelected1099RecipientItsFormAsAPdfAndAddsAnAction()
        Using box As New SmtpMailbox()
            Dim oMain As frmMain = OpenTab(box.Port, False)
            ' In 1099 mode only 1099 formats and vendor queries are listed.
            Assert.Equal({"1099-MISC 2026"}, Texts(Find(Of ComboBox)(oMain, "cboReportFormat")))
            Assert.Equal({"1099 vendors"}, Texts(Find(Of ComboBox)(oMain, "cboQueriesRecipients")))
            Find(Of ComboBox)(oMain, "cboReportFormat").SelectedIndex = 0

            Dim seen = SendAll(oMain)

            ' Two e-mails, not three: vendor 3 has no e-mail address and cannot be selected.
            Assert.Equal("Sending Complete: You successfully sent 2 emails.", seen.Last())
            Dim oMessages = box.Messages()
            ' Messages arrive in grid order, and vendor 2's goes to its 1099 contact rather than
            ' its primary one.
            Assert.Equal({"jane@acme.example", "tax@blue.example"}, oMessages.Select(Function(m) m.To.ToString()).ToArray())
            Assert.Equal("Your form", oMessages(0).Subject)
            Assert.Equal("Dear Accounts Receivable of Acme Office Supply, 12 Market Street", oMessages(0).TextBody.Trim())
            For Each oMessage In oMessages
                Dim oPdf = Attachment(oMessage)
                Assert.Equal(1, oPdf.PageCount)
                Assert.Equal("1099-MISC 2026", oPdf.Info.Title)
            Next
            ' One action is added per vendor sent to, its PARENTID being the vendor's ID.
            Dim oActions = HostData.Table("AP7VendorActions").Rows.Cast(Of DataRow)().ToList()
            Assert.Equal({"1", "2"}, oActions.Select(Function(r) CStr(r("PARENTID"))).ToArray())
            Assert.All(oActions, Sub(r) Assert.Equal("1099 e-mailed", r("ACTIONTYPE")))
            Assert.StartsWith("1099 sent to:'jane@acme.example", CStr(oActions(0)("DESCRIPTION")))
            ' After a successful send every sent recipient has left the grid.
            Assert.Empty(Recipients(oMain))
        End Using
    End Sub

    ''' <summary>
    ''' A recipient's e-mails come from its 1099 address, else from its primary contact; one with no
    ''' e-mail phone can't be selected.
    ''' </summary>
    <Fact>
    Public Sub RecipientsTakeTheirAddressesFromThe1099AddressAndCannotBeSelectedWithoutEmail()
        ' Port 25 is never contacted, because this test sends nothing.
        Dim oMain As frmMain = OpenTab(25, False)
        Dim oRecips = Recipients(oMain)

        Assert.Equal({"Acme Office Supply", "Blue River Printing", "Cedar Facilities"}, oRecips.Select(Function(r) r.VendorName).ToArray())
        Assert.Equal({"jane@acme.example", "tax@blue.example", ""}, oRecips.Select(Function(r) r.EmailAddresses).ToArray())
        Assert.Equal({"Accounts Receivable", "Robert Brown", "Owner"}, oRecips.Select(Function(r) r.PrimaryContact).ToArray())
        Assert.Equal("PO Box 9", oRecips(1).AddressBlock)

        ' Changing the host data and querying again shows the recipients are rebuilt from the host
        ' data on each query.
        HostData.Table("AP7VendorContacts").Select("AP7VENDORCONTACTSID = 22")(0)("IS1099ADDRESS") = False
        Click(oMain, "cmdGetQueryResults_Click")
        Assert.Equal("robert@blue.example", Recipients(oMain)(1).EmailAddresses)

        Click(oMain, "lnkSelectAllVendors_Click")
        Dim oRows = Find(Of DataGridView)(oMain, "dgv1099Vendors").Rows
        ' Cell 0 is the selection check box: the third vendor stays unchecked, and its row is
        ' read-only.
        Assert.Equal({True, True, False}, oRows.Cast(Of DataGridViewRow)().Select(Function(r) CBool(r.Cells(0).Value)).ToArray())
        Assert.True(oRows(2).ReadOnly)
        Click(oMain, "lnkDeselectAllVendors_Click")
        Assert.All(oRows.Cast(Of DataGridViewRow)(), Sub(r) Assert.False(CBool(r.Cells(0).Value)))
    End Sub

    ''' <summary>
    ''' In purchase-order mode the tab lists purchase-order formats and queries, a recipient is the
    ''' order's vendor with the order's number, and the form is the order's.
    ''' </summary>
    <Fact>
    Public Sub PurchaseOrderModeSendsTheOrdersFormToItsVendor()
        Using box As New SmtpMailbox()
            Dim oMain As frmMain = OpenTab(box.Port, True)
            Assert.Equal({"Purchase order form"}, Texts(Find(Of ComboBox)(oMain, "cboReportFormat")))
            Assert.Equal({"Open purchase orders"}, Texts(Find(Of ComboBox)(oMain, "cboQueriesRecipients")))
            Find(Of ComboBox)(oMain, "cboReportFormat").SelectedIndex = 0
            Dim oRecip = Recipients(oMain).Single()
            ' The recipient carries both the vendor's ID (2) and the order's ID (8).
            Assert.Equal({2, 8}, {oRecip.VendorID, oRecip.PurchaseOrderID})
            Assert.Equal("PO-2026-008", oRecip.PurchaseOrderNumber)

            ' The format's "View Report Parameters" shows them and keeps the query and format chosen.
            Using answers As New DialogAnswerer()
                ' The menu handler is invoked with no event arguments; its message box is answered
                ' OK and recorded in Seen.
                GetType(frmMain).GetMethod("moCBOFormatMenu_ItemClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oMain, {oMain, Nothing})
                Assert.StartsWith("Purchase order form:", answers.Seen.Single())
            End Using
            ' 32 is the purchase-order query's ID, and the format combo's SelectedValue is the
            ' report's name.
            Assert.Equal(32, Find(Of ComboBox)(oMain, "cboQueriesRecipients").SelectedValue)
            Assert.Equal("Purchase order form", Find(Of ComboBox)(oMain, "cboReportFormat").SelectedValue)

            SendAll(oMain)

            Dim oMessage = box.Messages().Single()
            Assert.Equal("tax@blue.example", oMessage.To.ToString())
            ' The body ends with the 1099 contact's address block followed by the order number.
            Assert.EndsWith("PO Box 9 PO-2026-008", oMessage.TextBody.Trim())
            Assert.Equal("Purchase order form", Attachment(oMessage).Info.Title)
            ' The action is added to the order's vendor, with the PO action type from the
            ' settings.
            Dim oAction = HostData.Table("AP7VendorActions").Rows(0)
            Assert.Equal({"2", "PO e-mailed"}, {CStr(oAction("PARENTID")), CStr(oAction("ACTIONTYPE"))})
            Assert.StartsWith("Purchase Order sent to:", CStr(oAction("DESCRIPTION")))
        End Using
    End Sub

    ''' <summary>
    ''' The forms tab's mode flags are shared and outlive the window.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test; closing the windows first keeps them from outliving the test.
        Ui.CloseAll()
        ' These flags are shared, so they are reset here or the next test would start in the
        ' previous test's mode.
        cEFTCommon.Is1099Forms = False
        cEFTCommon.IsPOForms = False
    End Sub

End Class
