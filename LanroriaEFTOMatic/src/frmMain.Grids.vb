' This partial form manages the main window's payment grid and its 1099/purchase-order vendor
' grid. After each data binding it styles every row, and rows that cannot take an email are locked
' with their check box cleared. Later select-all calls use the identity of each row's style object
' to decide which rows may be checked. The same part exports either grid as tab-separated text,
' records a completed employee action for a sent notice, removes the notice marker from a check's
' notes, and fills list controls with saved report names. State it shares with the rest of the
' form includes moSC, meCurrentFESystem, the cell styles and the flags declared below.
Option Strict Off
Option Explicit On


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private msVendorActionType As String = ""
    Private msVendor1099ActionType As String = ""
    Private msVendorPOActionType As String = ""
    ''' <summary>
    ''' AddActionToEmployee writes msEmployeeActionType as the action type of every employee action
    ''' it saves.
    ''' </summary>
    Private msEmployeeActionType As String = ""

    Private mbPreviewed As Boolean = False

    Private miTabToSelect As Integer = 0
    ''' <summary>
    ''' Chooses the vendor context menu's captions on right-click. The default of 0 matches neither
    ''' branch there, so the menu keeps whatever captions it last had.
    ''' </summary>
    Private miReportType As Ebbrep_ReportTypes = 0

    Private mbGridLoaded As Boolean = False
    Private mbLoading As Boolean = False

    ''' <summary>
    ''' mbLoading is raised before InitializeComponent, so it is already True while designer code
    ''' sets control properties and raises events; nothing here clears it.
    ''' </summary>
    Public Sub New()
        mbLoading = True
        InitializeComponent()
    End Sub

#Region "CREATE FEAUTRES"
    ''' <summary>
    ''' Saves one low-priority action, already marked completed today, against the payment's
    ''' contact, stamped with the current date and time. Exceptions from Init or Save reach the
    ''' caller, and the Finally block still releases the action object.
    ''' </summary>
    Private Sub AddActionToEmployee(ByVal oP As cEFTPayment, _
                                    ByVal sTemplateName As String)
        Dim oEmployeeAction As NORLETEC.CPYEmployeeAction = Nothing

        Try
            oEmployeeAction = New NORLETEC.CPYEmployeeActionClass
            Call oEmployeeAction.Init(moSC)
            With oEmployeeAction
                .Fields(NORLETEC.EACTIONSFields.ACTIONS_fld_PARENTID) = oP.ContactID
                .Fields(NORLETEC.EACTIONSFields.ACTIONS_fld_ACTIONDATE) = Now.ToShortDateString
                .Fields(NORLETEC.EACTIONSFields.ACTIONS_fld_ACTIONTIME) = Now.ToShortTimeString
                .Fields(NORLETEC.EACTIONSFields.ACTIONS_fld_ACTIONTYPE) = msEmployeeActionType
                .Fields(NORLETEC.EACTIONSFields.ACTIONS_fld_PRIORITY) = "Low"
                .Fields(NORLETEC.EACTIONSFields.ACTIONS_fld_DATECOMPLETED) = Now.Date
                .Fields(NORLETEC.EACTIONSFields.ACTIONS_fld_ACTIONCOMPLETED) = True

                ' Strings.Left caps the description at 255 characters, so a long address or
                ' template name loses its tail, including the closing quote and period.
                .Fields(NORLETEC.EACTIONSFields.ACTIONS_fld_DESCRIPTION) = Strings.Left("Check#:" & oP.CheckNumber & vbNewLine & _
                                                                      "To:'" & oP.ContactEmail & "'" & vbNewLine & _
                                                                      "Template:'" & sTemplateName & "'.", 255)

                .Save()
            End With

        Finally
            Call CloseFEObject(oEmployeeAction)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the check through the AP or payroll object, chosen by meCurrentFESystem, and saves it
    ''' only when the notice marker is found. Notes without the marker are left untouched and
    ''' unsaved.
    ''' </summary>
    Private Sub UnmarkPaymentAsNotified(ByVal iPaymentID As Integer)
        Dim oAPPayChk As CAPCheck = Nothing
        Dim oPYPayChk As CPYCheck = Nothing
        Dim sNotes As String = String.Empty

        Try
            If meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
                oAPPayChk = New CAPCheck
                oAPPayChk.Init(moSC)
                oAPPayChk.Load(iPaymentID)
                sNotes = CStr(oAPPayChk.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES))
            ElseIf meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System Then
                oPYPayChk = New CPYCheck
                oPYPayChk.Init(moSC)
                oPYPayChk.Load(iPaymentID)
                sNotes = CStr(oPYPayChk.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES))
            Else
                ' Any other system stops here before a check is loaded, and the Finally block
                ' still runs with both objects Nothing.
                Throw New Exception("Invalid FE System selected.")
            End If

            ' InStr returns 0 when the marker is absent, which skips the whole rewrite below.
            Dim iIdx As Integer = InStr(sNotes, NOTICE_SENT)

            If iIdx > 0 Then
                ' InStr is 1-based and Substring is 0-based, so iIdx - 1 keeps exactly the text
                ' before the marker, less the space MarkPaymentAsNotified puts before it. For
                ' "Paid °°°NOTICE SENT°°°", InStr returns 6 and Substring(0, 4) leaves "Paid".
                ' Anything after the marker is dropped too.
                If iIdx > 1 AndAlso sNotes.Chars(iIdx - 2) = " "c Then iIdx -= 1
                sNotes = sNotes.Substring(0, iIdx - 1)

                ' Repeats the system test so the save goes to the same object that was loaded
                ' above.
                If meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
                    oAPPayChk.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES) = sNotes
                    oAPPayChk.Save()
                ElseIf meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System Then
                    oPYPayChk.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES) = sNotes
                    oPYPayChk.Save()
                End If
            End If
        Finally
            Call CloseFEObject(oAPPayChk)
            Call CloseFEObject(oPYPayChk)
        End Try
    End Sub
#End Region

#Region "GRID METHODS"
    ''' <summary>
    ''' Row styles and read-only flags are set per row rather than bound, so they are reapplied
    ''' after every binding.
    ''' </summary>
    Private Sub dgvPayments_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgvPayments.DataBindingComplete
        Call DisEnableRowsForEmail()
    End Sub

    ''' <summary>
    ''' A right-click on a data cell moves the selection to that row before the context menu opens.
    ''' Header clicks carry index -1 and are ignored. Only SelectedRows(0) is cleared, so other
    ''' selected rows stay selected.
    ''' </summary>
    Private Sub dgv1099Vendors_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv1099Vendors.CellMouseDown
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.Button = MouseButtons.Right Then
            If dgv1099Vendors.SelectedRows.Count > 0 Then dgv1099Vendors.SelectedRows(0).Selected = False
            dgv1099Vendors.Rows(e.RowIndex).Selected = True
        End If
    End Sub

    Private Sub dgv1099Vendors_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv1099Vendors.MouseDown
        'this section of code is what tells it to display the context menu...if you right click in the GRID area not the Column headers

        Dim hit As DataGridView.HitTestInfo = Nothing  'control hit testing at a specific point (x and y coords) on the datagrid
        ' HitTest gives RowIndex -1 for column headers and empty grid area, which keeps the menu
        ' to data rows.
        hit = dgv1099Vendors.HitTest(e.X, e.Y)

        If hit.RowIndex >= 0 Then
            If e.Button = MouseButtons.Right Then
                ' Report types other than 1099 forms and purchase orders skip both branches and
                ' show the menu with its previous captions.
                If miReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then '1099
                    modgvVendorMenu.Items("mnuPreview1099").Text = "Preview 1099"
                    modgvVendorMenu.Items("mnuPurchaseOrder").Visible = False
                ElseIf miReportType = Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders Then 'po
                    modgvVendorMenu.Items("mnuPreview1099").Text = "Preview Purchase Order"
                    modgvVendorMenu.Items("mnuPurchaseOrder").Visible = True
                End If

                modgvVendorMenu.Show(dgv1099Vendors, New Point(e.X, e.Y))
            End If
        End If
    End Sub

    ''' <summary>
    ''' The handler serves both enter and leave, so moCurrentGridCell holds the last data cell the
    ''' pointer crossed and keeps it after the pointer leaves the grid.
    ''' </summary>
    Private Sub dgv1099Vendors_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv1099Vendors.CellMouseLeave, dgv1099Vendors.CellMouseEnter
        If e.RowIndex >= 0 Then
            moCurrentGridCell = CType(sender, System.Windows.Forms.DataGridView)(e.ColumnIndex, e.RowIndex)
        End If
    End Sub

    Private Sub dgv1099Vendors_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv1099Vendors.DataBindingComplete
        Call DisEnableVendorsForEmail(dgv1099Vendors)
    End Sub

    ''' <summary>
    ''' The vendor grid's check box is column 0. A vendor without an address gets the no-email
    ''' style, an unchecked box and a read-only row; every other vendor gets the normal style and an
    ''' editable row.
    ''' </summary>
    Private Sub DisEnableVendorsForEmail(ByRef oGrid As DataGridView)
        Dim oRow As DataGridViewRow
        Dim oV As c1099Recipient

        For j As Integer = 0 To oGrid.Rows.Count - 1
            oRow = oGrid.Rows(j)
            oV = CType(oRow.DataBoundItem, c1099Recipient)
            ' With Option Strict Off, comparing a String to Nothing is also true for "". Testing
            ' this first keeps Trim from running on a Nothing address.
            If oV.EmailAddresses = Nothing Then
                oRow.DefaultCellStyle = moDGVNoEmailCellStyle
                oRow.Cells(0).Value = False
                oRow.ReadOnly = True
            ElseIf oV.EmailAddresses.Trim = String.Empty Then
                oRow.DefaultCellStyle = moDGVNoEmailCellStyle
                oRow.Cells(0).Value = False
                oRow.ReadOnly = True
            Else
                oRow.DefaultCellStyle = moDGVNormalCellStyle
                oRow.ReadOnly = False
            End If
        Next j

        oGrid.Refresh()
    End Sub

    ''' <summary>
    ''' The payments grid's check box is column 1. An already-sent notice takes priority over a
    ''' missing address, so a sent row always shows the already-sent style.
    ''' </summary>
    Private Sub DisEnableRowsForEmail()
        Dim oRow As DataGridViewRow
        Dim oP As cEFTPayment

        For j As Integer = 0 To dgvPayments.Rows.Count - 1
            oRow = dgvPayments.Rows(j)
            oP = CType(oRow.DataBoundItem, cEFTPayment)
            If oP.NoticeSent = True Then
                oRow.DefaultCellStyle = moDGVAlreadySentCellStyle
                oRow.Cells(1).Value = False
                oRow.ReadOnly = True
            ElseIf oP.ContactEmail.Trim = String.Empty OrElse oP.ContactEmail.Trim = "<Employee Not Available>" Then
                oRow.DefaultCellStyle = moDGVNoEmailCellStyle
                oRow.Cells(1).Value = False
                oRow.ReadOnly = True
            Else
                oRow.DefaultCellStyle = moDGVNormalCellStyle
                oRow.ReadOnly = False
            End If
        Next j

        dgvPayments.Refresh()
    End Sub

    ''' <summary>
    ''' Selecting checks only rows whose style is the very moDGVNormalCellStyle object set by
    ''' DisEnableRowsForEmail. For one sent row, one row without email and one normal row, only the
    ''' third gets checked. Deselecting clears every row, read-only ones included.
    ''' </summary>
    Private Sub DeSelectAllRows(ByVal bSelect As Boolean)
        Dim oRow As DataGridViewRow

        For j As Integer = 0 To dgvPayments.Rows.Count - 1
            oRow = dgvPayments.Rows(j)
            If bSelect = True Then
                oRow.Cells(1).Value = (oRow.DefaultCellStyle Is moDGVNormalCellStyle)
            Else
                oRow.Cells(1).Value = False
            End If
        Next j
    End Sub

    ''' <summary>
    ''' Same rule as DeSelectAllRows, applied to the vendor grid's column 0.
    ''' </summary>
    Private Sub DeSelectAllVendors(ByVal bSelect As Boolean)
        Dim oRow As DataGridViewRow

        For j As Integer = 0 To dgv1099Vendors.Rows.Count - 1
            oRow = dgv1099Vendors.Rows(j)
            If bSelect = True Then
                oRow.Cells(0).Value = (oRow.DefaultCellStyle Is moDGVNormalCellStyle)
            Else
                oRow.Cells(0).Value = False
            End If
        Next j
    End Sub

    ''' <summary>
    ''' An unset check-box cell holds Nothing, and CBool turns it into False, so it is not counted.
    ''' </summary>
    Private Function GetSelectedRowCount() As Integer
        Dim iSelectedCount As Integer = 0
        Dim oRow As DataGridViewRow

        For j As Integer = 0 To dgvPayments.Rows.Count - 1
            oRow = dgvPayments.Rows(j)
            If CBool(oRow.Cells(1).Value) Then
                iSelectedCount += 1
            End If
        Next j

        Return iSelectedCount
    End Function

    Private Function GetSelectedVendorCount() As Integer
        Dim iSelectedCount As Integer = 0
        Dim oRow As DataGridViewRow

        For j As Integer = 0 To dgv1099Vendors.Rows.Count - 1
            oRow = dgv1099Vendors.Rows(j)
            If CBool(oRow.Cells(0).Value) Then
                iSelectedCount += 1
            End If
        Next j

        Return iSelectedCount
    End Function
#End Region

#Region "VARIOUS INTERFACE CONTROLS/TABS"
    Private Sub lnkSearchParams_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSearchParams.LinkClicked
        Call pnlSearch.BringToFront()
    End Sub

    ''' <summary>
    ''' Each search input is enabled only while its radio button is checked. The bank picker serves
    ''' both the date-range and number searches.
    ''' </summary>
    Private Sub SetSearchType()
        lblDateRange1.Enabled = radSearchByDateRange.Checked
        lblDateRange2.Enabled = radSearchByDateRange.Checked

        dtpFrom.Enabled = radSearchByDateRange.Checked
        dtpTo.Enabled = radSearchByDateRange.Checked

        cboSystemForDateRange.Enabled = radSearchByDateRange.Checked

        lblCheckNumRange1.Enabled = radSearchByNumber.Checked
        lblCheckNumRange2.Enabled = radSearchByNumber.Checked

        txtStartNum.Enabled = radSearchByNumber.Checked
        txtEndNum.Enabled = radSearchByNumber.Checked

        cboSystemForCheckRange.Enabled = radSearchByNumber.Checked

        cboBanks.Enabled = radSearchByNumber.Checked Or radSearchByDateRange.Checked
        cboQueriesAPPayments.Enabled = radSearchByAPQuery.Checked
        cboQueriesPayrollPayments.Enabled = radSearchByPYQuery.Checked

        ' The bank panel's border is removed when neither bank-based search is chosen; nothing in
        ' this method puts it back.
        If radSearchByDateRange.Checked = False AndAlso radSearchByNumber.Checked = False Then
            pnlBKGRND_Bank.BorderStyle = BorderStyle.None
        End If
    End Sub

    Private Sub DrawTab(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs, ByVal FocusedBackColor As Color, ByVal FocusedForeColor As Color, ByVal NonFocusedBackColor As Color, ByVal NonFocusedForeColor As Color)
    End Sub
#End Region

#Region "EXPORT METHODS"
    ''' <summary>
    ''' Writes the grid as tab-separated plain text under whichever name and filter the user picks.
    ''' Cells are read through their values, not their formatting.
    ''' </summary>
    Private Sub ExportGridToExcel(ByVal oGrid As DataGridView)
        Dim bCancel As Boolean
        ' FreeFile reserves the file number used by every FileOpen, Print and FileClose call
        ' below.
        Dim lFile As Integer = FreeFile()
        Dim sFileName As String
        Dim sRow As String
        Dim iTotalColumns, iTotalRows As Integer
        Dim iColumn, iRow As Integer

        If oGrid.RowCount = 0 Then
            MsgBox("There are no rows to export. Please do a search for EFT payments first.", MsgBoxStyle.Information, "Cannot Export")
            Return
        End If

        With sfdMain
            .FileName = "EmailGrid.xls"
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            .DefaultExt = "xls"
            .Title = "Please select the location to export the file to."
            .OverwritePrompt = True
            .AddExtension = True
            .CheckPathExists = True
            .Filter = "Excel files (*.xls)|*.xls|Comma Separated files (*.csv)|*.csv"
            .SupportMultiDottedExtensions = False

            bCancel = (.ShowDialog = Windows.Forms.DialogResult.Cancel)
            sFileName = .FileName
        End With

        ' The empty-name check comes before the cancel check, so a cancelled dialog with an empty
        ' FileName shows this message rather than returning quietly.
        If Len(sFileName) = 0 Then
            MsgBox("Please select a file name and folder to export the grid to.", MsgBoxStyle.OkOnly, "Export Grid To Excel")
            Return
        End If

        If bCancel = True Then Return

        Try
            FileClose(lFile)

            ' OpenMode.Output creates the file or truncates an existing one, which is why the
            ' dialog asks before overwriting.
            FileOpen(lFile, sFileName, OpenMode.Output)

            sRow = String.Empty

            iTotalRows = oGrid.Rows.Count
            iTotalColumns = oGrid.Columns.Count

            sRow = String.Empty

            ' Column 0 (the 1099 grid's selection check box, the payments grid's hidden check ID) is left
            ' out of both the header and the data rows.
            ' A tab goes between columns with none trailing: for 4 columns, columns 1 to 3 are
            ' written with two tabs.
            For iColumn = 1 To iTotalColumns - 1
                sRow = sRow & oGrid.Columns.Item(iColumn).HeaderText
                If iColumn < iTotalColumns - 1 Then
                    sRow = sRow & vbTab
                End If
            Next iColumn
            ' Print adds no line ending of its own, so each header and data line is closed with
            ' vbNewLine.
            Print(lFile, sRow & vbNewLine)

            sRow = String.Empty

            For iRow = 0 To iTotalRows - 1
                sRow = String.Empty
                For iColumn = 1 To iTotalColumns - 1
                    If oGrid.Item(iColumn, iRow).Value IsNot Nothing Then
                        ' Option Strict Off lets CType turn any cell value into text; a Boolean
                        ' cell, for example, is written as "True" or "False".
                        sRow = sRow & CType(oGrid.Item(iColumn, iRow).Value, String)
                    Else
                        sRow = sRow & String.Empty
                    End If

                    If iColumn < iTotalColumns - 1 Then
                        sRow = sRow & vbTab
                    End If
                Next iColumn

                Print(lFile, sRow & vbNewLine)
            Next iRow

            FileClose(lFile)

            MsgBox("An export file was created on your desktop:" & vbNewLine & vbNewLine & _
                    sFileName, MsgBoxStyle.Information, "Export Successful")
        Catch exError As Exception
            ' The handler closes the file number so a partly written file is not left open.
            MsgBox("An error occurred attempting to export: '" & exError.Message & "'.", MsgBoxStyle.Exclamation, "Export Error")

            FileClose(lFile)
        End Try

    End Sub
#End Region

#Region "PAY STUB METHODS"
    ''' <summary>
    ''' CreatePayStub's returned string goes straight to Process.Start, which opens it through the
    ''' shell's file association.
    ''' </summary>
    Public Sub ViewPayStub(ByVal oPayment As cEFTPayment)
        Process.Start(CreatePayStub(oPayment, False))
    End Sub
#End Region

#Region "SETTING CONTROLS"
    ''' <summary>
    ''' Gates the AP and payroll query pickers and their radio buttons on mbEnableAP and mbEnablePY;
    ''' checked states are not changed here.
    ''' </summary>
    Public Sub SetEnabledControls()

        cboQueriesPayrollPayments.Enabled = mbEnablePY
        radSearchByPYQuery.Enabled = mbEnablePY
        cboQueriesAPPayments.Enabled = mbEnableAP
        radSearchByAPQuery.Enabled = mbEnableAP

    End Sub
#End Region

    ''' <summary>
    ''' Lists the saved report instances of iReportType by name, using the name as both key and
    ''' text, and binds them to oLST. Instances that are Nothing or have an empty name are skipped.
    ''' </summary>
    Public Sub LoadListControlWithReports(ByVal oLST As ListControl, ByVal iReportType As Ebbrep_ReportTypes, Optional ByVal sSelectedValue As String = "", Optional ByVal bClear As Boolean = False)
        Dim oRprt As IBBReportInstance
        Dim oRprts As IBBReportInstances

        Dim oSrvc As FE_Services = New FE_Services
        Call oSrvc.Init(moSC)
        Dim sPath As String = ""

        Dim oList As New ArrayList

        oRprts = DirectCast(oSrvc.CreateServiceObject(bbUtilityServiceObjects.bbUtilObjReportInstances), IBBReportInstances)
        Call oRprts.Init(moSC, iReportType, False, False)

        For Each oRprt In oRprts
            If oRprt IsNot Nothing Then
                If (oRprt.get_Property(EREPORTPARAMETERNAMES7Fields.REPORTPARAMETERNAMES_fld_NAME) <> String.Empty) Then
                    Call oList.Add(New KeyValuePair(Of String, String)(oRprt.get_Property(EREPORTPARAMETERNAMES7Fields.REPORTPARAMETERNAMES_fld_NAME).ToString, oRprt.get_Property(EREPORTPARAMETERNAMES7Fields.REPORTPARAMETERNAMES_fld_NAME).ToString))
                End If
            End If
        Next

        With oLST
            ' bClear unbinds first so the control rebuilds its items from the new list.
            If bClear Then .DataSource = Nothing
            .DataSource = oList
            ' With an empty list the control is bound but its display and value members are left
            ' unset.
            If oList.Count > 0 Then
                .DisplayMember = "value"
                .ValueMember = "key"
                ' The selection is cleared first so nothing stays selected when sSelectedValue is
                ' empty; otherwise the item whose key equals it is selected.
                .SelectedValue = ""
                If sSelectedValue <> "" Then .SelectedValue = sSelectedValue
            End If
        End With
    End Sub
End Class
