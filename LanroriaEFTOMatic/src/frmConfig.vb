
''' <summary>
''' Lets a user view and change the stored settings held on cEFTSettings. On load, each setting is
''' copied into a control. The save button checks a changed licence key, writes the controls back to
''' cEFTSettings, calls cEFTCommon.SaveSettings and closes with OK. Two list boxes show the AP and
''' PY email templates; add, edit and delete first refresh the stored templates through
''' cEmailTemplate.RefreshTemplateSettings, then reload only the affected list with
''' ReloadEmailTemplates. Test-email buttons send through cEFTCommon.SendEmail using the unsaved
''' text-box values, and other buttons convert vendors to EFT, open the pre-note query form and edit
''' one pre-note template kept on cEFTSettings.
''' </summary>
Public Class frmConfig

    ''' <summary>
    ''' Fills the controls before the form is shown, so every control starts from the current
    ''' in-memory settings rather than designer defaults.
    ''' </summary>
    Private Sub frmConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetValuesFromSettings()
    End Sub
    ''' <summary>
    ''' Copies cEFTSettings into the controls; cmdSaveSettings_Click reads the same controls back. A
    ''' new setting therefore needs a line here, a line in the save handler, and an entry in its
    ''' oPrev array with a matching restore line in the Catch.
    ''' </summary>
    Private Sub SetValuesFromSettings()

        'Get a standard list of contact phone types
        cEFTCommonUI.LoadListControlWithFETableValues(Me.cboEmailContactType, ECodeTableNumbers.ctnumPhoneType, cEFTSettings.ContactPhoneTypeID_Email, False, False, False)
        cEFTCommonUI.LoadListControlWithFETableValues(Me.cboActionType_Vendor, ECodeTableNumbers.ctnumAPActionType, cEFTSettings.VendorActionTypeID, False, True, False)
        cEFTCommonUI.LoadListControlWithFETableValues(Me.cboActionType_Employee, ECodeTableNumbers.ctnumPYActionType, cEFTSettings.EmployeeActionTypeID, False, True, False)
        ' cbo1099Action and cboPOAction draw on the same AP action-type table as
        ' cboActionType_Vendor, each preselecting the ID from its own setting.
        cEFTCommonUI.LoadListControlWithFETableValues(Me.cbo1099Action, ECodeTableNumbers.ctnumAPActionType, cEFTSettings.Vendor1099ActionTypeID, False, True, False)
        cEFTCommonUI.LoadListControlWithFETableValues(Me.cboPOAction, ECodeTableNumbers.ctnumAPActionType, cEFTSettings.VendorPOActionTypeID, False, True, False)
        ' Lists AP vendor queries; cmdVendorPreNote_SendEmails_Click later refuses a selected
        ' value below 1.
        cEFTCommonUI.LoadListControlWithFEQueries(Me.cboPreNoteVendorQuery, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APVENDORS, Int32.MinValue, False)

        Me.chkExcludeAlreadyNotified.Checked = cEFTSettings.ExcludeAlreadyAnnouncedPayments
        Me.chkIncludeBankDrafts.Checked = cEFTSettings.IncludeBankDrafts
        Me.chkRestrictNonAdminUsers.Checked = cEFTSettings.RestrictNonAdminUsers
        Me.chkTestMode.Checked = cEFTSettings.TEST_MODE
        Me.txtLicenseKey.Text = cEFTSettings.LicString

        Me.txtAPSMTPServer.Text = cEFTSettings.EMAIL_SMTPServer
        Me.txtAPFromEmailAddress.Text = cEFTSettings.EMAIL_FromAddress
        Me.txtAPFromName.Text = cEFTSettings.EMAIL_FromName
        Me.chkSendBCC.Checked = cEFTSettings.EMAIL_BCCSender
        Me.chkSendSummary.Checked = cEFTSettings.EMAIL_SendControlReport
        Me.txtAPSMTPUserName.Text = cEFTSettings.EMAIL_SecureServer_UserName
        Me.txtAPSMTPassword.Text = cEFTSettings.EMAIL_SecureServer_Password
        ' A stored port of 0 or less leaves the box blank, and saving a blank or non-numeric port
        ' stores 0, so an unset port stays blank across saves. Example: 587 shows as '587', while
        ' 0 shows nothing.
        If cEFTSettings.EMAIL_SMTPPort > 0 Then Me.txtAPSMTPPort.Text = cEFTSettings.EMAIL_SMTPPort
        ' The check box holds the EMAIL_SMTPSSL flag, and the AP test-email button passes its
        ' current state straight to SendEmail.
        Me.chkSMTPRequiresAuthAP.Checked = cEFTSettings.EMAIL_SMTPSSL

        ' The PY block mirrors the AP block field for field but has no BCC or summary options.
        Me.txtPYSMTPServer.Text = cEFTSettings.PYEMAIL_SMTPServer
        Me.txtPYFromEmailAddress.Text = cEFTSettings.PYEMAIL_FromAddress
        Me.txtPYFromName.Text = cEFTSettings.PYEMAIL_FromName
        Me.txtPYSMTPUserName.Text = cEFTSettings.PYEMAIL_SecureServer_UserName
        Me.txtPYSMTPassword.Text = cEFTSettings.PYEMAIL_SecureServer_Password
        If cEFTSettings.PYEMAIL_SMTPPort > 0 Then Me.txtPYSMTPPort.Text = cEFTSettings.PYEMAIL_SMTPPort
        Me.chkSMTPRequiresAuthPY.Checked = cEFTSettings.PYEMAIL_SMTPSSL

        ' Called with no argument, so the default All value fills both template lists.
        ReloadEmailTemplates()

        ' only allow pre-note process if accounts payable is enabled
        Me.cmdVendorPreNote_SendEmails.Enabled = cEFTCommon.mbEnableAP


    End Sub

    ''' <summary>
    ''' Rebuilds one or both template list boxes from cEFTSettings: All refreshes both lists, AP or
    ''' PY refreshes only its own list, and any other system value leaves both untouched. It reads
    ''' whatever the collections hold now, so callers run cEmailTemplate.RefreshTemplateSettings
    ''' first.
    ''' </summary>
    Private Sub ReloadEmailTemplates(Optional ByVal iSystem As EEltelixSystems = EEltelixSystems.bbEltelix_All_System)

        If iSystem = EEltelixSystems.bbEltelix_All_System OrElse iSystem = EEltelixSystems.bbEltelix_AP_System Then
            ' Clearing first stops repeat reloads from piling up duplicate entries; the list holds
            ' the cEmailTemplate objects themselves, shown by Name.
            lstEmailTemplates_AP.Items.Clear()
            lstEmailTemplates_AP.DisplayMember = "Name"
            lstEmailTemplates_AP.ValueMember = "TextStreamID"

            For Each oEmail As cEmailTemplate In cEFTSettings.EMAIL_AP_Templates
                lstEmailTemplates_AP.Items.Add(oEmail)
            Next

            lstEmailTemplates_AP.Refresh()
        End If


        If iSystem = EEltelixSystems.bbEltelix_All_System OrElse iSystem = EEltelixSystems.bbEltelix_PY_System Then
            lstEmailTemplates_PY.Items.Clear()
            lstEmailTemplates_PY.DisplayMember = "Name"
            lstEmailTemplates_PY.ValueMember = "TextStreamID"

            For Each oEmail As cEmailTemplate In cEFTSettings.EMAIL_PY_Templates
                lstEmailTemplates_PY.Items.Add(oEmail)
            Next

            lstEmailTemplates_PY.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Runs in four stages: snapshot the current values, check a new licence key, copy every
    ''' control into cEFTSettings, then persist with cEFTCommon.SaveSettings. The form closes with
    ''' OK only after the last stage succeeds.
    ''' </summary>
    Private Sub cmdSaveSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveSettings.Click
        ' Values held before this save, put back if the save does not complete. The licence key
        ' is not among them.
        Dim oPrev() As Object = {cEFTSettings.ContactPhoneTypeID_Email, cEFTSettings.ContactPhoneType_Email, cEFTSettings.VendorActionTypeID, _
                                 cEFTSettings.EmployeeActionTypeID, cEFTSettings.Vendor1099ActionTypeID, cEFTSettings.VendorPOActionTypeID, _
                                 cEFTSettings.VendorActionType, cEFTSettings.ExcludeAlreadyAnnouncedPayments, cEFTSettings.IncludeBankDrafts, _
                                 cEFTSettings.RestrictNonAdminUsers, cEFTSettings.TEST_MODE, _
                                 cEFTSettings.EMAIL_SMTPServer, cEFTSettings.EMAIL_FromAddress, cEFTSettings.EMAIL_FromName, _
                                 cEFTSettings.EMAIL_BCCSender, cEFTSettings.EMAIL_SendControlReport, cEFTSettings.EMAIL_SecureServer_UserName, _
                                 cEFTSettings.EMAIL_SecureServer_Password, cEFTSettings.EMAIL_SMTPSSL, cEFTSettings.EMAIL_SMTPPort, _
                                 cEFTSettings.PYEMAIL_SMTPServer, cEFTSettings.PYEMAIL_FromAddress, cEFTSettings.PYEMAIL_FromName, _
                                 cEFTSettings.PYEMAIL_SecureServer_UserName, cEFTSettings.PYEMAIL_SecureServer_Password, cEFTSettings.PYEMAIL_SMTPSSL, _
                                 cEFTSettings.PYEMAIL_SMTPPort}
        Try


            ' A blank key skips validation and is stored as an empty string further down; a key
            ' equal to the current LicString is not checked again.
            If Me.txtLicenseKey.Text.Trim.Length > 0 Then
                If Me.txtLicenseKey.Text.Trim <> cEFTSettings.LicString Then
                    ' test the license to determine how many days it's good for
                    Dim iDaysLeft As Int32 = -1
                    Dim sDBName As String = ""

                    ' ValLic reports back through iDaysLeft and sDBName. A result above -1 is
                    ' treated as an evaluation key, so a value of 30 shows 'will expire in 30
                    ' days'; left at -1, it is treated as a registered key.
                    If cEFTCommon.ValLic(Me.txtLicenseKey.Text.Trim, iDaysLeft, sDBName) Then

                        If iDaysLeft > -1 Then
                            MsgBox("This evaluation license will expire in " & iDaysLeft.ToString & " days.", MsgBoxStyle.Information, "Evaluation Version")
                        Else
                            MsgBox("Thank you for registering EFT-LanroRia.", MsgBoxStyle.Information, "Registered Version")
                        End If

                    Else
                        MsgBox("Sorry, that is an invalid or expired license key for this database ('" & sDBName & "'). Please enter a valid license key or leave that field blank.", MsgBoxStyle.Information, "Error")
                        ' Leaving here skips both the assignments and the Catch, so cEFTSettings
                        ' keeps every prior value, LicString included, and the form stays open for
                        ' another key.
                        Exit Sub
                    End If

                End If
            End If

            ' EFT Defaults saved to DB
            cEFTSettings.ContactPhoneTypeID_Email = CInt(Me.cboEmailContactType.SelectedValue)
            ' The phone type and the vendor action type are stored both as an ID and as display
            ' text, so the two must change together; the employee, 1099 and PO actions keep only
            ' IDs.
            cEFTSettings.ContactPhoneType_Email = Me.cboEmailContactType.Text
            cEFTSettings.VendorActionTypeID = Val(Me.cboActionType_Vendor.SelectedValue)
            cEFTSettings.EmployeeActionTypeID = Val(Me.cboActionType_Employee.SelectedValue)
            cEFTSettings.Vendor1099ActionTypeID = Val(Me.cbo1099Action.SelectedValue)
            cEFTSettings.VendorPOActionTypeID = Val(Me.cboPOAction.SelectedValue)
            cEFTSettings.VendorActionType = Me.cboActionType_Vendor.Text
            cEFTSettings.ExcludeAlreadyAnnouncedPayments = Me.chkExcludeAlreadyNotified.Checked
            cEFTSettings.IncludeBankDrafts = Me.chkIncludeBankDrafts.Checked
            cEFTSettings.RestrictNonAdminUsers = Me.chkRestrictNonAdminUsers.Checked
            cEFTSettings.TEST_MODE = Me.chkTestMode.Checked
            ' Assigned after the check above, so a key reaching this line is blank, unchanged, or
            ' accepted by ValLic.
            cEFTSettings.LicString = Me.txtLicenseKey.Text.Trim

            cEFTSettings.EMAIL_SMTPServer = Me.txtAPSMTPServer.Text
            cEFTSettings.EMAIL_FromAddress = Me.txtAPFromEmailAddress.Text
            cEFTSettings.EMAIL_FromName = Me.txtAPFromName.Text
            cEFTSettings.EMAIL_BCCSender = Me.chkSendBCC.Checked
            cEFTSettings.EMAIL_SendControlReport = Me.chkSendSummary.Checked
            ' The user name and password are trimmed before saving, while the server, address and
            ' name are stored as typed.
            cEFTSettings.EMAIL_SecureServer_UserName = Me.txtAPSMTPUserName.Text.Trim
            cEFTSettings.EMAIL_SecureServer_Password = Me.txtAPSMTPassword.Text.Trim
            cEFTSettings.EMAIL_SMTPSSL = Me.chkSMTPRequiresAuthAP.Checked

            ' IsNumeric gates the conversion: ' 25 ' stores 25, while 'abc' or an empty box stores
            ' 0, which the loader then shows as a blank box.
            If IsNumeric(Me.txtAPSMTPPort.Text.Trim) Then
                cEFTSettings.EMAIL_SMTPPort = Me.txtAPSMTPPort.Text.Trim
            Else
                cEFTSettings.EMAIL_SMTPPort = 0
            End If

            cEFTSettings.PYEMAIL_SMTPServer = Me.txtPYSMTPServer.Text
            cEFTSettings.PYEMAIL_FromAddress = Me.txtPYFromEmailAddress.Text
            cEFTSettings.PYEMAIL_FromName = Me.txtPYFromName.Text
            cEFTSettings.PYEMAIL_SecureServer_UserName = Me.txtPYSMTPUserName.Text.Trim
            cEFTSettings.PYEMAIL_SecureServer_Password = Me.txtPYSMTPassword.Text.Trim
            cEFTSettings.PYEMAIL_SMTPSSL = Me.chkSMTPRequiresAuthPY.Checked

            If IsNumeric(Me.txtPYSMTPPort.Text.Trim) Then
                cEFTSettings.PYEMAIL_SMTPPort = Me.txtPYSMTPPort.Text.Trim
            Else
                cEFTSettings.PYEMAIL_SMTPPort = 0
            End If

            ' Every cEFTSettings value above is already replaced in memory at this point. If
            ' SaveSettings throws, the Catch puts the earlier in-memory values back, all but the
            ' licence key, and keeps the form open, and DialogResult is not set to OK.
            cEFTCommon.SaveSettings()
            ' DialogResult is set before Close so the caller of ShowDialog sees OK only when
            ' SaveSettings returned without throwing.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()


        Catch ex As Exception
            ' Each index must match the position of the same setting in oPrev, so inserting a
            ' setting in the middle of that array shifts every later index. An exception from any
            ' statement in the Try lands here, so a failed conversion partway through the
            ' assignments is also rolled back.
            cEFTSettings.ContactPhoneTypeID_Email = oPrev(0)
            cEFTSettings.ContactPhoneType_Email = oPrev(1)
            cEFTSettings.VendorActionTypeID = oPrev(2)
            cEFTSettings.EmployeeActionTypeID = oPrev(3)
            cEFTSettings.Vendor1099ActionTypeID = oPrev(4)
            cEFTSettings.VendorPOActionTypeID = oPrev(5)
            cEFTSettings.VendorActionType = oPrev(6)
            cEFTSettings.ExcludeAlreadyAnnouncedPayments = oPrev(7)
            cEFTSettings.IncludeBankDrafts = oPrev(8)
            cEFTSettings.RestrictNonAdminUsers = oPrev(9)
            cEFTSettings.TEST_MODE = oPrev(10)
            cEFTSettings.EMAIL_SMTPServer = oPrev(11)
            cEFTSettings.EMAIL_FromAddress = oPrev(12)
            cEFTSettings.EMAIL_FromName = oPrev(13)
            cEFTSettings.EMAIL_BCCSender = oPrev(14)
            cEFTSettings.EMAIL_SendControlReport = oPrev(15)
            cEFTSettings.EMAIL_SecureServer_UserName = oPrev(16)
            cEFTSettings.EMAIL_SecureServer_Password = oPrev(17)
            cEFTSettings.EMAIL_SMTPSSL = oPrev(18)
            cEFTSettings.EMAIL_SMTPPort = oPrev(19)
            cEFTSettings.PYEMAIL_SMTPServer = oPrev(20)
            cEFTSettings.PYEMAIL_FromAddress = oPrev(21)
            cEFTSettings.PYEMAIL_FromName = oPrev(22)
            cEFTSettings.PYEMAIL_SecureServer_UserName = oPrev(23)
            cEFTSettings.PYEMAIL_SecureServer_Password = oPrev(24)
            cEFTSettings.PYEMAIL_SMTPSSL = oPrev(25)
            cEFTSettings.PYEMAIL_SMTPPort = oPrev(26)
            ' GetBaseException shows the innermost error's message rather than that of a wrapping
            ' exception.
            MsgBox("An error occurred while attempting to save settings. Error message: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Error Saving Settings")
        End Try
    End Sub

    ''' <summary>
    ''' Sends a fixed test message from the AP From address to that same address, using the text
    ''' boxes rather than saved settings, so unsaved server details can be tried. Val reads the
    ''' leading digits of the port: '587' gives 587, '25x' gives 25, and blank gives 0.
    ''' </summary>
    Private Sub cmdAPSendTestEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAPSendTestEmail.Click
        Dim cur_cursor As Cursor = Me.Cursor

        Try
            Me.Cursor = Cursors.WaitCursor
            cEFTCommon.SendEmail(Me.txtAPFromEmailAddress.Text.Trim, Me.txtAPFromName.Text.Trim, Me.txtAPFromEmailAddress.Text.Trim, "", "", _
                                 "EFT-LanroRia AP Test Email", "This is a test email from EFT-LanroRia. Have a nice day!", Me.txtAPSMTPUserName.Text.Trim, _
                                 Me.txtAPSMTPassword.Text.Trim, Me.txtAPSMTPServer.Text.Trim, _
                                 Val(Me.txtAPSMTPPort.Text.Trim), True, Me.chkSMTPRequiresAuthAP.Checked, "")
            MsgBox("Message successfully sent to '" & Me.txtAPFromEmailAddress.Text.Trim & "'. Please ensure the email is received.", MsgBoxStyle.Information, "Success")
        Catch ex As Exception
            Me.Cursor = cur_cursor
            MsgBox("An error occurred sending an email to '" & Me.txtAPFromEmailAddress.Text.Trim & "'. Error message: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Error Sending AP Email")
        Finally
            ' Runs on success and on failure, so the wait cursor never stays after the attempt.
            Me.Cursor = cur_cursor
        End Try
    End Sub

    ''' <summary>
    ''' Only a Yes answer closes the form, with Cancel as the result; No leaves it open with edits
    ''' intact.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If MsgBox("Close without saving changes?", MsgBoxStyle.YesNo, "Quit?") = MsgBoxResult.Yes Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' A new template is tagged for AP and defaults to HTML before frmTemplate edits it; the list
    ''' reloads only when the editor closes with OK.
    ''' </summary>
    Private Sub cmdAddTemplate_AP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddTemplate_AP.Click

        Dim oTemplate As New cEmailTemplate
        oTemplate.System = EEltelixSystems.bbEltelix_AP_System
        oTemplate.HTMLFormat = True

        Dim frmEdit As New frmTemplate

        frmEdit.Init(oTemplate)
        frmEdit.ShowDialog(Me)

        If frmEdit.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Refreshing the stored templates before reloading keeps the list in step with what
            ' frmTemplate saved.
            cEmailTemplate.RefreshTemplateSettings()
            ReloadEmailTemplates(EEltelixSystems.bbEltelix_AP_System)
        End If

        frmEdit = Nothing

    End Sub

    ''' <summary>
    ''' Double-clicking a template in the list does the same as the Edit button.
    ''' </summary>
    Private Sub cmdEditTemplate_AP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditTemplate_AP.Click, lstEmailTemplates_AP.DoubleClick
        EditAPEmailTemplate()
    End Sub

    ''' <summary>
    ''' Works on a freshly refreshed entry from cEFTSettings.EMAIL_AP_Templates rather than the list
    ''' item itself, matching by TextStreamID. If several entries share an ID, the last match wins;
    ''' if none matches, nothing opens.
    ''' </summary>
    Private Sub EditAPEmailTemplate()
        If lstEmailTemplates_AP.SelectedIndex >= 0 Then
            cEmailTemplate.RefreshTemplateSettings()
            Dim oTemplate As cEmailTemplate = Nothing

            For Each oSearchTemplate As cEmailTemplate In cEFTSettings.EMAIL_AP_Templates
                If oSearchTemplate.TextStreamID = DirectCast(lstEmailTemplates_AP.SelectedItem, cEmailTemplate).TextStreamID Then
                    oTemplate = oSearchTemplate
                End If
            Next
            If Not oTemplate Is Nothing Then
                Dim frmEdit As New frmTemplate

                frmEdit.Init(oTemplate)
                frmEdit.ShowDialog(Me)

                If frmEdit.DialogResult = Windows.Forms.DialogResult.OK Then
                    cEmailTemplate.RefreshTemplateSettings()
                    ReloadEmailTemplates(EEltelixSystems.bbEltelix_AP_System)
                End If

                frmEdit = Nothing
            End If

        End If
    End Sub

    Private Sub cmdDeleteTemplate_AP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteTemplate_AP.Click
        DeleteEmailTemplate_AP()
    End Sub

    ''' <summary>
    ''' Removes the stored text by TextStreamID after a Yes answer, then refreshes and reloads the
    ''' AP list. No selection, no match or a No answer leaves everything as it was.
    ''' </summary>
    Private Sub DeleteEmailTemplate_AP()
        If lstEmailTemplates_AP.SelectedIndex >= 0 Then
            cEmailTemplate.RefreshTemplateSettings()
            Dim oTemplate As cEmailTemplate = Nothing

            For Each oSearchTemplate As cEmailTemplate In cEFTSettings.EMAIL_AP_Templates
                If oSearchTemplate.TextStreamID = DirectCast(lstEmailTemplates_AP.SelectedItem, cEmailTemplate).TextStreamID Then
                    oTemplate = oSearchTemplate
                End If
            Next

            If Not oTemplate Is Nothing AndAlso MsgBox("You are about to delete the email template '" & oTemplate.Name & "." & vbCrLf & vbCrLf & "Do you wish to continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Delete Email Template?") = MsgBoxResult.Yes Then

                cEFTCommon.DeleteFEDBTextStreamText(oTemplate.TextStreamID)
                cEmailTemplate.RefreshTemplateSettings()
                ReloadEmailTemplates(EEltelixSystems.bbEltelix_AP_System)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as the AP add path, but tags the template with the PY system and reloads only the PY
    ''' list.
    ''' </summary>
    Private Sub cmdAddTemplate_PY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddTemplate_PY.Click

        Dim oTemplate As New cEmailTemplate
        oTemplate.System = EEltelixSystems.bbEltelix_PY_System
        oTemplate.HTMLFormat = True

        Dim frmEdit As New frmTemplate

        frmEdit.Init(oTemplate)
        frmEdit.ShowDialog(Me)

        If frmEdit.DialogResult = Windows.Forms.DialogResult.OK Then
            cEmailTemplate.RefreshTemplateSettings()
            ReloadEmailTemplates(EEltelixSystems.bbEltelix_PY_System)
        End If

        frmEdit = Nothing

    End Sub

    Private Sub cmdEditTemplate_PY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditTemplate_PY.Click, lstEmailTemplates_PY.DoubleClick
        EditPYEmailTemplate()

    End Sub

    ''' <summary>
    ''' Mirrors EditAPEmailTemplate over cEFTSettings.EMAIL_PY_Templates and the PY list box, with
    ''' the same last-match-wins lookup.
    ''' </summary>
    Private Sub EditPYEmailTemplate()
        If lstEmailTemplates_PY.SelectedIndex >= 0 Then
            cEmailTemplate.RefreshTemplateSettings()
            Dim oTemplate As cEmailTemplate = Nothing

            For Each oSearchTemplate As cEmailTemplate In cEFTSettings.EMAIL_PY_Templates
                If oSearchTemplate.TextStreamID = DirectCast(lstEmailTemplates_PY.SelectedItem, cEmailTemplate).TextStreamID Then
                    oTemplate = oSearchTemplate
                End If
            Next
            If Not oTemplate Is Nothing Then
                Dim frmEdit As New frmTemplate

                frmEdit.Init(oTemplate)
                frmEdit.ShowDialog(Me)

                If frmEdit.DialogResult = Windows.Forms.DialogResult.OK Then
                    cEmailTemplate.RefreshTemplateSettings()
                    ReloadEmailTemplates(EEltelixSystems.bbEltelix_PY_System)
                End If

                frmEdit = Nothing
 
            End If

        End If
    End Sub

    Private Sub cmdDeleteTemplate_PY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteTemplate_PY.Click
        DeleteEmailTemplate_PY()
    End Sub
    ''' <summary>
    ''' Mirrors DeleteEmailTemplate_AP over the PY templates, removing the stored text by
    ''' TextStreamID and reloading only the PY list.
    ''' </summary>
    Private Sub DeleteEmailTemplate_PY()
        If lstEmailTemplates_PY.SelectedIndex >= 0 Then
            cEmailTemplate.RefreshTemplateSettings()
            Dim oTemplate As cEmailTemplate = Nothing

            For Each oSearchTemplate As cEmailTemplate In cEFTSettings.EMAIL_PY_Templates
                If oSearchTemplate.TextStreamID = DirectCast(lstEmailTemplates_PY.SelectedItem, cEmailTemplate).TextStreamID Then
                    oTemplate = oSearchTemplate
                End If
            Next

            If Not oTemplate Is Nothing AndAlso MsgBox("You are about to delete the email template '" & oTemplate.Name & "." & vbCrLf & vbCrLf & "Do you wish to continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Delete Email Template?") = MsgBoxResult.Yes Then

                cEFTCommon.DeleteFEDBTextStreamText(oTemplate.TextStreamID)
                cEmailTemplate.RefreshTemplateSettings()
                ReloadEmailTemplates(EEltelixSystems.bbEltelix_PY_System)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Two prompts decide the run. No at the first stops. At the second, Yes also converts unpaid
    ''' invoices, No converts vendors only, and Cancel stops.
    ''' </summary>
    Private Sub cmdConvertVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConvertVendors.Click


        If MsgBox("This process will convert the 'payment method' field of all vendors that have valid EFT information to use EFT." & vbNewLine & vbNewLine & "Do you wish to continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub

        Dim bChangeAP As Boolean = False
        Dim iInvoiceCount As Int32

        Dim iResult As MsgBoxResult = MsgBox("This process can change the 'payment method' of the unpaid invoices for each new EFT vendor to use EFT." & vbNewLine & vbNewLine & "Would you like to convert the unpaid invoices to EFT as well?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question)
        If iResult = MsgBoxResult.Yes Then
            bChangeAP = True
        ElseIf iResult = MsgBoxResult.Cancel Then
            Exit Sub
        End If


        Dim cur_cursor As Cursor = Me.Cursor
        Dim iVendorCount As Int32 = 0
        ' Both counts start at 0 before the Try, so the error message reports zero when the
        ' conversion fails before counting anything.
        iInvoiceCount = 0

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The counts are read after this call, both in the success message and in the Catch,
            ' where they are shown as work completed before the error.
            cEFTCommon.ConvertVendorsToEFT(bChangeAP, iVendorCount, iInvoiceCount)
            MsgBox("Congratulations, you have converted " & iVendorCount.ToString & " vendors and " & iInvoiceCount.ToString & " invoices to EFT.", MsgBoxStyle.Information, "Convert to EFT")

        Catch ex As Exception
            MsgBox("An error occurred while processing vendors: '" & ex.GetBaseException.Message & "'." & vbNewLine & vbNewLine & iVendorCount.ToString & " vendors and " & iInvoiceCount.ToString & " invoices were successfully converted to EFT.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Error")
        Finally
            Me.Cursor = cur_cursor
        End Try
    End Sub

    ''' <summary>
    ''' Requires a query value of at least 1; a valid value is passed as an integer to
    ''' frmVendorPreNotes, which is shown modally.
    ''' </summary>
    Private Sub cmdVendorPreNote_SendEmails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVendorPreNote_SendEmails.Click
        If Me.cboPreNoteVendorQuery.SelectedValue < 1 Then
            MsgBox("Please select a valid Pre-note vendor query.", MsgBoxStyle.Information, "Select a Query")
            Exit Sub
        Else
            Dim frmPreNote As New frmVendorPreNotes(CInt(Me.cboPreNoteVendorQuery.SelectedValue))
            frmPreNote.ShowDialog(Me)
            frmPreNote = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The pre-note template is created on first use with a fixed TextStreamID and stored on
    ''' cEFTSettings before editing, so later clicks open that same object.
    ''' </summary>
    Private Sub cmdVendorPreNote_EditTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVendorPreNote_EditTemplate.Click
        Dim frmEdit As New Lanroria.EFTOMatic.frmTemplate
        If cEFTSettings.EMAIL_PreNoteTemplate Is Nothing Then
            Dim oTemplate As New cEmailTemplate
            oTemplate.TextStreamID = cEmailTemplate.EMAIL_TEMPLATE_VendorPreNote
            oTemplate.HTMLFormat = True
            oTemplate.Name = "Vendor Pre-notification"
            oTemplate.System = EEltelixSystems.bbEltelix_FAWEBAO_System
            cEFTSettings.EMAIL_PreNoteTemplate = oTemplate
        End If
        frmEdit.Init(cEFTSettings.EMAIL_PreNoteTemplate)
        frmEdit.ShowDialog(Me)
        frmEdit = Nothing
    End Sub

    ''' <summary>
    ''' Same as the AP test but with the PY text boxes and subject; the port text goes through Val
    ''' in the same way.
    ''' </summary>
    Private Sub cmdPYSendTestEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPYSendTestEmail.Click
        Dim cur_cursor As Cursor = Me.Cursor

        Try
            Me.Cursor = Cursors.WaitCursor
            cEFTCommon.SendEmail(Me.txtPYFromEmailAddress.Text.Trim, Me.txtPYFromName.Text.Trim, Me.txtPYFromEmailAddress.Text.Trim, "", "", _
                                 "EFT-LanroRia PY Test Email", "This is a test email from EFT-LanroRia. Have a nice day!", Me.txtPYSMTPUserName.Text.Trim, _
                                 Me.txtPYSMTPassword.Text.Trim, Me.txtPYSMTPServer.Text.Trim, _
                                 Val(Me.txtPYSMTPPort.Text.Trim), True, Me.chkSMTPRequiresAuthPY.Checked, "")
            MsgBox("Message successfully sent to '" & Me.txtPYFromEmailAddress.Text.Trim & "'. Please ensure the email is received.", MsgBoxStyle.Information, "Success")
        Catch ex As Exception
            Me.Cursor = cur_cursor
            MsgBox("An error occurred sending an email to '" & Me.txtPYFromEmailAddress.Text.Trim & "'. Error message: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Error Sending PY Email")
        Finally
            Me.Cursor = cur_cursor
        End Try
    End Sub
End Class
