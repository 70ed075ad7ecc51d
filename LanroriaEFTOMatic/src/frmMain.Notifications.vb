
' Sends EFT payment email notifications for the rows checked in the payments grid, and handles the
' shared tab, query-menu, search-type and 1099/purchase-order controls of the main form. The send
' handler first checks a preview flag, the row selection and the SMTP settings for the current AP
' or payroll system, and asks for confirmation. It then works through the grid rows in order: it
' marks each payment as notified, builds the body from the chosen template, sends the email (with
' a pay stub attachment for payroll), and either resets the mark when the send fails or adds an
' action item when it succeeds. Init stores the session context that the query menu later passes
' to CQueryServer, so it has to run before that menu is used.
Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

#Region "Private Variables"

#End Region

#Region "Controls"

#End Region

#Region "Private Controls"

#End Region

#Region "Tab 1: Investigate"

#Region "Notifications"

  ''' <summary>
  ''' Runs the whole batch on the UI thread and returns early, with nothing marked or sent, when the
  ''' preview flag is not set, no rows are selected, the SMTP server for the current system is
  ''' blank, the user declines, or no template matches.
  ''' </summary>
  Private Sub cmdSendNotifications_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSendNotifications.Click
    Dim sQuestion As String

    If (Not mbPreviewed) Then
      MsgBox("Please preview at least one email to ensure accuracy, content, and correct template before sending notifications.", MsgBoxStyle.Information, "Preview Required")
      Return
    End If

    ' This count drives the confirmation text, the progress bar maximum and the progress label,
    ' but the loop below counts the rows it actually processes on its own.
    Dim iSelectedRows As Integer
    iSelectedRows = GetSelectedRowCount()
    If iSelectedRows < 1 Then
      MsgBox("Please select the payments for which you wish to send notifications.", MsgBoxStyle.Information, _
             "No Payments Selected")
      Return
    End If

    ' AP checks the AP SMTP server and every other system checks the payroll one. miTabToSelect is
    ' set to 2 or 3 before the settings handler is called directly with the same event args.
    If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
      If cEFTSettings.EMAIL_SMTPServer.Length = 0 Then
        MsgBox("Please enter AP email server and account settings.", MsgBoxStyle.Information, "Information Required")
        miTabToSelect = 2
        cmdSettings_Click(cmdSettings, e)
        Return
      End If
    Else
      If cEFTSettings.PYEMAIL_SMTPServer.Length = 0 Then
        MsgBox("Please enter PY email server and account settings..", MsgBoxStyle.Information, "Information Required")
        miTabToSelect = 3
        cmdSettings_Click(cmdSettings, e)
        Return
      End If
    End If

    ' In test mode every email goes to the current system's from address and no payment status is
    ' written, so the prompt names that address.
    If cEFTSettings.TEST_MODE Then
      If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
        sQuestion = "You are currently in TEST MODE. You are about to send EFT notifications for " & iSelectedRows.ToString() & _
          " transactions to '" & cEFTSettings.EMAIL_FromAddress & "'. Transactions will not be marked as sent."
      Else
        sQuestion = "You are currently in TEST MODE. You are about to send EFT notifications for " & iSelectedRows.ToString() & _
          " transactions to '" & cEFTSettings.PYEMAIL_FromAddress & "'. Transactions will not be marked as sent."
      End If
    Else
      sQuestion = "You are about to send EFT notifications for " & iSelectedRows.ToString() & " transactions."
    End If
    sQuestion += vbCrLf & vbCrLf & "Do you wish to proceed?"

    ' Only a Yes answer runs the batch; any other answer leaves the grid and all payment records
    ' unchanged.
    If MsgBox(sQuestion, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Send Notifications?") = MsgBoxResult.Yes Then
      Dim bSendFailed As Boolean
      Dim bStopProcessing As Boolean
      Dim oTemplate As cEmailTemplate
      Dim iRow As Integer
      Dim fUnmark As Boolean
      Dim oRow As DataGridViewRow
      Dim oPayment As cEFTPayment
      Dim sEmailTo As String
      Dim sBody As String
      Dim bMarkedNotified As Boolean

      ' The progress bar runs from 1 so that the first processed row, which sets Value to 1, shows
      ' as the first step.
      Me.lblEmailProgress.Text = ""
      Me.ProgressBar1.Minimum = 1
      Me.ProgressBar1.Maximum = iSelectedRows
      Me.grpEmailStatus.Visible = True
      Me.grpEmailStatus.Refresh()
      Me.dgvPayments.Refresh()

      ' iCount counts processed rows, and each processed row adds to exactly one of
      ' iTotalSucceeded or iTotalFailed.
      Dim iCount As Integer = 0
      Dim iTotalSucceeded As Integer = 0
      Dim iTotalFailed As Integer = 0
      Dim sEmailSubject As String = String.Empty
      Dim sCC As String = String.Empty

      ' The same EMAIL_BCCSender setting applies to both systems; it copies the sender's own from
      ' address onto every message through the sCC argument of SendEmail.
      If cEFTSettings.EMAIL_BCCSender Then
        If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
          sCC = cEFTSettings.EMAIL_FromAddress
        Else
          sCC = cEFTSettings.PYEMAIL_FromAddress
        End If
      End If

      'Get the template being used.
      oTemplate = Nothing
      ' AP templates are searched first, by the name selected in the e-mail template list. The
      ' payroll list is tried only when no AP template matches. If neither matches, the method
      ' returns before any payment is marked or emailed.
      oTemplate = cEFTSettings.EMAIL_AP_Templates.Find(Function(oItem As cEmailTemplate) _
                                                      oItem.Name = cboEmailTemplates.Text)
      If oTemplate Is Nothing Then
        oTemplate = cEFTSettings.EMAIL_PY_Templates.Find(Function(oItem As cEmailTemplate) _
                                                      oItem.Name = cboEmailTemplates.Text)
      End If
      ' Neither template list had a name matching the combo box text.
      If oTemplate Is Nothing Then
        MsgBox("Please select a valid email template.", MsgBoxStyle.Information, "Select an Email Template")
        Return
      End If
      sEmailSubject = oTemplate.Subject

      ' The form stays disabled until the loop ends, so the DoEvents calls inside it repaint the
      ' grid and progress controls without taking clicks.
      Me.Enabled = False
      ' The loop walks every grid row, not just the selected ones, and filters them with the two
      ' checks below.
      For iRow = 0 To dgvPayments.Rows.Count - 1
        bSendFailed = False

        oRow = dgvPayments.Rows(iRow)

        ' A row is processed only when its column-1 checkbox is ticked and its DefaultCellStyle is
        ' the same object as moDGVNormalCellStyle. The Is test compares references, so a row whose
        ' style is a different object, even with the same settings, is skipped and not counted.
        If CBool(oRow.Cells(1).Value) Then
          If oRow.DefaultCellStyle Is moDGVNormalCellStyle Then
            iCount += 1
            ProgressBar1.Value = iCount
            Me.lblEmailProgress.Text = "Currently processing " & iCount.ToString() & " of " & iSelectedRows & " emails..."
            Me.lblEmailProgress.Refresh()

            ' bStopProcessing and bMarkedNotified are reset for each row so that one row's outcome
            ' does not carry over to the next.
            bStopProcessing = False
            oPayment = CType(oRow.DataBoundItem, cEFTPayment)
            bMarkedNotified = False
            ' The payment is marked as notified before any email is sent. If marking fails,
            ' bMarkedNotified stays False, so no email, reset or action item follows and the row
            ' counts as failed.
            If cEFTSettings.TEST_MODE Then
              bMarkedNotified = True
            Else
              Try
                MarkPaymentAsNotified(oPayment.ID, oPayment.ContactEmail)
                bMarkedNotified = True
              Catch ex As Exception
                bSendFailed = True
                If MsgBox("An error occured updating check (number " & oPayment.CheckNumber.ToString() & _
                          ") to mark it as 'Notice Sent'. Error: '" & ex.GetBaseException.Message & _
                          "'." & vbCrLf & vbCrLf & "An email will not be sent for this payment. Do you wish to continue processing the remaining payments?", _
                          MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                  bStopProcessing = True
                End If
              End Try
            End If

            ' The recipient defaults to the payment's contact email and is replaced by the
            ' sender's own address in test mode.
            sEmailTo = oPayment.ContactEmail
            If cEFTSettings.TEST_MODE Then
              If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
                sEmailTo = cEFTSettings.EMAIL_FromAddress
              Else
                sEmailTo = cEFTSettings.PYEMAIL_FromAddress
              End If
            End If

            ' The body is built only for AP or PY. For any other system it stays empty, and the
            ' send below still goes through the AP settings branch.
            sBody = String.Empty
            If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
              sBody = cEFTCommon.CreateEmailBody_AP(oPayment, oTemplate.Body, oTemplate.HTMLFormat)
            ElseIf cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System Then
              sBody = cEFTCommon.CreateEmailBody_PY(oPayment, oTemplate.Body, oTemplate.HTMLFormat)
            End If

            'Catch this in case it fails. We'll reset the payment status.
            fUnmark = False
            ' Any exception from building the pay stub or sending the message lands in the catch
            ' below, which flags the row for a status reset.
            Try
              If bMarkedNotified Then
                Dim sPayStubLocation As String = ""

                ' This lets the progress label and grid repaint between sends. The form is disabled
                ' during the loop, so user input cannot run here.
                Application.DoEvents()

                ' A payroll send first creates the pay stub and passes its location as the final
                ' argument. AP sends use the AP credentials, server, port and SSL flag and pass no
                ' attachment.
                If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System Then
                  'Generate the Paystub.
                  sPayStubLocation = cEFTCommon.CreatePayStub(oPayment, True)
                  cEFTCommon.SendEmail(cEFTSettings.PYEMAIL_FromAddress, cEFTSettings.PYEMAIL_FromName, sEmailTo, String.Empty, sCC, sEmailSubject, sBody, _
                            cEFTSettings.PYEMAIL_SecureServer_UserName, cEFTSettings.PYEMAIL_SecureServer_Password, cEFTSettings.PYEMAIL_SMTPServer, cEFTSettings.PYEMAIL_SMTPPort, _
                            oTemplate.HTMLFormat, cEFTSettings.PYEMAIL_SMTPSSL, sPayStubLocation)
                Else
                  cEFTCommon.SendEmail(cEFTSettings.EMAIL_FromAddress, cEFTSettings.EMAIL_FromName, sEmailTo, String.Empty, sCC, sEmailSubject, sBody, _
                           cEFTSettings.EMAIL_SecureServer_UserName, cEFTSettings.EMAIL_SecureServer_Password, cEFTSettings.EMAIL_SMTPServer, cEFTSettings.EMAIL_SMTPPort, _
                           oTemplate.HTMLFormat, cEFTSettings.EMAIL_SMTPSSL)
                End If
              End If

            Catch ex As Exception
              ' A send failure counts the row as failed and sets fUnmark so that the mark written
              ' earlier is reversed.
              bSendFailed = True
              fUnmark = True
              If MsgBox("An error occurred sending an email to '" & sEmailTo & "' for check number " & oPayment.CheckNumber.ToString() & ": '" & ex.GetBaseException.Message & _
                        "'." & vbCrLf & vbCrLf & "Do you wish to continue processing the remaining payments?", _
                        MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                bStopProcessing = True
              End If
            End Try

            ' The reset is skipped in test mode because nothing was marked. If the reset itself
            ' fails, the user is told to correct the payment by hand, and processing continues
            ' with no stop prompt.
            If fUnmark And Not cEFTSettings.TEST_MODE Then
              Try
                UnmarkPaymentAsNotified(oPayment.ID)
              Catch ex As Exception
                MsgBox("An error occurred attempting to reset the status of check number " & oPayment.CheckNumber.ToString() & _
                       " to 'Not Sent': '" & ex.GetBaseException.Message & "'." & _
                       vbCrLf & vbCrLf & "Please update the payment manually.", MsgBoxStyle.Information, "Unable to update")
              End Try
            ElseIf (bMarkedNotified And Not fUnmark) And Not cEFTSettings.TEST_MODE Then
              'Add an action item to the vendor or employee record, if applicable.
              Try
                ' An action item is added only for a real, successful send, and only when the
                ' action type for the current system is not empty. A failure here asks whether to
                ' stop, but the row still counts as succeeded because the email went out.
                If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
                  If Not String.IsNullOrEmpty(msVendorActionType) Then
                    AddActionToVendor(oPayment, oTemplate.Name)
                  End If
                Else
                  If Not String.IsNullOrEmpty(msEmployeeActionType) Then
                    AddActionToEmployee(oPayment, oTemplate.Name)
                  End If
                End If
              Catch ex As Exception
                bStopProcessing = (MsgBox("An email was sent to '" & sEmailTo & "' for check number " & oPayment.CheckNumber.ToString() & _
                          ", but an error occurred while adding an action item to the vendor record: '" & ex.GetBaseException.Message & _
                          "'." & vbCrLf & vbCrLf & "Do you wish to continue processing the remaining payments?", _
                          MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No)
              End Try
            End If

            ' Example: with five processed rows where one mark fails and one send fails,
            ' iTotalFailed ends at 2 and iTotalSucceeded ends at 3.
            If bSendFailed Then
              iTotalFailed += 1
            Else
              iTotalSucceeded += 1
            End If
            ' Exit For ends the batch right after the current row has been counted, so the summary
            ' still covers every row handled so far.
            If bStopProcessing Then Exit For
          End If
        End If

        ' This runs for every grid row, including the skipped ones, so the UI keeps repainting
        ' while the loop moves through unprocessed rows.
        Application.DoEvents()
      Next

      Me.Enabled = True
      Me.grpEmailStatus.Visible = False

      Dim sMessage As String = String.Empty
      ' Full success means every processed row succeeded. With the five-row example above, the
      ' message reads "You sent 3 of 5 email notifications."
      If iCount = iTotalSucceeded Then
        If cEFTSettings.TEST_MODE Then
          sMessage = "You successfully sent " & iCount.ToString() & " email notifications... to yourself."
        Else
          sMessage = "You successfully sent " & iCount.ToString() & " email notifications."
        End If
      Else
        sMessage = "You sent " & iTotalSucceeded.ToString() & " of " & iCount.ToString() & " email notifications."
      End If
      MsgBox(sMessage, MsgBoxStyle.Information, "Sending Complete")

      ' Select the initial tab
      TabControl1.SelectedTab = TabControl1.TabPages("tabPaymentSearch")

      ' Clear the grid after sending
      ' The grid is emptied whatever the outcome. Unsent payments reappear only after a new
      ' search.
      dgvPayments.DataSource = New List(Of cEFTPayment)
    End If
  End Sub

#Region "Grid Control"

  ''' <summary>
  ''' Both links call the same helper; the Boolean argument chooses select all (True) or deselect
  ''' all (False).
  ''' </summary>
  Private Sub lnkSelectAllPayments_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSelectAllPayments.LinkClicked
    DeSelectAllRows(True)
  End Sub

  Private Sub lnkDeselectAllPayments_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDeselectAllPayments.LinkClicked
    DeSelectAllRows(False)
  End Sub

#End Region

#End Region

#End Region

#Region "Shared UI"

  ''' <summary>
  ''' Owner-draws each tab header as centered black text on a white background. Any exception is
  ''' swallowed, so a drawing error does not leave the paint event.
  ''' </summary>
  Private Sub TabControl1_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
    Dim g As Drawing.Graphics
    Dim textBrush As Brush
    Dim backgroundBrush As Brush
    Dim oStringFormat As StringFormat

    Dim rectLayout As RectangleF

    Try
      g = e.Graphics
      oStringFormat = New StringFormat()

      ' The text rectangle is moved 6 pixels down from the tab bounds and keeps their full height,
      ' which moves the text lower inside the header.
      rectLayout = New RectangleF(e.Bounds.X, e.Bounds.Y + 6, e.Bounds.Width, e.Bounds.Height)

      oStringFormat.Alignment = StringAlignment.Center

      backgroundBrush = New SolidBrush(Color.White)
      textBrush = New SolidBrush(Color.Black)
      g.FillRectangle(backgroundBrush, e.Bounds)
      ' e.Index picks the tab whose header is being painted, and that tab's text is drawn with the
      ' tab control's font.
      g.DrawString(Me.TabControl1.TabPages(e.Index).Text, Me.TabControl1.Font, textBrush, rectLayout, oStringFormat)
      textBrush.Dispose()
      backgroundBrush.Dispose()
      oStringFormat.Dispose()
    Catch ex As Exception

    End Try
  End Sub

  ''' <summary>
  ''' Process.Start hands the link to the shell, which opens it in the default handler.
  ''' </summary>
  Private Sub lnkCyvoRo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCyvoRo.LinkClicked
    System.Diagnostics.Process.Start("http://www.vendor.example/")
  End Sub

  ''' <summary>
  ''' CheckedChanged fires both on the radio button being cleared and on the one being set, so
  ''' switching the search type can run SetSearchType twice.
  ''' </summary>
  Private Sub SearchTypeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radSearchByDateRange.CheckedChanged, radSearchByPYQuery.CheckedChanged, radSearchByAPQuery.CheckedChanged, radSearchByNumber.CheckedChanged
    SetSearchType()
  End Sub

#Region "Queries Menu"

  ''' <summary>
  ''' The context menu appears only on a right-click while an item is selected. The query menu reads
  ''' SelectedValue from the query combo boxes, and this check keeps the format menu to the same
  ''' rule.
  ''' </summary>
  Private Sub cboReportFormat_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboReportFormat.MouseDown
    If e.Button = MouseButtons.Right Then
      If cboReportFormat.SelectedIndex <> -1 Then
        moCBOFormatMenu.Show(cboReportFormat, New Point(e.X, e.Y))
      End If
    End If
  End Sub

  Private Sub cboQueriesRecipients_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboQueriesRecipients.MouseDown
    If e.Button = MouseButtons.Right Then
      If cboQueriesRecipients.SelectedIndex <> -1 Then
        moCBOQueriesMenu.Show(cboQueriesRecipients, New Point(e.X, e.Y))
      End If
    End If
  End Sub

  Private Sub cboQueriesAPPayments_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboQueriesAPPayments.MouseDown
    If e.Button = MouseButtons.Right Then
      If cboQueriesAPPayments.SelectedIndex <> -1 Then
        moCBOQueriesMenu.Show(cboQueriesAPPayments, New Point(e.X, e.Y))
      End If
    End If
  End Sub

  Private Sub cboQueriesPayrollPayments_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboQueriesPayrollPayments.MouseDown
    If e.Button = MouseButtons.Right Then
      If cboQueriesPayrollPayments.SelectedIndex <> -1 Then
        moCBOQueriesMenu.Show(cboQueriesPayrollPayments, New Point(e.X, e.Y))
      End If
    End If
  End Sub

  ''' <summary>
  ''' Opens the selected query through a new CQueryServer on the session context, then reloads the
  ''' combo box and selects the same ID again, so the same entry stays selected after the list is
  ''' rebuilt.
  ''' </summary>
  Private Sub moCBOQueriesMenu_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles moCBOQueriesMenu.ItemClicked
    Dim oQS As CQueryServer
    Dim iSelectedID As Integer

    oQS = New CQueryServer
    oQS.Init(moSC, 0)

    ' Select Case True runs only the first case that is true. The 1099 or purchase-order mode from
    ' cEFTCommon wins over the AP and payroll search radio buttons.
    Select Case True
      ' In this mode the recipient combo box holds AP vendor queries when the 1099 radio button is
      ' checked and AP purchase-order queries otherwise, so the reload uses the matching query
      ' type.
      Case cEFTCommon.Is1099Forms, cEFTCommon.IsPOForms
        If rdo1099Forms.Checked Then
          iSelectedID = CInt(cboQueriesRecipients.SelectedValue)
          oQS.OpenQuery(iSelectedID, Nothing, False)
          cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesRecipients, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APVENDORS, Integer.MinValue, False)
          cboQueriesRecipients.SelectedValue = iSelectedID
        Else
          iSelectedID = CInt(cboQueriesRecipients.SelectedValue)
          oQS.OpenQuery(iSelectedID, Nothing, False)
          cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesRecipients, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APPURCHASEORDER, Integer.MinValue, False)
          cboQueriesRecipients.SelectedValue = iSelectedID
        End If
      ' The AP and payroll search cases reload their own combo boxes with the payment query type
      ' for their own system.
      Case radSearchByAPQuery.Checked
        iSelectedID = CInt(cboQueriesAPPayments.SelectedValue)
        oQS.OpenQuery(iSelectedID, Nothing, False)
        cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesAPPayments, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APPAYMENT, Integer.MinValue, False)
        cboQueriesAPPayments.SelectedValue = iSelectedID
      Case radSearchByPYQuery.Checked
        iSelectedID = CInt(cboQueriesPayrollPayments.SelectedValue)
        oQS.OpenQuery(iSelectedID, Nothing, False)
        cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesPayrollPayments, EEltelixSystems.bbEltelix_PY_System, bbQueryTypes.QTYPE_PY7PAYMENT, Integer.MinValue, False)
        cboQueriesPayrollPayments.SelectedValue = iSelectedID
    End Select

    ' The query server is closed even when no case matched and no query was opened.
    oQS.closeDown()
    oQS = Nothing
  End Sub

#End Region

  ''' <summary>
  ''' The Boolean argument selects all vendors (True) or deselects all vendors (False).
  ''' </summary>
  Private Sub lnkDeselectAllVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkDeselectAllVendors.Click
    DeSelectAllVendors(False)
  End Sub

  Private Sub lnkSelectAllVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkSelectAllVendors.Click
    DeSelectAllVendors(True)
  End Sub

  Private Sub cmdGetQueryResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetQueryResults.Click
    GetQueryResults()
  End Sub

  ''' <summary>
  ''' A report format can be chosen only while a recipient query is selected; SelectedIndex is -1
  ''' when nothing is selected.
  ''' </summary>
  Private Sub cboQueriesRecipients_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboQueriesRecipients.SelectedIndexChanged
    Me.cboReportFormat.Enabled = cboQueriesRecipients.SelectedIndex > (-1)
  End Sub

  ''' <summary>
  ''' Hides the vendor grid menu and then runs the clicked command against the row of the remembered
  ''' current cell. Errors from any command are shown in a message box and do not propagate.
  ''' </summary>
  Private Sub modgvVendorMenu_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles modgvVendorMenu.ItemClicked
    Dim oRecip As c1099Recipient

    modgvVendorMenu.Hide()

    ' There is no row to act on when no cell has been remembered or the remembered cell is in the
    ' header row, which has index -1.
    If moCurrentGridCell Is Nothing Then Exit Sub
    If moCurrentGridCell.RowIndex = -1 Then Exit Sub

    Try
      ' The bound item is cast to c1099Recipient before the switch, so a row bound to another type
      ' throws and goes to the error message even for commands that do not use the recipient.
      oRecip = CType(dgv1099Vendors.Rows(moCurrentGridCell.RowIndex).DataBoundItem, c1099Recipient)
      Select Case e.ClickedItem.Name
        Case "mnuPreview"
          PreviewEmail(dgv1099Vendors)
        Case "mnuPurchaseOrder"
          ViewPurchaseOrder(oRecip)
        Case "mnuPreview1099"
          PreviewReport()
        Case "mnuExport"
          ExportGridToExcel(dgv1099Vendors)
        Case "mnuViewRecipient"
          ViewRecipient(oRecip)
      End Select
      ' Hourglass(False) runs after whichever command branch matched, and also when the clicked
      ' item name matches none of them.
      Hourglass(False)
    Catch ex As Exception
      MsgBox("Error processing command: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
    Finally
      oRecip = Nothing
    End Try
  End Sub

  ''' <summary>
  ''' Runs when the 1099 radio button is checked or cleared; the cleared case switches everything to
  ''' purchase orders.
  ''' </summary>
  Private Sub rdo1099Forms_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo1099Forms.CheckedChanged
    ' mbLoading suppresses the reload while the form is still loading.
    If Not mbLoading Then
      If rdo1099Forms.Checked Then
        LoadListControlWithReports(Me.cboReportFormat, Ebbrep_ReportTypes.gartadex_AP_1099Forms, "", True)
        cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesRecipients, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APVENDORS, Integer.MinValue, False)
        miReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms
      Else
        LoadListControlWithReports(Me.cboReportFormat, Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders, "", True)
        cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesRecipients, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APPURCHASEORDER, Integer.MinValue, False)
        miReportType = Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders
      End If
      ' The vendor grid is cleared because its rows came from the previous report type.
      dgv1099Vendors.DataSource = Nothing
      dgv1099Vendors.Refresh()
    End If
  End Sub

#End Region

#Region "Module UI"

  ''' <summary>
  ''' Stores the session context both on the form and in the shared cEFTCommon field; the query menu
  ''' passes this context to CQueryServer.Init.
  ''' </summary>
  Public Sub Init(ByVal oSC As IBBSessionContext)
    moSC = oSC
    cEFTCommon.moSC = moSC
  End Sub

#End Region

End Class
