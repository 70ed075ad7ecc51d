
' Drives the payment search screen and the report tabs of the main form. A search click checks the
' bank and settings, builds a SQL filter from a date range or check-number range, or picks a saved
' query, then fetches payments for the accounts payable or payroll system and binds them to
' dgvPayments. The chosen system is stored in cEFTCommon.meCurrentFESystem, which later decides
' the grid context menu, the contact column and the email template list. Mouse handlers record the
' cell under the pointer in moCurrentGridCell so the context menu acts on that row. The tab,
' format-menu and 1099 handlers keep miReportType and the shared form flags in step with the
' selected tab.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub cmdSearchPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchPayments.Click

        ' The bank is required only while cboBanks is enabled, and a settings value below 1 for
        ' the email contact phone type means setup has not been done, so the search stops before
        ' any query runs.
        If cboBanks.Enabled = True _
            And cboBanks.SelectedValue < 1 Then
            MsgBox("Please select a valid bank account first.", MsgBoxStyle.Information, "Bank Account")
            Exit Sub
        ElseIf cEFTSettings.ContactPhoneTypeID_Email < 1 Then
            MsgBox("Please configure your settings before searching for payments.", MsgBoxStyle.Information, "Configuration")
            Exit Sub
        End If

        ' A new search clears the preview flag before any results are loaded.
        mbPreviewed = False
        ' The cursor is saved here and restored in Finally, which also runs for every Exit Sub
        ' inside the Try, so validation exits never leave the wait cursor showing.
        Dim mouseCursor As Cursor = Cursor
        Cursor = Cursors.WaitCursor

        ' EFTs stays Nothing if no branch assigns it, for example when a system combo holds
        ' neither AP nor PY; the grid is then left untouched.
        Dim EFTs As List(Of cEFTPayment) = Nothing

        Try
            If radSearchByDateRange.Checked = True Then
                Dim loFromDate As Date = dtpFrom.Value
                Dim loToDate As Date = dtpTo.Value
                ' Dates picked in reverse order are swapped rather than rejected, so the range is
                ' always from earlier to later.
                If loFromDate > loToDate Then
                    Dim loSwap As Date = loFromDate
                    loFromDate = loToDate
                    loToDate = loSwap
                End If
                ' Times are stripped and one day is added to the To date, giving a half-open
                ' range: a To value of the 5th at 14:30 becomes midnight of the 6th, and CheckDate
                ' < that value takes in every check on the 5th.
                loFromDate = DateSerial(Year(loFromDate), Month(loFromDate), DateAndTime.Day(loFromDate))
                loToDate = DateSerial(Year(loToDate), Month(loToDate), DateAndTime.Day(loToDate))
                loToDate = DateAdd("d", 1.0R, loToDate)
                ' The text is a WHERE fragment handed to the string overload of GetEFTsForBank_AP
                ' or GetEFTsForBank_PY; saved-query searches use the integer overload instead.
                Dim lsSQL As String = " BanksID=" & cboBanks.SelectedValue & " AND Voided=0 " & _
                                      " AND ((CheckDate>='" & loFromDate.ToString("yyyy-MM-dd hh:mm:ss tt") & "')" & _
                                      " AND (CheckDate<'" & loToDate.ToString("yyyy-MM-dd  hh:mm:ss tt") & "')) "

                ' Bank drafts are added as a second allowed CheckType only when the setting asks
                ' for them; otherwise only EFT checks match.
                If cEFTSettings.IncludeBankDrafts = True Then
                    lsSQL = lsSQL & " AND (CheckType=" & CInt(EST_CheckTypes.staticentry_CheckTypes_EFTCheck).ToString & " OR CheckType=" & CInt(EST_CheckTypes.staticentry_CheckTypes_BankDraft).ToString & ") "
                Else
                    lsSQL = lsSQL & " AND CheckType=" & CInt(EST_CheckTypes.staticentry_CheckTypes_EFTCheck).ToString
                End If

                If cEFTSettings.ExcludeAlreadyAnnouncedPayments = True Then
                    ' Payments whose notes carry the notice-sent marker are dropped, and rows with
                    ' NULL notes are kept by the explicit IS Null test, since NOT LIKE on NULL is
                    ' never true in SQL.
                    lsSQL = lsSQL & " AND (TRANSACTIONNOTES NOT LIKE '%°°°NOTICE SENT°°°%' OR TRANSACTIONNOTES IS Null) "
                End If
                ' The shared current system is set before the fetch so the menu and template code
                ' below read the system the results came from.
                If cboSystemForDateRange.SelectedValue = EEltelixSystems.bbEltelix_AP_System Then
                    cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System
                    EFTs = GetEFTsForBank_AP(lsSQL)
                ElseIf cboSystemForDateRange.SelectedValue = EEltelixSystems.bbEltelix_PY_System Then
                    cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System
                    EFTs = GetEFTsForBank_PY(lsSQL)
                End If

            ElseIf radSearchByNumber.Checked = True Then
                ' OrElse makes sure CInt runs only on numeric text; numeric text too large for an
                ' Integer throws and is reported by the outer Catch.
                If IsNumeric(txtStartNum.Text.Trim) = False OrElse CInt(txtStartNum.Text.Trim) < 1 Then
                    MsgBox("Please enter a numeric value for the starting check number.", MsgBoxStyle.Information, "Invalid Starting Check Number")
                    Exit Sub
                ElseIf (txtEndNum.Text.Trim.Length > 0 AndAlso IsNumeric(txtEndNum.Text.Trim) = False) OrElse _
                    (IsNumeric(txtEndNum.Text.Trim) AndAlso CInt(txtEndNum.Text.Trim) < 1) Then
                    MsgBox("Please enter a numeric value for the ending check number, or leave the field blank.", MsgBoxStyle.Information, "Invalid Ending Check Number")
                    Exit Sub
                End If

                Dim liStartNum As Integer = txtStartNum.Text
                Dim liEndNum As Integer
                If txtEndNum.Text.Trim.Length = 0 Then
                    ' Integer.MinValue marks a blank end number and means the range has no upper
                    ' bound.
                    liEndNum = Integer.MinValue
                Else
                    liEndNum = txtEndNum.Text
                End If
                If liEndNum <> Integer.MinValue Then
                    ' Reversed numbers are swapped in the text boxes too, so the user sees the
                    ' order used: start 200 and end 150 become 150 and 200, and the query covers
                    ' 150 through 200.
                    If liStartNum > liEndNum Then
                        txtEndNum.Text = liStartNum.ToString
                        txtStartNum.Text = liEndNum.ToString
                        liStartNum = txtStartNum.Text
                        liEndNum = txtEndNum.Text
                    End If
                End If
                Dim lsSQL As String = " BanksID=" & cboBanks.SelectedValue & " AND Voided=0 " & _
                                      " AND (CHECKNUMBER>=" & liStartNum.ToString & ") "
                If cEFTSettings.IncludeBankDrafts = True Then
                    lsSQL = lsSQL & " AND (CheckType=" & CInt(EST_CheckTypes.staticentry_CheckTypes_EFTCheck).ToString & " OR CheckType=" & CInt(EST_CheckTypes.staticentry_CheckTypes_BankDraft).ToString & ") "
                Else
                    lsSQL = lsSQL & " AND CheckType=" & CInt(EST_CheckTypes.staticentry_CheckTypes_EFTCheck).ToString
                End If

                ' The upper bound is added only when an end number was entered.
                If liEndNum <> Integer.MinValue Then
                    lsSQL = lsSQL & " AND (CHECKNUMBER<='" & liEndNum.ToString & "')"
                End If

                If cEFTSettings.ExcludeAlreadyAnnouncedPayments = True Then
                    lsSQL = lsSQL & " AND (TRANSACTIONNOTES NOT LIKE '%°°°NOTICE SENT°°°%' OR TRANSACTIONNOTES IS Null) "
                End If
                ' Check-number searches read their own system combo, separate from the one used by
                ' date-range searches.
                If cboSystemForCheckRange.SelectedValue = EEltelixSystems.bbEltelix_AP_System Then
                    cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System
                    EFTs = GetEFTsForBank_AP(lsSQL)
                ElseIf cboSystemForCheckRange.SelectedValue = EEltelixSystems.bbEltelix_PY_System Then
                    cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System
                    EFTs = GetEFTsForBank_PY(lsSQL)
                End If

            ElseIf radSearchByAPQuery.Checked = True Then
                ' Saved-query searches fix the system from the option chosen; the query ID in the
                ' combo's value picks the query.
                cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System
                ' IsNumeric rejects a missing selection before CInt could fail on it.
                If IsNumeric(cboQueriesAPPayments.SelectedValue) = True Then
                    EFTs = GetEFTsForBank_AP(CInt(cboQueriesAPPayments.SelectedValue))
                Else
                    MsgBox("Please select a valid accounts payable payments query.", MsgBoxStyle.Information, "Select a Query")
                    cboQueriesAPPayments.Select()
                    Exit Sub
                End If

            ElseIf radSearchByPYQuery.Checked = True Then
                cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System
                If IsNumeric(cboQueriesPayrollPayments.SelectedValue) = True Then
                    EFTs = GetEFTsForBank_PY(CInt(cboQueriesPayrollPayments.SelectedValue))
                Else
                    MsgBox("Please select a valid accounts payable payments query.", MsgBoxStyle.Information, "Select a Query")
                    cboQueriesPayrollPayments.Select()
                    Exit Sub
                End If
            End If

            ' Payroll results show the employee and check-stub menu items and hide the contact
            ' name column; accounts payable results show the vendor item and the column instead.
            If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System Then
                moDGVMenu.Items("mnuViewEmployee").Visible = True
                moDGVMenu.Items("mnuViewVendor").Visible = False
                moDGVMenu.Items("mnuCheckStub").Visible = True
                dgvPayments.Columns.Item(colContactName.DisplayIndex).Visible = False
            Else
                moDGVMenu.Items("mnuViewEmployee").Visible = False
                moDGVMenu.Items("mnuViewVendor").Visible = True
                moDGVMenu.Items("mnuCheckStub").Visible = False
                dgvPayments.Columns.Item(colContactName.DisplayIndex).Visible = True
            End If

            ' An empty list is still bound, which clears earlier rows; only a Nothing result
            ' leaves the grid and panels as they were.
            If Not (EFTs Is Nothing) Then
                '' Create Sortable Dataset
                Dim oSortedPayments As New SortableBindingList(Of cEFTPayment)(EFTs)

                '' Bind Information To Datagrid View
                With dgvPayments
                    ' Column generation is off so only the grid's defined columns show, and the
                    ' grid is bound to the wrapper list rather than to EFTs itself.
                    .AutoGenerateColumns = False
                    .AutoSize = True
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCellsExceptHeader
                    .DefaultCellStyle.DataSourceNullValue = Nothing
                    .DataSource = oSortedPayments
                    .Select()
                End With

                ' Templates are reloaded for the system of the new results, and the recent-use
                ' lists are saved only after a search returns a result.
                LoadEmailTemplateList(cEFTCommon.meCurrentFESystem)

                pnlResults.BringToFront()
                SaveMRUs()
            End If
        Catch ex As Exception
            ' GetBaseException shows the innermost error message rather than a wrapping one.
            MsgBox("An error occurred while searching: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
        Finally
            Cursor = mouseCursor
        End Try
    End Sub

    ''' <summary>
    ''' A right click on a data cell moves the selection to that row so the context menu refers to
    ''' it; only the first entry of SelectedRows is cleared first.
    ''' </summary>
    Private Sub dgvPayments_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvPayments.CellMouseDown
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                If dgvPayments.SelectedRows.Count > 0 Then
                    dgvPayments.SelectedRows(0).Selected = False
                End If
                dgvPayments.Rows(e.RowIndex).Selected = True
            End If
        End If
    End Sub

    Private Sub dgvPayments_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPayments.CellMouseEnter
        ' Header rows have index -1 and are skipped, so moCurrentGridCell keeps the last data cell
        ' the pointer entered.
        If e.RowIndex >= 0 Then
            moCurrentGridCell = CType(sender, DataGridView).Item(e.ColumnIndex, e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Commands act on the row of moCurrentGridCell, the cell the pointer last entered, and each
    ''' row's DataBoundItem is a cEFTPayment from the bound list.
    ''' </summary>
    Private Sub moDGVMenu_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles moDGVMenu.ItemClicked
        ' The menu is hidden before any command so dialogs it opens are not covered by it.
        moDGVMenu.Hide()
        If moCurrentGridCell Is Nothing Then Exit Sub
        Try
            Select Case e.ClickedItem.Name
                Case "mnuSetEmail"
                    Dim payment As cEFTPayment = dgvPayments.Rows(moCurrentGridCell.RowIndex).DataBoundItem
                    ShowEmailChangeForm(payment)
                Case "mnuViewCheck"
                    Dim payment As cEFTPayment = dgvPayments.Rows(moCurrentGridCell.RowIndex).DataBoundItem
                    ViewCheck(payment)
                Case "mnuViewVendor"
                    Dim payment As cEFTPayment = dgvPayments.Rows(moCurrentGridCell.RowIndex).DataBoundItem
                    ViewVendor(payment)
                Case "mnuViewEmployee"
                    Dim payment As cEFTPayment = dgvPayments.Rows(moCurrentGridCell.RowIndex).DataBoundItem
                    ViewEmployee(payment)
                Case "mnuPreview"
                    PreviewEmail(moCurrentGridCell.DataGridView)
                Case "mnuResetStatus"
                    Try
                        If MsgBox("If this check is marked as already having notice sent, this will reset it's status to 'Not Sent'." _
                                  & vbNewLine & vbNewLine _
                                  & "Do you wish to proceed?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Continue?") = MsgBoxResult.Yes Then
                            Dim payment As cEFTPayment = dgvPayments.Rows(moCurrentGridCell.RowIndex).DataBoundItem
                            ' The stored status is reset first, then the in-memory flag, so a
                            ' database failure leaves the row still marked as sent;
                            ' DisEnableRowsForEmail then updates the rows for the new status.
                            UnmarkPaymentAsNotified(payment.ID)
                            payment.NoticeSent = False
                            DisEnableRowsForEmail()
                        End If
                    Catch ex As Exception
                        MsgBox("Error attempting to reset notification status: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
                    End Try
                Case "mnuResetStatusALL"
                    If MsgBox("This will reset the status to 'Not Sent' for ALL rows that have already been sent." _
                              & vbNewLine & vbNewLine _
                              & "Do you wish to proceed?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Continue?") = MsgBoxResult.Yes Then
                        ' Each row has its own Try, so a failure on one row shows a message and
                        ' the loop moves on to the rest.
                        For Each oRow As DataGridViewRow In dgvPayments.Rows
                            Try
                                Dim oPayment As cEFTPayment = oRow.DataBoundItem
                                If oPayment.NoticeSent = True Then
                                    UnmarkPaymentAsNotified(oPayment.ID)
                                    oPayment.NoticeSent = False
                                End If
                            Catch ex As Exception
                                MsgBox("Error attempting to reset notification status: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
                            End Try
                        Next
                        ' Row states are updated once, after every row has been processed.
                        DisEnableRowsForEmail()
                    End If
                Case "mnuExport"
                    ExportGridToExcel(dgvPayments)

                    ' New pay stuff below this line
                Case "mnuCheckStub"
                    Dim payment As cEFTPayment = dgvPayments.Rows(moCurrentGridCell.RowIndex).DataBoundItem
                    ViewPayStub(payment)
            End Select
        Catch ex As Exception
            MsgBox("Error processing command: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
        Finally
            ' Refresh in Finally repaints the grid after any command, including failed ones, so
            ' changed flags show at once.
            dgvPayments.Refresh()
        End Try
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' On the 1099 tab the radio button picks between the 1099 form and purchase order report
        ' types and sets the two shared flags to match; any other tab clears both flags and the
        ' report type.
        If TabControl1.SelectedTab Is tab1099 Then
            cEFTCommon.Is1099Forms = True
            If rdo1099Forms.Checked Then
                miReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms
                cEFTCommon.Is1099Forms = True
                cEFTCommon.IsPOForms = False
            Else
                miReportType = Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders
                cEFTCommon.Is1099Forms = False
                cEFTCommon.IsPOForms = True
            End If
        Else
            cEFTCommon.Is1099Forms = False
            cEFTCommon.IsPOForms = False
            miReportType = Nothing
        End If
    End Sub

    Private Sub moCBOFormatMenu_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moCBOFormatMenu.MouseDown
        ' The format menu opens only on a right click with a format selected, at the click point
        ' relative to cboReportFormat.
        If e.Button <> System.Windows.Forms.MouseButtons.Right Then Exit Sub
        If cboReportFormat.SelectedIndex = -1 Then Exit Sub
        moCBOFormatMenu.Show(cboReportFormat, New Point(e.X, e.Y))
    End Sub
    ''' <summary>
    ''' The report instance whose name matches the format combo's text has its parameter form shown,
    ''' then both list controls are reloaded with the earlier query and format selected again.
    ''' </summary>
    Private Sub moCBOFormatMenu_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles moCBOFormatMenu.ItemClicked
        Dim lsReportInstanceKey As String = ""
        Dim laDeleteThese As New ArrayList
        Dim liQueryID As Integer
        Dim loReport As IBBReportInstance
        Dim lsFormatOptionID As String

        If cboReportFormat.SelectedIndex = -1 Then Exit Sub

        ' The query ID and format value are captured before the reload, since reloading the lists
        ' replaces their contents.
        liQueryID = CInt(cboQueriesRecipients.SelectedValue)
        lsFormatOptionID = cboReportFormat.SelectedValue
        Dim loFEServices As New FE_Services
        loFEServices.Init(moSC)
        Dim loReports As IBBReportInstances = CType( _
                                loFEServices.CreateServiceObject(bbUtilityServiceObjects.bbUtilObjReportInstances), _
                                IBBReportInstances)

        ' Report instances are loaded for miReportType, which the tab handler sets when the 1099
        ' tab is selected.
        loReports.Init(moSC, miReportType, False, False)
        For Each loReport In loReports
            ' Only the first instance whose name equals the combo text is processed and closed;
            ' the loop then ends.
            If loReport.get_Property(EREPORTPARAMETERNAMES7Fields.REPORTPARAMETERNAMES_fld_NAME) = cboReportFormat.Text Then
                loReport.Process(Ebbrep_ProcessOptions.gartadex_ProcessOption_ShowParameterForm, True, Nothing)
                loReport.CloseDown()
                Exit For
            End If
        Next
        ' The collection and the service object are closed and released once the report has been
        ' handled.
        loReport = Nothing
        cEFTCommon.CloseFEObject(loReports) : loReports = Nothing

        loFEServices.CloseDown() : loFEServices = Nothing

        ' Both lists are reloaded for the current report type, the query and format selected
        ' before. Only the data-forms and PO-forms types reload anything.
        If miReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then
            LoadListControlWithReports(cboReportFormat, Ebbrep_ReportTypes.gartadex_AP_1099Forms, , True)
            cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesRecipients, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APVENDORS, liQueryID, False)
        ElseIf miReportType = Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders Then
            LoadListControlWithReports(cboReportFormat, Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders, , True)
            cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesRecipients, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APPURCHASEORDER, liQueryID, False)
        End If

        ' The format is restored by its saved value after the list has been reloaded.
        cboReportFormat.SelectedValue = lsFormatOptionID

    End Sub
    Private Sub btnSend1099s_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSend1099s.Click
        ' With no SMTP server configured, miTabToSelect is set to 2 and the settings handler is
        ' called directly instead of sending the forms.
        If cEFTSettings.EMAIL_SMTPServer.Length = 0 Then
            MsgBox("Please enter AP email server and account settings.", MsgBoxStyle.Information, "Information Required")
            miTabToSelect = 2
            cmdSettings_Click(cmdSettings, e)
        Else
            Send1099Forms()
        End If

    End Sub
End Class
