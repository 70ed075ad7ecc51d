Imports System.Reflection

''' <summary>
''' The settings screen saves to the host's text stream and sends test e-mails,
''' e-mail templates are added, edited and deleted, and vendors are converted to EFT.
''' </summary>
Public Class SettingsTests
    Implements IDisposable

    ''' <summary>
    ''' User 7 matches the "|7" entry written into the accepted-EULA list of the settings stream
    ''' below, and it is the LastModifiedBy value the template test expects in a saved template.
    ''' </summary>
    Private Const USER_ID As Integer = 7
    ''' <summary>
    ''' AP and PY are combined with Or into the installed-products mask in Organisation. They are
    ''' also passed to the template saver to choose which system's numbered slots a template goes
    ''' into.
    ''' </summary>
    Private Const AP As Integer = EEltelixSystems.bbEltelix_AP_System
    Private Const PY As Integer = EEltelixSystems.bbEltelix_PY_System

    ''' <summary>
    ''' User 7, who has accepted the EULA, with the code tables the settings screen lists and a
    ''' pre-note vendor query.
    ''' </summary>
    Private Shared Function Organisation(bRestricted As Boolean, bSupervisor As Boolean) As DataSet
        ' Each call builds a fresh set, so callers such as Vendors can add rows to it without
        ' touching another test's data.
        Dim ds As DataSet = TestData.Empty()
        ' IsSupervisor and the restriction flag in the settings stream together decide whether the
        ' settings screen opens. The restricted test passes False here and expects only the access
        ' refusal.
        TestData.AddRow(ds, "Session", "UserID", USER_ID, "UserName", "Clerk", "IsSupervisor", bSupervisor, "DatabaseName", "Test Org")
        ' Or-ing both system flags marks both systems installed, which the tests need because they
        ' exercise AP and PY test mails and templates.
        TestData.AddRow(ds, "GeneralInfo", "SERIALNUMBER", "TEST-0042", "INSTALLEDPRODUCTS", AP Or PY)
        ' The phone-type entries 1 and 3 are the only ones the contact-type list should show.
        ' Entry 3 is what the first test selects and expects back as both ID and description.
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 1, "CODETABLESID", ECodeTableNumbers.ctnumPhoneType, "LONGDESCRIPTION", "Phone", "ACTIVE", True)
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 3, "CODETABLESID", ECodeTableNumbers.ctnumPhoneType, "LONGDESCRIPTION", "Email", "ACTIVE", True)
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 11, "CODETABLESID", ECodeTableNumbers.ctnumAPActionType, "LONGDESCRIPTION", "Email sent", "ACTIVE", True)
        TestData.AddRow(ds, "TableEntries", "TABLEENTRIESID", 21, "CODETABLESID", ECodeTableNumbers.ctnumPYActionType, "LONGDESCRIPTION", "Pay stub e-mailed", "ACTIVE", True)
        ' A single visible AP vendor query gives the screen something to list.
        TestData.AddRow(ds, "Queries", "QUERIES7ID", 31, "SYSTEMMASK", AP, "NAME", "New EFT vendors", "TYPE", bbQueryTypes.QTYPE_APVENDORS, "HIDDEN", False)
        ' The stream is seeded with only the accepted-EULA users and the restriction flag. The
        ' flag is lowercased because Boolean.ToString gives "True" or "False". Saving later
        ' rewrites this same row, which the tests read back from disk.
        TestData.AddRow(ds, "TextStreams", "NAME", cEFTSettings.TEXTSTREAM_SETTINGS_KEY, "TEXT",
                        "<cEFTSettings><zAcceptedEULAUsers1>|7</zAcceptedEULAUsers1><zRestrictNonAdminUsers>" &
                        bRestricted.ToString.ToLower & "</zRestrictNonAdminUsers></cEFTSettings>")
        Return ds
    End Function

    ''' <summary>
    ''' A column of a row as the data file on disk holds it (Nothing when there is no such row).
    ''' </summary>
    Private Shared Function InFile(sTable As String, sKey As String, id As Object, sColumn As String) As Object
        Dim ds As New DataSet()
        ' The file is reread on every call, with its own schema, so assertions see what was
        ' persisted rather than the in-memory data.
        ds.ReadXml(HostData.FileName, XmlReadMode.ReadSchema)
        ' The id is quoted into the filter, as in NAME = 'EFT_EmailTemplate_AP_00'. FirstOrDefault
        ' yields Nothing when no row matches, which the template test relies on to prove a deleted
        ' stream is gone.
        Dim oRow As DataRow = ds.Tables(sTable).Select(sKey & " = '" & id.ToString & "'").FirstOrDefault()
        Return If(oRow Is Nothing, Nothing, oRow(sColumn))
    End Function

    <Fact>
    Public Sub SettingsAreSavedSentFromAndShownAgain()
        ' Restricted and supervisor are both True, so the screen still opens.
        Dim oMain As frmMain = StartMainWindow(Organisation(True, True))
        ' The mailbox starts a local SMTP server on a free port. The answerer records each message
        ' box as "Title: text" in Seen and runs registered actions when the named form appears.
        Using box As New SmtpMailbox(), answers As New DialogAnswerer()
            ' The action is registered before the click that opens the screen, so it runs inside
            ' that click.
            answers.Acting(Of frmConfig)(
                Sub(f)
                    ' Value "3" selects the Email phone type; the saved stream must then carry
                    ' both its ID and its description.
                    f.cboEmailContactType.SelectedValue = "3"
                    f.chkTestMode.Checked = True
                    f.txtAPSMTPServer.Text = "127.0.0.1"
                    f.txtAPFromEmailAddress.Text = "ap@example.org"
                    ' The password is typed here. The saved text must not contain it verbatim, yet
                    ' it must be shown again after the settings are reloaded.
                    f.txtAPSMTPassword.Text = "s3cret"
                    ' Port 1 makes the first AP send fail, so the first recorded message is the
                    ' connection error rather than an exception.
                    f.txtAPSMTPPort.Text = "1"
                    Click(f, "cmdAPSendTestEmail_Click")
                    ' The real mailbox port lets the second AP send succeed and arrive.
                    f.txtAPSMTPPort.Text = box.Port.ToString
                    Click(f, "cmdAPSendTestEmail_Click")
                    f.txtPYSMTPServer.Text = "127.0.0.1"
                    f.txtPYSMTPPort.Text = box.Port.ToString
                    f.txtPYFromEmailAddress.Text = "payroll@example.org"
                    Click(f, "cmdPYSendTestEmail_Click")
                    ' Saving is the last step. The file assertions below depend on it having
                    ' written the settings stream.
                    Click(f, "cmdSaveSettings_Click")
                End Sub)
            Click(oMain, "cmdSettings_Click")

            ' Seen holds exactly three entries, in order: the failed AP send, then the AP and PY
            ' successes.
            Assert.Equal({"Error Sending AP Email: An error occurred sending an email to 'ap@example.org'. Error message: 'Connection refused'.",
                          "Success: Message successfully sent to 'ap@example.org'. Please ensure the email is received.",
                          "Success: Message successfully sent to 'payroll@example.org'. Please ensure the email is received."}, answers.Seen)
            Dim oMails = box.Messages()
            ' Only two mails arrive, because the failed send never reached the server. Messages
            ' orders them by write time, so AP comes before PY.
            Assert.Equal({"EFT-LanroRia AP Test Email", "EFT-LanroRia PY Test Email"}, oMails.Select(Function(m) m.Subject))
            Assert.Equal({"ap@example.org", "payroll@example.org"}, oMails.Select(Function(m) m.To.Mailboxes.Single().Address))
        End Using

        Dim sSaved = CStr(InFile("TextStreams", "NAME", cEFTSettings.TEXTSTREAM_SETTINGS_KEY, "TEXT"))
        Assert.Contains("<zContactPhoneTypeID_Email>3</zContactPhoneTypeID_Email>", sSaved)
        Assert.Contains("<zContactPhoneType_Email>Email</zContactPhoneType_Email>", sSaved)
        Assert.Contains("<zEMAIL_SMTPServer>127.0.0.1</zEMAIL_SMTPServer>", sSaved)
        Assert.Contains("<zPYEMAIL_FromAddress>payroll@example.org</zPYEMAIL_FromAddress>", sSaved)
        Assert.DoesNotContain("s3cret", sSaved)

        ' The values come back from the stream, and a second opening shows them; Cancel keeps them.
        cEFTSettings.EMAIL_SMTPServer = "" : cEFTSettings.EMAIL_SecureServer_Password = "" : cEFTSettings.TEST_MODE = False
        cEFTCommon.LoadSettings()
        Dim shown As String = Nothing
        ' Yes answers the quit confirmation that Cancel raises after a change.
        Using answers As New DialogAnswerer(DialogResult.Yes)
            answers.Acting(Of frmConfig)(
                Sub(f)
                    ' The snapshot is taken before editing the server field. Joined with "|", it
                    ' gives the contact type, test mode, server, password and PY from-address.
                    shown = String.Join("|", f.cboEmailContactType.Text, f.chkTestMode.Checked, f.txtAPSMTPServer.Text, f.txtAPSMTPassword.Text, f.txtPYFromEmailAddress.Text)
                    f.txtAPSMTPServer.Text = "mail.example.org"
                    ' Cancelling after a change asks whether to close without saving. Answered
                    ' Yes, the change is dropped in memory and on disk, as the asserts below
                    ' check.
                    Click(f, "cmdCancel_Click")
                End Sub)
            Click(oMain, "cmdSettings_Click")
            Assert.Equal({"Quit?: Close without saving changes?"}, answers.Seen)
        End Using
        Assert.Equal("Email|True|127.0.0.1|s3cret|payroll@example.org", shown)
        Assert.Equal("127.0.0.1", cEFTSettings.EMAIL_SMTPServer)
        ' The file text still equals what the earlier save wrote.
        Assert.Equal(sSaved, CStr(InFile("TextStreams", "NAME", cEFTSettings.TEXTSTREAM_SETTINGS_KEY, "TEXT")))

        ' The contact phone type list holds the phone types, the given one chosen.
        Using oForm As New Form(), oCombo As New ComboBox()
            oForm.Controls.Add(oCombo)
            ' The second argument is the entry ID to select, so the combo shows entry 3's
            ' description.
            cEFTCommonUI.LoadListControlWithFEContactPhoneTypes(oCombo, 3)
            ' Only phone-type entries appear, in the order Phone, Email; the action-type entries
            ' are left out.
            Assert.Equal({"Phone", "Email"}, oCombo.Items.Cast(Of KeyValuePair(Of String, String)).Select(Function(p) p.Value))
            Assert.Equal("Email", oCombo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RestrictedSettingsRefuseAUserWithoutSupervisorRights()
        ' Restricted without supervisor rights, opening settings gives only the refusal message.
        Dim oMain As frmMain = StartMainWindow(Organisation(True, False))
        Using answers As New DialogAnswerer()
            Click(oMain, "cmdSettings_Click")
            ' Had the settings screen opened, it would have been answered too.
            Assert.Equal({"Access Restriction: Settings are currently only accessible to users with supervisor rights."}, answers.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub TemplatesAreAddedEditedAndDeleted()
        ' With no restriction, a non-supervisor can open the screen.
        Dim oMain As frmMain = StartMainWindow(Organisation(False, False))
        ' The pre-note template is cleared, so editing it starts from none and saving stores one
        ' named Vendor Pre-notification in the settings stream.
        cEFTSettings.EMAIL_PreNoteTemplate = Nothing
        ' These collectors are filled inside the nested actions and asserted only after the screen
        ' is closed.
        Dim apLists As New List(Of String), apStream As String = Nothing, editorTitle As String = Nothing
        ' Yes answers the delete confirmation.
        Using answers As New DialogAnswerer(DialogResult.Yes)
            answers.Acting(Of frmConfig)(
                Sub(f)
                    ' Each editor action is registered inside the screen's action, just before the
                    ' click that opens that editor.
                    answers.Acting(Of frmTemplate)(
                        Sub(t)
                            t.txtTemplateName.Text = "Remittance"
                            t.txtSubject.Text = "Payment {%CHECK_NUMBER%}"
                            t.HTMLEditor1.Value = "<p>Paid to "
                            answers.Acting(Of frmTemplateHelp)(
                                Sub(h)
                                    ' Double-clicking the second placeholder inserts it into the
                                    ' body. The saved body is expected to end in the vendor-name
                                    ' placeholder.
                                    h.lstPlaceholders.SelectedIndex = 1
                                    Click(h, "lstPlaceholders_DoubleClick")
                                End Sub)
                            Click(t, "cmdHelp_Click")
                            Click(t, "cmdSave_Click")
                        End Sub)
                    Click(f, "cmdAddTemplate_AP_Click")
                    ' After the add, the list holds the single name "Remittance".
                    apLists.Add(String.Join(",", f.lstEmailTemplates_AP.Items.Cast(Of cEmailTemplate).Select(Function(o) o.Name)))

                    f.lstEmailTemplates_AP.SelectedIndex = 0
                    answers.Acting(Of frmTemplate)(
                        Sub(t)
                            ' The title is read before renaming, so it names the template as it
                            ' was.
                            editorTitle = t.Text
                            t.txtTemplateName.Text = "Remittance advice"
                            Click(t, "cmdSave_Click")
                        End Sub)
                    Click(f, "cmdEditTemplate_AP_Click")
                    apLists.Add(String.Join(",", f.lstEmailTemplates_AP.Items.Cast(Of cEmailTemplate).Select(Function(o) o.Name)))
                    ' Read while the screen is still open, this shows that the editor's save
                    ' writes the first AP slot stream immediately.
                    apStream = CStr(InFile("TextStreams", "NAME", "EFT_EmailTemplate_AP_00", "TEXT"))

                    answers.Acting(Of frmTemplate)(
                        Sub(t)
                            t.txtTemplateName.Text = "Pay day"
                            t.txtSubject.Text = "Your pay"
                            t.HTMLEditor1.Value = "Hello {%EMP_NAME%}"
                            Click(t, "cmdSave_Click")
                        End Sub)
                    ' A PY template gets its own slot numbering and lands in PY slot 00.
                    Click(f, "cmdAddTemplate_PY_Click")

                    answers.Acting(Of frmTemplate)(
                        Sub(t)
                            t.txtSubject.Text = "Your bank details"
                            t.HTMLEditor1.Value = "Bank {%PRENOTE_BANK_NAME%}"
                            Click(t, "cmdSave_Click")
                        End Sub)
                    ' The pre-note template is saved into the settings stream, not into a numbered
                    ' slot.
                    Click(f, "cmdVendorPreNote_EditTemplate_Click")

                    f.lstEmailTemplates_AP.SelectedIndex = 0
                    ' After the confirmation is answered Yes, the list is empty, which joins to
                    ' "".
                    Click(f, "cmdDeleteTemplate_AP_Click")
                    apLists.Add(String.Join(",", f.lstEmailTemplates_AP.Items.Cast(Of cEmailTemplate).Select(Function(o) o.Name)))
                    f.Close()
                End Sub)
            Click(oMain, "cmdSettings_Click")
            ' The delete confirmation is the only message box in the whole session; it quotes the
            ' template's current name.
            Assert.Equal({"Delete Email Template?: You are about to delete the email template 'Remittance advice." & vbCrLf & vbCrLf & "Do you wish to continue?"}, answers.Seen)
        End Using

        Assert.Equal({"Remittance", "Remittance advice", ""}, apLists)
        Assert.Equal("Edit template 'Remittance'", editorTitle)
        Assert.Contains("<Name>Remittance advice</Name>", apStream)
        ' The body's HTML is escaped inside the XML, so "<p>" appears as "&lt;p&gt;".
        Assert.Contains("<Body>&lt;p&gt;Paid to {%VENDOR_NAME%}</Body>", apStream)
        Assert.Contains("<LastModifiedBy>7</LastModifiedBy>", apStream)
        ' Deleting the template removes its stream row from the file entirely.
        Assert.Null(InFile("TextStreams", "NAME", "EFT_EmailTemplate_AP_00", "TEXT"))
        Assert.Contains("<Name>Pay day</Name>", CStr(InFile("TextStreams", "NAME", "EFT_EmailTemplate_PY_00", "TEXT")))
        Dim sSettings = CStr(InFile("TextStreams", "NAME", cEFTSettings.TEXTSTREAM_SETTINGS_KEY, "TEXT"))
        Assert.Contains("<Name>Vendor Pre-notification</Name>", sSettings)
        Assert.Contains("<Body>Bank {%PRENOTE_BANK_NAME%}</Body>", sSettings)
        Assert.Equal({"Pay day"}, cEFTSettings.EMAIL_PY_Templates.Select(Function(o) o.Name))
    End Sub

    <Fact>
    Public Sub EachSystemHoldsAHundredTemplatesAndADeletedSlotIsReused()
        ' All 100 AP slot names, 00 to 99, are filled with empty text; the row alone marks a slot
        ' as taken.
        Dim ds As DataSet = Organisation(False, False)
        For i As Integer = 0 To 99
            TestData.AddRow(ds, "TextStreams", "NAME", "EFT_EmailTemplate_AP_" & i.ToString("00"), "TEXT", "")
        Next
        StartMainWindow(ds)

        ' The helper opens a modeless editor for a new template of the given system and saves it.
        ' The returned template's TextStreamID shows which slot was used.
        Dim Save = Function(eSystem As EEltelixSystems) As cEmailTemplate
                       Dim oTemplate As New cEmailTemplate With {.System = eSystem}
                       Dim oEditor As New frmTemplate
                       oEditor.Init(oTemplate)
                       oEditor.Show()
                       oEditor.txtTemplateName.Text = "Reminder"
                       oEditor.txtSubject.Text = "Reminder"
                       oEditor.HTMLEditor1.Value = "Reminder"
                       Click(oEditor, "cmdSave_Click")
                       Return oTemplate
                   End Function

        ' Click invokes the handler by reflection, so the save's own exception arrives wrapped and
        ' is read from InnerException.
        Dim ex = Assert.Throws(Of TargetInvocationException)(Sub() Save(AP))
        Assert.Equal("You have used the maximum amount of accounts payable email templates allowed.", ex.InnerException.Message)
        ' Full AP slots do not affect PY, whose first free slot is 00.
        Assert.Equal("EFT_EmailTemplate_PY_00", Save(PY).TextStreamID)
        cEFTCommon.DeleteFEDBTextStreamText("EFT_EmailTemplate_AP_42")
        ' Deleting slot 42 frees exactly that number, so the next AP save takes it instead of
        ' failing.
        Assert.Equal("EFT_EmailTemplate_AP_42", Save(AP).TextStreamID)
    End Sub

    ''' <summary>
    ''' Vendor 1 has an active EFT bank, two unpaid check invoices and a paid one; vendor 2 only a
    ''' pre-note bank; vendor 3 no bank; vendor 4 is inactive; vendor 5 already pays by EFT.
    ''' </summary>
    Private Shared Function Vendors() As DataSet
        Dim ds As DataSet = Organisation(False, False)
        ' Each triple is vendor ID, status and default payment method. Status 2 makes vendor 4
        ' inactive, and method 2 marks vendor 5 as already paying by EFT.
        For Each v In {({1, 1, 1}), ({2, 1, 1}), ({3, 1, 1}), ({4, 2, 1}), ({5, 1, 2})}
            TestData.AddRow(ds, "AP7Vendors", "AP7VENDORSID", v(0), "VENDORNAME", "Vendor " & v(0), "STATUS", v(1), "DEFAULTPAYMENTMETHOD", v(2))
        Next
        ' Each pair is vendor ID, also used as the bank ID, and EFT status: 1 is an active bank
        ' and 2 is a pre-note bank. Vendor 3 gets no bank.
        For Each b In {({1, 1}), ({2, 2}), ({4, 1}), ({5, 1})}
            TestData.AddRow(ds, "AP7VendorEFTBanks", "EFTBANKSID", b(0), "AP7VENDORSID", b(0), "BANKNAME", "Bank", "EFTSTATUS", b(1))
        Next
        ' Each triple is invoice ID, vendor and status. Invoices 101 and 102 are vendor 1's unpaid
        ' checks, 103 is its paid one, and 104 belongs to vendor 3.
        For Each i In {({101, 1, 1}), ({102, 1, 2}), ({103, 1, 4}), ({104, 3, 1})}
            TestData.AddRow(ds, "AP7Invoices", "AP7INVOICESID", i(0), "AP7VENDORSID", i(1), "PAYMENTMETHOD", EST_APPaymentMethod.staticentry_APPaymentMethod_Check, "STATUS", i(2))
        Next
        Return ds
    End Function

    ''' <summary>
    ''' Before any conversion this gives "1,1,1,1,2;1,1,1,1": the five vendors' default methods,
    ''' then the four invoices' methods, all read from the file.
    ''' </summary>
    Private Shared Function PaymentMethods() As String
        Return String.Join(",", {1, 2, 3, 4, 5}.Select(Function(v) InFile("AP7Vendors", "AP7VENDORSID", v, "DEFAULTPAYMENTMETHOD"))) & ";" &
               String.Join(",", {101, 102, 103, 104}.Select(Function(i) InFile("AP7Invoices", "AP7INVOICESID", i, "PAYMENTMETHOD")))
    End Function

    <Fact>
    Public Sub VendorsWithEftDetailsAndTheirUnpaidInvoicesAreConverted()
        Dim oMain As frmMain = StartMainWindow(Vendors())
        ' The first Yes confirms the conversion and the second agrees to convert unpaid invoices
        ' as well.
        Using answers As New DialogAnswerer(DialogResult.Yes, DialogResult.Yes)
            answers.Acting(Of frmConfig)(
                Sub(f)
                    Click(f, "cmdConvertVendors_Click")
                    f.Close()
                End Sub)
            Click(oMain, "cmdSettings_Click")
            Assert.Equal("Convert to EFT: Congratulations, you have converted 1 vendors and 2 invoices to EFT.", answers.Seen.Last())
        End Using
        ' Only vendor 1 becomes 2, along with its unpaid invoices 101 and 102. Paid invoice 103
        ' and invoice 104 of the bankless vendor 3 keep method 1.
        Assert.Equal("2,1,1,1,2;2,2,1,1", PaymentMethods())
    End Sub

    <Fact>
    Public Sub ConversionWithoutInvoicesLeavesThemAndCancelConvertsNothing()
        ' The screen is shown modelessly, so handlers are clicked directly without registering an
        ' action.
        StartMainWindow(Vendors())
        Dim oConfig As New frmConfig
        oConfig.Show()
        ' Cancel at the second prompt stops the run after two messages, leaving every payment
        ' method unchanged.
        Using answers As New DialogAnswerer(DialogResult.Yes, DialogResult.Cancel)
            Click(oConfig, "cmdConvertVendors_Click")
            Assert.Equal(2, answers.Seen.Count)
        End Using
        Assert.Equal("1,1,1,1,2;1,1,1,1", PaymentMethods())

        ' No at the invoice prompt still converts vendor 1 but leaves its invoices as checks.
        Using answers As New DialogAnswerer(DialogResult.Yes, DialogResult.No)
            Click(oConfig, "cmdConvertVendors_Click")
            Assert.Equal("Convert to EFT: Congratulations, you have converted 1 vendors and 0 invoices to EFT.", answers.Seen.Last())
        End Using
        Assert.Equal("2,1,1,1,2;1,1,1,1", PaymentMethods())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Each test closes every window here, so the next test starts without leftover forms.
        Ui.CloseAll()
    End Sub

End Class
