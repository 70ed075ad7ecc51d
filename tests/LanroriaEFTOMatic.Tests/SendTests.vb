Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The e-mail of a payment previewed, and the notifications sent through SMTP.
''' </summary>
Public Class SendTests
    Implements IDisposable

    ''' <summary>
    ''' The only installed system in these tests.
    ''' </summary>
    Private Const AP As Integer = EEltelixSystems.bbEltelix_AP_System
    ''' <summary>
    ''' The start of the marker a sent notice writes. The send test shows it is followed by the date
    ''' and the recipients.
    ''' </summary>
    Private Const MARKER As String = " °°°NOTICE SENT°°°|7|"

    ''' <summary>
    ''' User 7 and bank 5; two vendors with an e-mail contact and an EFT bank, each paid by one EFT
    ''' check of December 2026 for one invoice; the settings stream (the settings given, which win,
    ''' then the SMTP server on the port given and the rest) and one AP template in plain text.
    ''' </summary>
    Private Shared Function Payments(iPort As Integer, Optional sMoreSettings As String = "") As DataSet
        ' Every test starts from a fresh set built around the given SMTP port.
        Dim ds As DataSet = TestData.Empty()
        TestData.AddRow(ds, "Session", "UserID", 7, "UserName", "Clerk", "IsSupervisor", True, "DatabaseName", "Test Org")
        TestData.AddRow(ds, "GeneralInfo", "SERIALNUMBER", "TEST-0042", "INSTALLEDPRODUCTS", AP)
        TestData.AddRow(ds, "Banks", "BANKSID", 5, "ACCOUNTNAME", "Operating", "DESCRIPTION", "Main checking")
        ' Phone type entry 3 is named "Email", the ID and name the settings stream gives for
        ' contact e-mails.
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 3, "CODETABLESID", ECodeTableNumbers.ctnumPhoneType, "LONGDESCRIPTION", "Email", "ACTIVE", True)
        ' Action type entry 11 is the "Email sent" that the saved vendor actions carry as
        ' ACTIONTYPE.
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 11, "CODETABLESID", ECodeTableNumbers.ctnumAPActionType, "LONGDESCRIPTION", "Email sent", "ACTIVE", True)
        ' Each vendor's ID is reused as its contact, phone, EFT bank, check, invoice and detail
        ' ID.
        For Each v In {New With {.ID = 1, .Code = "ACME01", .Name = "Acme Office Supply", .Contact = "Jane Smith", .Mail = "jane@example.com", .Acct = "111122223333", .Amount = 1250D},
                       New With {.ID = 2, .Code = "BLUE01", .Name = "Blue River Printing", .Contact = "Robert Brown", .Mail = "robert@example.com", .Acct = "444455556666", .Amount = 480.5D}}
            TestData.AddRow(ds, "AP7Vendors", "AP7VENDORSID", v.ID, "USERDEFINEDID", v.Code, "VENDORNAME", v.Name, "STATUS", EST_APVendorStatus.staticentry_APVendorStatus_Active)
            TestData.AddRow(ds, "AP7VendorContacts", "AP7VENDORCONTACTSID", v.ID, "AP7VENDORSID", v.ID, "ISPRIMARY", True, "FULLNAME", v.Contact, "KEYNAME", v.Contact)
            TestData.AddRow(ds, "Phones", "PHONESID", v.ID, "PARENTID", v.ID, "PHONETYPE", "Email", "NUM", v.Mail)
            TestData.AddRow(ds, "AP7VendorEFTBanks", "EFTBANKSID", v.ID, "AP7VENDORSID", v.ID, "BANKNAME", "Example Bank", "ACCOUNTTYPE", "Checking", "ACCOUNTNUMBER", v.Acct, "EFTSTATUS", EST_APVendorEFTBankStatus.staticentry_APVendorEFTBankStatus_EFT)
            ' Check number 5000 + ID gives 5001 and 5002, each dated on day ID of the searched
            ' month.
            TestData.AddRow(ds, "Checks", "CHECKS7ID", v.ID, "PARENTID", v.ID, "BANKSID", 5, "SYSTEMMASK", AP, "CHECKTYPE", EST_CheckTypes.staticentry_CheckTypes_EFTCheck, "CHECKNUMBER", 5000 + v.ID,
                            "CHECKDATE", New Date(2026, 12, v.ID), "PAYEENAME", v.Name, "PAYEEUSERDEFINEDID", v.Code, "AMOUNT", v.Amount, "CHECKAMOUNT", v.Amount, "VOIDED", 0, "UNWRITTEN", False)
            TestData.AddRow(ds, "AP7Invoices", "AP7INVOICESID", v.ID, "AP7VENDORSID", v.ID, "AP7VENDORCONTACTSID", v.ID, "INVOICENUMBER", "INV-" & v.ID, "INVOICEAMOUNT", v.Amount)
            ' One invoice detail per check for the full amount with no discount; its description
            ' is "Supplies".
            TestData.AddRow(ds, "CheckDetails", "CHECKDETAILITEMSID", v.ID, "CHECKS7ID", v.ID, "PARENTID", v.ID, "PARENTTYPE", EAPCHECKDETAILITEM_ParentTypes.EACHKDETAIL_Invoice, "TRANSACTIONNUMBER", "INV-" & v.ID,
                            "TRANSACTIONTYPE", "Invoice", "DATE", New Date(2026, 11, 20), "DESCRIPTION", "Supplies", "AMOUNT", v.Amount, "DISCOUNTAMOUNT", 0)
        Next
        ' Notice-sent payments are excluded, so after a send the same search finds nothing.
        TestData.AddRow(ds, "TextStreams", "NAME", cEFTSettings.TEXTSTREAM_SETTINGS_KEY, "TEXT",
                        "<cEFTSettings>" & sMoreSettings & "<zAcceptedEULAUsers1>|7</zAcceptedEULAUsers1><zContactPhoneTypeID_Email>3</zContactPhoneTypeID_Email>" &
                        "<zContactPhoneType_Email>Email</zContactPhoneType_Email><zVendorActionTypeID>11</zVendorActionTypeID>" &
                        "<zExcludeAlreadyAnnouncedPayments>true</zExcludeAlreadyAnnouncedPayments><zIncludeBankDrafts>false</zIncludeBankDrafts>" &
                        "<zTEST_MODE>false</zTEST_MODE><zEMAIL_BCCSender>false</zEMAIL_BCCSender><zEMAIL_SMTPSSL>false</zEMAIL_SMTPSSL>" &
                        "<zEMAIL_SMTPServer>127.0.0.1</zEMAIL_SMTPServer><zEMAIL_SMTPPort>" & iPort & "</zEMAIL_SMTPPort>" &
                        "<zEMAIL_FromAddress>ap@example.org</zEMAIL_FromAddress><zEMAIL_FromName>Accounts Payable</zEMAIL_FromName></cEFTSettings>")
        ' A plain-text template. Its account type "Checking" comes out as "checking", and account
        ' 111122223333 as XXXXXXXX3333, in the preview asserts.
        Dim oTemplate As New cEmailTemplate With {.Name = "Remittance", .TextStreamID = "EFT_EmailTemplate_AP_00", .System = AP, .HTMLFormat = False, .Subject = "Payment advice",
            .Body = "Dear {%CONTACT_NAME%}, check {%CHECK_NUMBER%} for {%VENDOR_NAME%} ({%VENDOR_ID%}) went to {%PAYEE_BANK%} {%PAYEE_ACCT_TYPE%} account {%PAYEE_ACCT_NUM_SAFE%}." & vbCrLf & "{%INVOICE_LIST%}"}
        ' The template is stored under its own text stream ID, and the preview test finds it as
        ' the single AP template.
        TestData.AddRow(ds, "TextStreams", "NAME", oTemplate.TextStreamID, "TEXT", cEFTCommon.SerializeObject(oTemplate))
        Return ds
    End Function

    ''' <summary>
    ''' Searches December 2026 of bank 5 for AP payments by date range.
    ''' </summary>
    Private Shared Function Search(oMain As frmMain) As DataGridView
        Find(Of RadioButton)(oMain, "radSearchByDateRange").Checked = True
        Find(Of ComboBox)(oMain, "cboBanks").SelectedValue = 5
        Find(Of ComboBox)(oMain, "cboSystemForDateRange").SelectedValue = EEltelixSystems.bbEltelix_AP_System
        Find(Of DateTimePicker)(oMain, "dtpFrom").Value = New Date(2026, 12, 1)
        Find(Of DateTimePicker)(oMain, "dtpTo").Value = New Date(2026, 12, 31)
        Click(oMain, "cmdSearchPayments_Click")
        Return Find(Of DataGridView)(oMain, "dgvPayments")
    End Function

    ''' <summary>
    ''' The user points at the first row and picks "Preview email" from the grid's menu.
    ''' </summary>
    Private Shared Sub Preview(oMain As frmMain, oGrid As DataGridView)
        ' Row 0 is selected before the pointer enters cell 2 of it, so the preview starts on the
        ' first payment.
        oGrid.Rows(0).Selected = True
        Click(oMain, "dgvPayments_CellMouseEnter", oGrid, New DataGridViewCellEventArgs(2, 0))
        Click(oMain, "moDGVMenu_ItemClicked", oGrid.ContextMenuStrip, New ToolStripItemClickedEventArgs(oGrid.ContextMenuStrip.Items("mnuPreview")))
    End Sub

    ''' <summary>
    ''' Previews, ticks every row (Select all) and sends, answering the question with Yes and the
    ''' boxes that follow with the answers given; returns the boxes seen from the question on.
    ''' </summary>
    Private Shared Function PreviewAndSendAll(oMain As frmMain, ParamArray answers As DialogResult()) As List(Of String)
        ' A preview comes first because a send before one is refused with "Preview Required".
        Dim oGrid As DataGridView = Search(oMain)
        Using New DialogAnswerer()
            Preview(oMain, oGrid)
        End Using
        ' The select-all link ticks every row; the handler is given Nothing as its sender.
        Click(oMain, "lnkSelectAllPayments_LinkClicked", Nothing, New LinkLabelLinkClickedEventArgs(Nothing))
        ' Yes answers the send question, then the given answers take the boxes that follow.
        Using oAnswers As New DialogAnswerer({DialogResult.Yes}.Concat(answers).ToArray())
            Click(oMain, "cmdSendNotifications_Click")
            ' Seen is returned from inside the Using, before the answerer is disposed.
            Return oAnswers.Seen
        End Using
    End Function

    Private Shared Function Notes() As String()
        ' Reads the in-memory checks, with DBNull read as "".
        Return HostData.Table("Checks").Rows.Cast(Of DataRow)().Select(Function(r) If(TypeOf r("TRANSACTIONNOTES") Is DBNull, "", CStr(r("TRANSACTIONNOTES")))).ToArray()
    End Function

    <Fact>
    Public Sub PreviewShowsEachPaymentsEmailAndMovesToTheNextAndPreviousRow()
        ' Port 25 is enough because the preview sends nothing.
        Dim oMain As frmMain = StartMainWindow(Payments(25))
        Dim oGrid As DataGridView = Search(oMain)
        Dim oTemplate As cEmailTemplate = cEFTSettings.EMAIL_AP_Templates.Single()
        Dim shown As New List(Of String)
        ' The preview's pane has no HTML engine here: the body it is given is the one made for the
        ' row it shows.
        Dim see = Sub(p As frmPreview) shown.Add(String.Join(" | ", p.lblRecipient.Text, p.lblSender.Text, p.lblSubject.Text, p.cmdPrevious.Enabled, p.cmdNext.Enabled,
            cEFTCommon.CreateEmailBody_AP(CType(oGrid.SelectedRows(0).DataBoundItem, cEFTPayment), oTemplate.Body, oTemplate.HTMLFormat).Split(CChar(vbLf))(0)))
        Using New DialogAnswerer().Acting(Of frmPreview)(Sub(p)
                                                               ' Next moves to the second row and Previous back to
                                                               ' the first before the form is closed.
                                                               see(p) : p.cmdNext.PerformClick()
                                                               see(p) : p.cmdPrevious.PerformClick()
                                                               see(p) : p.Close()
                                                           End Sub)
            Preview(oMain, oGrid)
        End Using
        ' On the first row only Next is enabled, and on the last only Previous.
        Assert.Equal({"jane@example.com | Accounts Payable <ap@example.org> | Payment advice | False | True | Dear Jane Smith, check 5001 for Acme Office Supply (ACME01) went to Example Bank checking account XXXXXXXX3333.",
                      "robert@example.com | Accounts Payable <ap@example.org> | Payment advice | True | False | Dear Robert Brown, check 5002 for Blue River Printing (BLUE01) went to Example Bank checking account XXXXXXXX6666.",
                      "jane@example.com | Accounts Payable <ap@example.org> | Payment advice | False | True | Dear Jane Smith, check 5001 for Acme Office Supply (ACME01) went to Example Bank checking account XXXXXXXX3333."}, shown)
    End Sub

    <Fact>
    Public Sub SendsOneEmailPerSelectedPaymentMarksItAndAddsAVendorAction()
        Using box As New SmtpMailbox()
            ' BCC to the sender is turned on, overriding the stream's default.
            Dim oMain As frmMain = StartMainWindow(Payments(box.Port, "<zEMAIL_BCCSender>true</zEMAIL_BCCSender>"))
            Assert.Equal({"Send Notifications?: You are about to send EFT notifications for 2 transactions." & vbCrLf & vbCrLf & "Do you wish to proceed?",
                          "Sending Complete: You successfully sent 2 email notifications."}, PreviewAndSendAll(oMain))

            Dim msgs = box.Messages()
            ' With BCC on, each message also goes to the From address, as its X-RcptTo shows.
            Assert.Equal({"jane@example.com, ap@example.org", "robert@example.com, ap@example.org"}, msgs.Select(Function(m) m.Headers("X-RcptTo")))
            Assert.All(msgs, Sub(m) Assert.Equal("Payment advice", m.Subject))
            Assert.All(msgs, Sub(m) Assert.Equal("""Accounts Payable"" <ap@example.org>", m.From.ToString()))
            ' In plain text the invoice list is a comma-separated header line followed by one line
            ' per invoice.
            Assert.StartsWith("Dear Jane Smith, check 5001 for Acme Office Supply (ACME01) went to Example Bank checking account XXXXXXXX3333." & vbLf &
                              "Invoice Number, Date, Description, Invoice Amount, Discount/Credit, Amount Paid" & vbLf & "Invoice INV-1, ", msgs(0).TextBody)
            Assert.StartsWith("Dear Robert Brown, check 5002", msgs(1).TextBody)

            ' The data file as the host saved it.
            Dim saved As New DataSet()
            ' The file the host saved, read without a schema.
            saved.ReadXml(HostData.FileName)
            ' The marker's date is today's short date, so the expectation is built from Now.
            Dim sToday As String = Now.ToShortDateString()
            Assert.Equal({MARKER & sToday & "|jane@example.com", MARKER & sToday & "|robert@example.com"},
                         saved.Tables("Checks").Rows.Cast(Of DataRow)().Select(Function(r) r("TRANSACTIONNOTES")))
            ' Each action's description names the check number, the recipient and the template.
            Assert.Equal({"1 Email sent Check#:5001" & vbCrLf & "To:'jane@example.com" & vbCrLf & "Template:'Remittance'.",
                          "2 Email sent Check#:5002" & vbCrLf & "To:'robert@example.com" & vbCrLf & "Template:'Remittance'."},
                         saved.Tables("AP7VendorActions").Rows.Cast(Of DataRow)().Select(Function(r) r("PARENTID") & " " & r("ACTIONTYPE") & " " & r("DESCRIPTION")))

            ' Notified payments no longer come back.
            Assert.Equal(0, Search(oMain).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SendRefusesBeforeAPreviewWithNoRowWithNoServerAndWithNoTemplate()
        Dim oMain As frmMain = StartMainWindow(Payments(25))
        Dim oGrid As DataGridView = Search(oMain)
        Dim sTab As String = Nothing
        ' Four OK answers for the first four boxes, then Yes for the send question.
        Using answers = New DialogAnswerer(DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.Yes).
                Acting(Of frmConfig)(Sub(c)
                                         ' Records which tab the settings window opens on when the
                                         ' server is missing.
                                         sTab = c.TabControl1.SelectedTab.Name
                                         c.Close()
                                     End Sub)
            ' No preview yet, so the send is refused.
            Click(oMain, "cmdSendNotifications_Click")
            Preview(oMain, oGrid)
            ' After the preview no row is ticked, so "No Payments Selected".
            Click(oMain, "cmdSendNotifications_Click")
            Click(oMain, "lnkSelectAllPayments_LinkClicked", Nothing, New LinkLabelLinkClickedEventArgs(Nothing))
            cEFTSettings.EMAIL_SMTPServer = ""
            ' An empty server gives "Information Required" and opens the settings on the AP e-mail
            ' tab.
            Click(oMain, "cmdSendNotifications_Click")
            cEFTSettings.EMAIL_SMTPServer = "127.0.0.1"
            Find(Of ComboBox)(oMain, "cboEmailTemplates").SelectedIndex = -1
            ' With no template chosen, the question is still asked, and "Select an Email Template"
            ' follows the Yes.
            Click(oMain, "cmdSendNotifications_Click")

            Assert.Equal({"Preview Required", "Email Preview", "No Payments Selected", "Information Required", "Send Notifications?", "Select an Email Template"},
                         answers.Seen.Select(Function(s) s.Substring(0, s.IndexOf(":"))))
        End Using
        Assert.Equal("tabAPEmail", sTab)
        ' No refused attempt marks a check or adds an action.
        Assert.Equal({"", ""}, Notes())
        Assert.Equal(0, HostData.Table("AP7VendorActions").Rows.Count)
    End Sub

    <Fact>
    Public Sub TestModeSendsEveryEmailToTheSenderAndMarksNothing()
        Using box As New SmtpMailbox()
            Dim oMain As frmMain = StartMainWindow(Payments(box.Port, "<zTEST_MODE>true</zTEST_MODE>"))
            Dim seen = PreviewAndSendAll(oMain)
            ' In test mode the question names the From address as the recipient.
            Assert.StartsWith("Send Notifications?: You are currently in TEST MODE. You are about to send EFT notifications for 2 transactions to 'ap@example.org'.", seen(0))
            Assert.Equal("Sending Complete: You successfully sent 2 email notifications... to yourself.", seen(1))
            Assert.Equal({"ap@example.org", "ap@example.org"}, box.Messages().Select(Function(m) m.To.ToString()))
            ' The second message is still the body for the second vendor's contact.
            Assert.StartsWith("Dear Robert Brown", box.Messages()(1).TextBody)
        End Using
        Assert.Equal({"", ""}, Notes())
        Assert.Equal(0, HostData.Table("AP7VendorActions").Rows.Count)
    End Sub

    <Fact>
    Public Sub AFailedSendUnmarksThePaymentAndCountsAsFailed()
        ' A port of this machine that nobody listens on.
        Dim oListener As New TcpListener(IPAddress.Loopback, 0)
        oListener.Start()
        Dim iPort As Integer = CType(oListener.LocalEndpoint, IPEndPoint).Port
        oListener.Stop()

        ' Yes answers the question and each of the two error boxes.
        Dim seen = PreviewAndSendAll(StartMainWindow(Payments(iPort)), DialogResult.Yes, DialogResult.Yes)
        Assert.Contains("An error occurred sending an email to 'jane@example.com' for check number 5001", seen(1))
        Assert.Contains("An error occurred sending an email to 'robert@example.com' for check number 5002", seen(2))
        ' The final box counts 0 sent of 2.
        Assert.Equal("Sending Complete: You sent 0 of 2 email notifications.", seen(3))
        ' No check keeps a notice-sent marker after the failed send.
        Assert.DoesNotContain(Notes(), Function(s) s.Contains("NOTICE SENT"))
        Assert.Equal(0, HostData.Table("AP7VendorActions").Rows.Count)
    End Sub

    <Fact>
    Public Sub TheRemarkKeepsTheNoticeTo200AndTheWholeTo1000Characters()
        Using box As New SmtpMailbox()
            Dim ds As DataSet = Payments(box.Port)
            ' 950 characters of existing notes on the first check.
            ds.Tables("Checks").Rows(0)("TRANSACTIONNOTES") = New String("r"c, 950)
            ' Twelve more e-mail phones for contact 1 (IDs 10 to 21), making 13 recipients.
            For i As Integer = 10 To 21
                TestData.AddRow(ds, "Phones", "PHONESID", i, "PARENTID", 1, "PHONETYPE", "Email", "NUM", "mailbox-" & i & "@example.com")
            Next
            PreviewAndSendAll(StartMainWindow(ds))

            Dim sNotes As String = Notes()(0)
            Assert.Equal(1000, sNotes.Length)
            ' The 950 r's are cut to 800, and the notice fills the last 200 characters, ending in
            ' "...", so the notes total 1000.
            Assert.StartsWith(New String("r"c, 800) & MARKER & Now.ToShortDateString() & "|jane@example.com, mailbox-10@example.com", sNotes)
            Assert.EndsWith("...", sNotes)
            ' Every one of the contact's 13 addresses gets the message.
            Assert.Equal(13, box.Messages()(0).To.Count)
        End Using
    End Sub

    <Fact>
    Public Sub PlaceholdersAreFilledFromThePayment()
        ' A payment built in memory, so no data set or window is needed.
        Dim oP As New cEFTPayment With {.PayeeName = "Acme", .ContactName = "Jane Smith", .ContactEmail = "jane@example.com", .CheckNumber = 5001, .EFTBankAccountNumber = "1234",
                                        .AddressBlock = "12 Market St", .AddressCity = "Springfield", .AddressState = "IL", .AddressZIP = "62703"}
        oP.TransactionDetails.Add(New cEFTTransactionDetail With {.TransactionNumber = "INV-1", .TransactionType = "Invoice", .Description = "", .InvoiceAmount = 100, .DiscountAmount = 2, .Amount = 98})
        ' A number of four digits or fewer is not obscured.
        Assert.Equal("Acme, 12 Market St<BR>Springfield, IL  62703<BR>, 1234 1234",
                     cEFTCommon.CreateEmailBody_AP(oP, "{%VENDOR_NAME%}, {%VENDOR_ADDRESS%}, {%PAYEE_ACCT_NUM%} {%PAYEE_ACCT_NUM_SAFE%}", True))
        Dim sList As String = cEFTCommon.CreateEmailBody_AP(oP, "{%INVOICE_LIST%}", True)
        Assert.StartsWith("<TABLE width=""95%"" border=""1""><TR><TD>Invoice Number</TD>", sList)
        Assert.Contains("<TR><TD>Invoice&nbsp;INV-1</TD>", sList)
        ' The empty description shows as N/A. FormatCurrency makes the expected amounts follow the
        ' run's culture.
        Assert.Contains("<TD>N/A</TD><TD>" & FormatCurrency(100) & "</TD><TD>" & FormatCurrency(2) & "</TD><TD>" & FormatCurrency(98) & "</TD></TR>", sList)
        ' The totals row opens a row of its own.
        Assert.Contains("</TR><TR><TD>&nbsp;</TD><TD>&nbsp;</TD><TD>Totals</TD>", sList)
        ' The payroll placeholders are filled from the contact name and e-mail and the check
        ' number.
        Assert.Equal("Jane Smith jane@example.com 5001", cEFTCommon.CreateEmailBody_PY(oP, "{%EMP_NAME%} {%EMP_EMAIL%} {%CHECK_NUMBER%}", True))
    End Sub

    <Fact>
    Public Sub TheInvoiceListWithDistributionsCarriesACreditMemoOnFromItsInvoicesBalance()
        ' Check 5001 pays invoice INV-1 of 100.00 less a 2.00 discount, then takes a credit memo of
        ' 10.00 against it; the invoice has one distribution.
        Dim ds As DataSet = Payments(25)
        ' Invoice 1 now costs 100, and the detail line gets a 2 discount.
        ds.Tables("AP7Invoices").Rows(0)("INVOICEAMOUNT") = 100D
        ds.Tables("CheckDetails").Rows(0)("DISCOUNTAMOUNT") = 2D
        ' A credit memo detail of 10 on check 1 whose parent is invoice 1.
        TestData.AddRow(ds, "CheckDetails", "CHECKDETAILITEMSID", 3, "CHECKS7ID", 1, "PARENTID", 1, "PARENTTYPE", EAPCHECKDETAILITEM_ParentTypes.EACHKDETAIL_Invoice, "TRANSACTIONNUMBER", "CM-1",
                        "TRANSACTIONTYPE", "Credit Memo", "DATE", New Date(2026, 11, 25), "DESCRIPTION", "Returned toner", "AMOUNT", 10D, "DISCOUNTAMOUNT", 0)
        ' One distribution of 100 for invoice 1, debiting the account that the next row describes.
        TestData.AddRow(ds, "Distributions", "BBDISTRIBUTIONSID", 1, "PARENTID", 1, "AMOUNT", 100D, "DEBITACCTNUM", "01-5100-00", "CREDITACCTNUM", "01-2000-00", "MISCENTRY", False)
        TestData.AddRow(ds, "GLAccounts", "ACCOUNTNUMBER", "01-5100-00", "DESCRIPTION", "Office supplies expense")
        Dim oMain As frmMain = StartMainWindow(ds)
        ' The first row found is check 5001, which carries both details.
        Dim oP = CType(Search(oMain).Rows(0).DataBoundItem, cEFTPayment)

        Dim sList As String = cEFTCommon.CreateEmailBody_AP(oP, "{%INVOICE_LIST_DIST%}", True)
        ' The details line shows each distribution's amount and the description of its debit
        ' account.
        Assert.Contains("<TD colspan=""4""><U>Details</U><BR>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & FormatCurrency(100) & " - Office supplies expense<BR></TD>", sList)
        ' The invoice row shows 100 less the 2 discount, 98 paid. The credit memo row then shows
        ' 98 less 10, that is 88, as its amount paid.
        Assert.Contains("<TD>Supplies</TD><TD>" & FormatCurrency(100) & "</TD><TD>" & FormatCurrency(2) & "</TD><TD>" & FormatCurrency(98) & "</TD></TR>", sList)
        ' The credit memo's amount fills the Discount/Credit column and comes off the invoice's balance.
        Assert.Contains("<TD>Returned toner</TD><TD>N/A</TD><TD>" & FormatCurrency(10) & "</TD><TD>" & FormatCurrency(88) & "</TD></TR>", sList)
    End Sub

    ''' <summary>
    ''' Closes the test's windows after each test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

End Class
