
''' <summary>
''' Lists the vendors returned by a stored vendor query that have an EFT bank in pre-note status,
''' then e-mails each listed vendor with a contact address a pre-notification built from the
''' pre-note template. The load handler builds the grid's context menu and two row styles, and
''' LoadGrid fills and binds the grid. DisEnableRowsForEmail then gives each row the normal style or
''' the no-email style. Those row styles are the shared marker: the row count, the send loop and the
''' progress bar all treat a row as sendable only when its DefaultCellStyle is the normal style
''' object. Sending needs a successful preview first, and after a live send it can log an action on
''' each vendor and promote its bank and payment type to EFT.
''' </summary>
Public Class frmVendorPreNotes

    ''' <summary>
    ''' Query whose rows (one vendor ID per row in field QRECID) feed the grid; a value below 1
    ''' makes the form close itself on load.
    ''' </summary>
    Private miVendorQueryID As Integer
    Private WithEvents moDGVMenu As ContextMenuStrip
    ''' <summary>
    ''' Last cell the mouse entered in the grid. The context menu reads its RowIndex to know which
    ''' row was right-clicked.
    ''' </summary>
    Private moCurrentGridCell As DataGridViewCellEventArgs
    ''' <summary>
    ''' Set only after a preview dialog has been shown without error. cmdSendNotifications_Click
    ''' refuses to send until it is True.
    ''' </summary>
    Private mbPreviewed As Boolean = False
    ''' <summary>
    ''' These two style objects are compared by reference, not by their colours, to decide which
    ''' rows can be e-mailed. A row counts as sendable only if it holds this exact instance.
    ''' </summary>
    Private moDGVNormalCellStyle As DataGridViewCellStyle
    Private moDGVNoEmailCellStyle As DataGridViewCellStyle

    Public Sub New(ByVal iVendorQueryID As Integer)
        Me.InitializeComponent()
        Me.miVendorQueryID = iVendorQueryID
    End Sub

    ''' <summary>
    ''' When no valid query ID was given, the form hides and closes before any grid work. Otherwise,
    ''' any failure building the menu or loading the grid disables the send button, so a partly
    ''' loaded list can't be mailed.
    ''' </summary>
    Private Sub frmVendorPreNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If miVendorQueryID < 1 Then
            Me.Hide()
            Me.Close()
        Else
            Try
                moDGVMenu = New ContextMenuStrip()
                ' The menu item names set here are the keys matched in moDGVMenu_ItemClicked.
                ' Renaming one without changing that Select Case leaves the item doing nothing.
                Dim toolStripMenuItem As ToolStripItem = moDGVMenu.Items.Add("Preview email")
                toolStripMenuItem.Name = "mnuPreview"
                toolStripMenuItem.ToolTipText = "Preview the Pre-Notification email."
                toolStripMenuItem = Nothing
                toolStripMenuItem = moDGVMenu.Items.Add("Export grid to Excel")
                toolStripMenuItem.Name = "mnuExport"
                toolStripMenuItem.ToolTipText = "Export this grid to an Excel file on your desktop"
                toolStripMenuItem = Nothing

                Me.dgvVendors.ContextMenuStrip = Me.moDGVMenu

                ' Both styles must exist before LoadGrid runs, because DisEnableRowsForEmail
                ' assigns them to rows as its last step.
                moDGVNormalCellStyle = New DataGridViewCellStyle()
                moDGVNormalCellStyle.BackColor = Color.White
                moDGVNoEmailCellStyle = New DataGridViewCellStyle()
                moDGVNoEmailCellStyle.BackColor = Color.LightGray
                moDGVNoEmailCellStyle.ForeColor = Color.Red
                moDGVNoEmailCellStyle.SelectionForeColor = Color.Red

                Me.LoadGrid(Me.miVendorQueryID)
            Catch ex As Exception
                cmdSendNotifications.Enabled = False
                MsgBox(ex.GetBaseException.Message, MsgBoxStyle.Exclamation, "Error")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds one cPreNoteVendor per query row and keeps only vendors that have an EFT bank in
    ''' pre-note status. The names of vendors without one are collected and shown in a single
    ''' message. On failure, the exception is rethrown with the vendor ID, code and step marker
    ''' reached, and the caller reports it.
    ''' </summary>
    Private Sub LoadGrid(ByVal iVendorQueryID As Integer)
        Dim aExcludedVendors As New ArrayList
        Dim oP As cPreNoteVendor
        Dim aVendors As List(Of cPreNoteVendor)
        Dim qsVendors As CQuerySet = Nothing
        Dim oV As cAPVendor = Nothing
        Dim voBank As CAPVendorEFTBank
        Dim sMsg As String
        Dim sVendor As String
        Dim sError As String
        Dim sAreaCode As String

        '---------------------------------------------------
        oP = Nothing
        aVendors = New List(Of cPreNoteVendor)
        qsVendors = Nothing
        oV = Nothing
        '---------------------------------------------------

        sAreaCode = "VPN_LG_01"

        Try
            qsVendors = New CQuerySet

            ' sAreaCode is a step marker only. It is written into the error text so a failure can
            ' be traced to one call.
            sAreaCode = "VPN_LG_02"
            qsVendors.Init(cEFTCommon.moSC)

            sAreaCode = "VPN_LG_03"
            qsVendors.QueryID = iVendorQueryID

            sAreaCode = "VPN_LG_04"
            qsVendors.OpenQuerySet()

            sAreaCode = "VPN_LG_05"
            ' Each pass loads the full vendor record for the current query row, then closes it
            ' before moving on. Only one vendor object is open at a time.
            Do While qsVendors.EOF = False
                sAreaCode = "VPN_LG_06"
                oP = New cPreNoteVendor

                sAreaCode = "VPN_LG_07"
                oP.VendorID = qsVendors.FieldValue("QRECID")

                sAreaCode = "VPN_LG_08"
                oV = New cAPVendor

                sAreaCode = "VPN_LG_09"
                With oV
                    .Init(cEFTCommon.moSC)

                    sAreaCode = "VPN_LG_10"
                    .Load(oP.VendorID, True)

                    'Must be loaded so we can check it
                    sAreaCode = "VPN_LG_11"
                    oP.VendorName = cEFTCommon.CNTS(.Fields(EAPVENDORSFields.APVENDORS_fld_VENDORNAME), True)

                    sAreaCode = "VPN_LG_12"
                    oP.VendorCode = cEFTCommon.CNTS(.Fields(EAPVENDORSFields.APVENDORS_fld_USERDEFINEDID), True)

                    'find if vendor has an EFT bank record for pre-note
                    sAreaCode = "VPN_LG_13"
                    ' The status check is case-insensitive because of ToUpper, so "Pre-Note" and
                    ' "pre-note" both match. Only the first matching bank is copied into oP.
                    For Each voBank In .EFTBanks
                        sAreaCode = "VPN_LG_14"
                        If voBank.Fields(EEFTBANKSFields.EFTBANKS_fld_EFTSTATUS).ToString.ToUpper = "PRE-NOTE" Then

                            sAreaCode = "VPN_LG_15"
                            oP.BankID = voBank.Fields(EEFTBANKSFields.EFTBANKS_fld_EFTBANKSID)

                            sAreaCode = "VPN_LG_16"
                            oP.BankName = cEFTCommon.CNTS(voBank.Fields(EEFTBANKSFields.EFTBANKS_fld_BANKNAME), True)
                            sAreaCode = "VPN_LG_17"
                            oP.AccountNumber = cEFTCommon.CNTS(voBank.Fields(EEFTBANKSFields.EFTBANKS_fld_ACCOUNTNUMBER), True)

                            sAreaCode = "VPN_LG_18"
                            oP.AccountType = cEFTCommon.CNTS(voBank.Fields(EEFTBANKSFields.EFTBANKS_fld_ACCOUNTTYPE), True)

                            sAreaCode = "VPN_LG_19"
                            oP.RoutingNumber = cEFTCommon.CNTS(voBank.Fields(EEFTBANKSFields.EFTBANKS_fld_ROUTINGNUMBER), True)

                            sAreaCode = "VPN_LG_20"
                            Exit For    'only one bank per vendor for pre-note
                        End If
                    Next

                    sAreaCode = "VPN_LG_21"
                    ' BankID is assigned only inside the matching branch above. A value below 1
                    ' here means no pre-note bank was found, and the vendor goes to the excluded
                    ' list instead of the grid.
                    If oP.BankID < 1 Then
                        'no valid bank for pre-note
                        sAreaCode = "VPN_LG_22"
                        aExcludedVendors.Add(oP.VendorName)
                    Else
                        'valid bank for pre-note; add to vendor list

                        sAreaCode = "VPN_LG_23"
                        oP.VendorCode = .Fields(EAPVENDORSFields.APVENDORS_fld_USERDEFINEDID)

                        sAreaCode = "VPN_LG_24"
                        ' The primary contact's ID is passed in, and the contact name and address
                        ' parts are filled into oP through the ByRef-style arguments. The returned
                        ' address string becomes ContactEmail, which later decides whether the row
                        ' can be e-mailed.
                        oP.ContactEmail = cEFTCommon.GetContactEmails(oV, CInt(oV.Contacts.PrimaryContact.Fields(EAPVENDORCONTACTSFields.APVENDORCONTACTS_fld_AP7VENDORCONTACTSID)), oP.ContactName, _
                                                                        "", "", "", oP.AddressBlock, oP.AddressCity, oP.AddressState, _
                                                                        oP.AddressZIP, True, "")
                        sAreaCode = "VPN_LG_25"
                        aVendors.Add(oP)
                    End If
                    sAreaCode = "VPN_LG_26"
                End With

                sAreaCode = "VPN_LG_27"
                ' Setting oV to Nothing after closing means the Finally block below only receives
                ' a vendor object when an exception left one open mid-loop.
                cEFTCommon.CloseFEObject(oV)
                oV = Nothing

                sAreaCode = "VPN_LG_28"
                qsVendors.MoveNext()
                sAreaCode = "VPN_LG_29"
            Loop

            sAreaCode = "VPN_LG_30"
            qsVendors.CloseDown()

            sAreaCode = "VPN_LG_31"
            ' Example: if two vendors lacked a pre-note bank, the message shows the heading
            ' followed by their two names, one per line. Vendors that were listed are unaffected.
            If aExcludedVendors.Count > 0 Then
                sAreaCode = "VPN_LG_32"
                sMsg = "The following vendors did not have an EFT bank record with a Pre-note status:"
                For Each sVendor In aExcludedVendors
                    sMsg &= vbCrLf & sVendor
                Next
                MsgBox(sMsg, MsgBoxStyle.Information, "Excluded Vendors")
            End If
        Catch ex As Exception
            sError = "Error loading vendor grid: '" & ex.GetBaseException.Message & "'."
            If oP IsNot Nothing Then
                ' Vendor details are added only once a vendor object has been created. A failure
                ' while opening the query produces just the base message.
                sError &= " [ID='" & oP.VendorID & "', Code='" & oP.VendorCode & "', Area='" & sAreaCode & "']"
            End If
            Throw New Exception(sError)
        Finally
            cEFTCommon.CloseFEObject(oV)
            cEFTCommon.CloseFEObject(qsVendors)
        End Try

        If Not aVendors Is Nothing Then
            With dgvVendors
                ' Columns are not generated from cPreNoteVendor's properties, so only columns
                ' already defined on the grid show. The export also walks these columns by index.
                .AutoGenerateColumns = False
                .AutoSize = True
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                .DefaultCellStyle.DataSourceNullValue = Nothing
                .DataSource = aVendors
                .Select()
            End With  'Grid

            ' Must run after DataSource is set, because it reads each row's DataBoundItem and
            ' assigns the row styles that the send logic depends on.
            DisEnableRowsForEmail()
        End If
    End Sub

    ''' <summary>
    ''' On a right-click over a data cell, the row under the mouse becomes selected before the
    ''' context menu opens. Only the first selected row is cleared, so with several rows selected
    ''' the others stay selected. Header cells (index below 0) and left clicks are ignored.
    ''' </summary>
    Private Sub dgvVendors_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles dgvVendors.CellMouseDown
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.Button = MouseButtons.Right Then
            If dgvVendors.SelectedRows.Count > 0 AndAlso dgvVendors.SelectedRows(0) IsNot Nothing Then
                dgvVendors.SelectedRows(0).Selected = False
            End If

            dgvVendors.Rows(e.RowIndex).Selected = True
        End If
    End Sub

    Private Sub dgvVendors_CellMouseEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvVendors.CellMouseEnter
        moCurrentGridCell = e
    End Sub

    ''' <summary>
    ''' The menu is hidden first so it doesn't stay over the dialogs that follow. Nothing happens if
    ''' the mouse has not yet entered a grid cell. Errors from either command are shown in a message
    ''' box rather than thrown.
    ''' </summary>
    Private Sub moDGVMenu_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles moDGVMenu.ItemClicked
        Dim oP As cPreNoteVendor

        moDGVMenu.Hide()

        If moCurrentGridCell Is Nothing Then Exit Sub

        Try
            oP = CType(Me.dgvVendors.Rows(Me.moCurrentGridCell.RowIndex).DataBoundItem, cPreNoteVendor)

            Select Case e.ClickedItem.Name
                Case "mnuPreview"
                    PreviewEmail()
                Case "mnuExport"
                    ExportGridToExcel()
            End Select

        Catch Ex As Exception
            MsgBox("Error processing command: '" & Ex.GetBaseException.Message & "'.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Error")
        Finally
        End Try
    End Sub

    Private Sub PreviewEmail()
        Dim Preview As New frmPreview
        Try
            Preview.Init(dgvVendors, EEltelixSystems.bbEltelix_FAWEBAO_System, "")
            Preview.ShowDialog(Me)
        Catch oEx As Exception
            MsgBox("Error showing the email preview: '" & oEx.GetBaseException.Message & "'.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Error")
            Return
        Finally
            If Preview IsNot Nothing Then
                Preview.Close()
            End If
        End Try

        Preview = Nothing
        mbPreviewed = True

    End Sub

    ''' <summary>
    ''' Writes the grid as tab-separated text lines through the file-number I/O functions, whatever
    ''' extension the user picks. An empty grid is rejected before the save dialog opens.
    ''' </summary>
    Private Sub ExportGridToExcel()
        Dim iFilenum As Integer = FreeFile()
        Dim bUserCanceled As Boolean
        If dgvVendors.RowCount = 0 Then
            MsgBox("There are no rows to export.", MsgBoxStyle.Information, "Cannot Export")
            Return
        End If
        Dim sFilepath As String
        With Me.sfdMain
            .FileName = "EmailGrid.xls"

            .InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.DesktopDirectory)
            .DefaultExt = "xls"
            .Title = "Please select the location to export the file to."

            .OverwritePrompt = True
            .AddExtension = True
            .CheckPathExists = True
            .Filter = "Excel files (*.xls)|*.xls|Comma Separated files (*.csv)|*.csv"
            .SupportMultiDottedExtensions = False

            ' FileName is preset to EmailGrid.xls, so a cancelled dialog usually still leaves a
            ' non-empty path. The cancel flag, checked after the length test, is what stops the
            ' export in that case.
            bUserCanceled = (.ShowDialog() = System.Windows.Forms.DialogResult.Cancel)
            sFilepath = .FileName
        End With

        If Len(sFilepath) = 0 Then
            MsgBox("Please select a file name and folder to export the grid to.", , "Export Grid To Excel")
        Else
            If bUserCanceled Then Return

            Try
                FileOpen(iFilenum, sFilepath, OpenMode.Output, OpenAccess.Default)

                Dim sLine As String = String.Empty
                Dim lTotalRows As Integer = (Me.dgvVendors.Rows.Count)
                Dim lTotalColumns As Integer = Me.dgvVendors.Columns.Count

                For CurrRow = 0 To lTotalRows - 1
                    sLine = String.Empty
                    ' Starts at column index 1, so the grid's first column is not written. Tabs go
                    ' only between values. Example: with 4 columns a line reads col1, tab, col2,
                    ' tab, col3.
                    For lColumnIndex = 1 To lTotalColumns - 1

                        If Me.dgvVendors(lColumnIndex, CurrRow).Value IsNot Nothing Then
                            sLine = sLine & Me.dgvVendors(lColumnIndex, CurrRow).Value.ToString

                        Else
                            sLine = sLine & String.Empty

                        End If

                        If lColumnIndex < lTotalColumns - 1 Then
                            sLine = sLine & vbTab
                        End If
                    Next

                    Print(iFilenum, sLine & vbCrLf)

                Next

                FileClose(iFilenum)

                MsgBox("An export file was created on your desktop:" & vbCrLf & vbCrLf & sFilepath, MsgBoxStyle.Information, "Export Successful")
            Catch ex As Exception
                ' The file number is closed on failure too, so it isn't left open after a partial
                ' write.
                FileClose(iFilenum)
                MsgBox("An error occurred attempting to export: '" & ex.Message & "'.", _
                       MsgBoxStyle.Exclamation, "Export Error")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sends one pre-note e-mail per sendable row (normal style), after a preview has been done and
    ''' the user confirms. In test mode every message goes to the sender address, and no actions or
    ''' vendor changes are made. Each failure asks whether to continue. The button is disabled after
    ''' a completed run.
    ''' </summary>
    Private Sub cmdSendNotifications_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendNotifications.Click
        Dim lEmailsSent As Integer = 0
        Dim sStatus As String
        Dim sMsg As String
        ' The count is taken from row styles before the confirmation, and it sizes the progress
        ' bar. The loop below uses the same style test, so the progress value never passes
        ' Maximum.
        Dim iSelectedRowsCount As Integer = GetSelectedRowCount()

        ' As in the main window, sending waits for a preview and for a vendor to send to.
        If Not mbPreviewed Then
            MsgBox("Please preview at least one email to ensure accuracy, content, and correct template before sending notifications.", MsgBoxStyle.Information, "Preview Required")
            Return
        End If
        If iSelectedRowsCount < 1 Then
            MsgBox("None of the listed vendors has an email address to send a pre-notification to.", MsgBoxStyle.Information, "No Vendors Selected")
            Return
        End If

        If cEFTSettings.TEST_MODE = True Then
            sMsg = "You are currently in TEST MODE. You are about to send " & iSelectedRowsCount.ToString & " vendor EFT pre-notifications to '" & _
                cEFTSettings.EMAIL_FromAddress & "'."
        Else
            sMsg = "You are about to send " & iSelectedRowsCount.ToString & " vendor EFT pre-notifications."
        End If

        If MsgBox(sMsg & vbCrLf & vbCrLf & "Do you wish to procede?", vbQuestion + vbYesNo, "Send Notifications?") = vbYes Then

            With Me
                .lblEmailProgress.Text = ""
                .ProgressBar1.Minimum = 1
                .ProgressBar1.Maximum = iSelectedRowsCount

                .grpEmailStatus.Visible = True
                .grpEmailStatus.Refresh()
                .dgvVendors.Refresh()

            End With

            Dim lCurrentCount As Integer = 0
            Dim lFailCounter As Integer = 0
            Dim sThisToEmail As String
            Dim lRow As Integer
            Dim sBCCSender As String = String.Empty
            Dim sSubject As String = String.Empty
            Dim bIsFailure As Boolean
            Dim oMail As cEmailTemplate
            Dim oRow As DataGridViewRow
            Dim oP As cPreNoteVendor

            If cEFTSettings.EMAIL_BCCSender = True Then
                sBCCSender = cEFTSettings.EMAIL_FromAddress
            End If

            oMail = cEFTSettings.EMAIL_PreNoteTemplate
            ' The template is checked only after confirmation, so the status panel that was just
            ' shown is hidden again before this message.
            If oMail Is Nothing OrElse oMail.Body.Trim.Length = 0 Then
                Me.grpEmailStatus.Visible = False
                MsgBox("Please create a valid pre-note email template.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "Email Template Required")
                Exit Sub
            End If
            sSubject = oMail.Subject

            '---------------------------------------------------------------------

            For lRow = 0 To Me.dgvVendors.Rows.Count - 1
                bIsFailure = False
                oRow = Me.dgvVendors.Rows(lRow)

                If oRow.DefaultCellStyle Is moDGVNormalCellStyle Then
                    lCurrentCount += 1
                    Me.ProgressBar1.Value = lCurrentCount
                    Me.lblEmailProgress.Text = "Currently processing " & lCurrentCount.ToString & " of " & iSelectedRowsCount & " emails..."
                    Me.lblEmailProgress.Refresh()

                    oP = DirectCast(oRow.DataBoundItem, cPreNoteVendor)
                    ' Concatenating an empty string turns a Nothing address into an empty string
                    ' before it is used or overridden.
                    sThisToEmail = oP.ContactEmail & ""

                    If cEFTSettings.TEST_MODE = True Then
                        sThisToEmail = cEFTSettings.EMAIL_FromAddress
                    End If
                    Dim sMessage As String = String.Empty

                    sMessage = cEFTCommon.CreateEmailBody_PreNote(oP, cEFTSettings.EMAIL_PreNoteTemplate.Body, _
                                                                  cEFTSettings.EMAIL_PreNoteTemplate.HTMLFormat)

                    'Send an email...
                    Try
                        cEFTCommon.SendEmail(cEFTSettings.EMAIL_FromAddress, cEFTSettings.EMAIL_FromName, _
                                            sThisToEmail, String.Empty, sBCCSender, sSubject, sMessage, _
                                            cEFTSettings.EMAIL_SecureServer_UserName, cEFTSettings.EMAIL_SecureServer_Password, _
                                            cEFTSettings.EMAIL_SMTPServer, cEFTSettings.EMAIL_SMTPPort, _
                                            oMail.HTMLFormat, cEFTSettings.EMAIL_SMTPSSL, "")
                    Catch ex As Exception
                        bIsFailure = True
                        If MsgBox("An error occurred sending a pre-notification email to '" & sThisToEmail & "': '" & _
                                  ex.GetBaseException.Message & "'." & vbCrLf & vbCrLf & _
                                  "Do you wish to continue processing the remaining vendors?", MsgBoxStyle.Question + vbYesNo) = MsgBoxResult.No Then
                            Exit For
                        End If
                    End Try

                    'Add an action item...
                    If (bIsFailure = False) And (cEFTSettings.TEST_MODE = False) Then
                        'add an action to the vendor..

                        'Add the action
                        If cEFTSettings.VendorActionType.Length > 0 Then
                            Try
                                AddActionToVendor(oP, oMail.Name)
                            Catch ex As Exception
                                If MsgBox("A pre-notification email was sent to '" & sThisToEmail & _
                                          "', but an error occurred while adding an action item to the vendor record: '" & _
                                          ex.GetBaseException.Message & "'." & vbCrLf & vbCrLf & _
                                          "Do you wish to continue processing the remaining vendors?", _
                                          MsgBoxStyle.Question + vbYesNo) = MsgBoxResult.No Then
                                    Exit For
                                End If
                            End Try
                        End If

                        'change the vendor's EFT status and type to EFT.
                        If chkPreNote_ChangeVendorToEFTStatus.Checked = True Then
                            Dim oV As cAPVendor = Nothing
                            Try
                                oV = New cAPVendor
                                oV.Init(cEFTCommon.moSC)
                                ' The vendor is reloaded fresh here, rather than reusing data from
                                ' LoadGrid, and is closed in the Finally whether the update
                                ' succeeds or not.
                                oV.Load(oP.VendorID, False)

                                Dim bHasPreNote As Boolean = True
                                Dim vo As CAPVendorEFTBank

                                ' Compares and writes static entry field 8 of each bank. The first
                                ' bank holding 2 becomes 1. Every other bank already at 1 becomes
                                ' 3. Because of ElseIf, a bank changed from 2 to 1 is not also
                                ' changed to 3 on the same pass.
                                For Each vo In oV.EFTBanks
                                    If vo.StaticEntryField(8) = 2 Then
                                        'only the first pre-note bank is changed to a 1.
                                        If bHasPreNote = True Then
                                            bHasPreNote = False
                                            vo.StaticEntryField(8) = 1
                                        End If

                                    ElseIf vo.StaticEntryField(8) = 1 Then
                                        '1 = active banks
                                        vo.StaticEntryField(8) = 3  'make it effective
                                    End If
                                Next
                                ' ConvertVendorToEFT replaces the plain Save when the payment type
                                ' is to change too. Otherwise the bank changes above are stored by
                                ' oV.Save.
                                If chkPreNote_ChangePaymentTypeToEFT.Checked Then
                                    'change the payment type also
                                    cEFTCommon.ConvertVendorToEFT(oV, True, 0, 0)
                                Else
                                    'Otherwise, just save the vendor.
                                    oV.Save()
                                End If


                            Catch ex As Exception
                                If MsgBox("A pre-notification email was sent to '" & sThisToEmail & _
                                          "', but an error occurred while updating the bank status and payment type to EFT: '" & _
                                          ex.GetBaseException.Message & "'." & vbCrLf & vbCrLf & _
                                          "Do you wish to continue processing the remaining vendors?", _
                                          MsgBoxStyle.Question + vbYesNo) = MsgBoxResult.No Then
                                    Exit For
                                End If
                            Finally
                                cEFTCommon.CloseFEObject(oV)
                            End Try
                        End If
                    End If

                    If bIsFailure Then
                        lFailCounter += 1
                    Else
                        lEmailsSent += 1
                    End If
                End If
            Next lRow

            Me.grpEmailStatus.Visible = False   'hide the email status

            'Display status...
            sStatus = String.Empty
            ' Example: 5 sendable rows with one failure gives "You sent 4 of 5". Stopping after a
            ' failure on the third row gives lCurrentCount 3 and lEmailsSent 2, so "You sent 2 of
            ' 3".
            If lCurrentCount = lEmailsSent Then
                If cEFTSettings.TEST_MODE = True Then
                    sStatus = "You successfully sent " & lCurrentCount.ToString & " email notifications... to yourself."
                Else
                    sStatus = "You successfully sent " & lCurrentCount.ToString & " email notifications."
                End If
            Else
                sStatus = "You sent " & lEmailsSent.ToString & " of " & lCurrentCount.ToString & " email notifications."
            End If

            MsgBox(sStatus, vbInformation, "Sending Complete")

            ' Runs only after a confirmed run completes. Declining the confirmation or a missing
            ' template leaves the button enabled.
            Me.cmdSendNotifications.Enabled = False
        End If  'yes/no before sending
    End Sub

    ''' <summary>
    ''' Records a completed, low-priority action on the vendor with the current date and time and
    ''' the action type from settings. Any error propagates to the send loop, which asks whether to
    ''' continue. The action object is closed in the Finally either way.
    ''' </summary>
    Private Sub AddActionToVendor(ByVal oP As cPreNoteVendor, ByVal sTemplateName As String)

        Dim oAction As CAPVendorAction = Nothing

        Try
            oAction = New CAPVendorAction
            oAction.Init(cEFTCommon.moSC)

            With oAction
                .Fields(EACTIONSFields.ACTIONS_fld_PARENTID) = CType(oP.VendorID, String)
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONDATE) = Now.ToShortDateString
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONTIME) = Now.ToShortTimeString
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONTYPE) = cEFTSettings.VendorActionType
                .Fields(EACTIONSFields.ACTIONS_fld_PRIORITY) = "Low"
                .Fields(EACTIONSFields.ACTIONS_fld_DATECOMPLETED) = Now.ToShortDateString()
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONCOMPLETED) = True
                ' The description is cut to its first 255 characters, so a very long contact
                ' address is truncated rather than making the save fail.
                .Fields(EACTIONSFields.ACTIONS_fld_DESCRIPTION) = Microsoft.VisualBasic.Left("Pre-note email sent to:'" & oP.ContactEmail & "'.", 255)

                .Save() '*** without this line the action does NOT save...
            End With 'CAPVendorAction
        Finally
            cEFTCommon.CloseFEObject(oAction)
        End Try
    End Sub

    ''' <summary>
    ''' Counts rows carrying the normal style, which DisEnableRowsForEmail gives to rows with a
    ''' contact address. This is not the grid's selection. Example: 6 rows, 2 of them without
    ''' e-mail, returns 4.
    ''' </summary>
    Private Function GetSelectedRowCount() As Integer
        Dim lCount As Integer = 0
        Dim lRow As Integer
        Dim oRow As DataGridViewRow

        For lRow = 0 To Me.dgvVendors.Rows.Count - 1
            oRow = Me.dgvVendors.Rows(lRow)

            If oRow.DefaultCellStyle Is moDGVNormalCellStyle Then
                lCount += 1
            End If
        Next lRow

        Return lCount
    End Function

    ''' <summary>
    ''' A contact address that is blank or only whitespace marks the row grey with red text and
    ''' makes it read-only. Every other row gets the shared normal style instance that the send
    ''' logic counts.
    ''' </summary>
    Private Sub DisEnableRowsForEmail()
        Dim lRow As Integer
        Dim oRow As DataGridViewRow
        Dim oP As cPreNoteVendor

        For lRow = 0 To Me.dgvVendors.Rows.Count - 1
            oRow = Me.dgvVendors.Rows(lRow)

            oP = DirectCast(oRow.DataBoundItem, cPreNoteVendor)

            If oP.ContactEmail.Trim = String.Empty Then
                oRow.DefaultCellStyle = moDGVNoEmailCellStyle
                oRow.ReadOnly = True
            Else
                oRow.DefaultCellStyle = moDGVNormalCellStyle
                oRow.ReadOnly = False
            End If
        Next lRow
        Me.dgvVendors.Refresh()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
