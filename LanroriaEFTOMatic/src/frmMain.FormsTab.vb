
' Adds the emailing of 1099 forms and purchase orders to the main form. GetQueryResults runs the
' chosen query, Load1099Recipients turns each returned record ID into a c1099Recipient
' (vendor-based or purchase-order-based depending on miReportType), and the list is bound to
' dgv1099Vendors. PreviewReport exports and opens the report for one selected row. Send1099Forms
' walks the checked, unfiltered rows, exports a report for each recipient, emails it with the
' chosen template and logs a vendor action through AddActionToRecipient. Send1099Forms needs
' mbPreviewed set beforehand and empties the grid after a confirmed run; mbGridLoaded is set True
' on load and False after sending.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region " 1099 Forms "
    ''' <summary>
    ''' Sends one email per checked, unfiltered recipient row with the report exported for that
    ''' vendor or purchase order attached, then reports how many went out. Guards run in order:
    ''' contact type configured, a preview done, at least one recipient selected, user confirmation,
    ''' a matching template. Failing any of them returns before anything is sent.
    ''' </summary>
    Private Sub Send1099Forms()

        Dim dgvRecips As DataGridView = Nothing

        dgvRecips = dgv1099Vendors

        Dim sMsg As String
        Dim iRecipientCount As Integer

        ' The email contact type must be configured, since recipients' addresses are gathered from
        ' phone entries of that type.
        If cEFTSettings.ContactPhoneType_Email = "" Then
            MsgBox("Please select as least one contact type to send emails to.", MsgBoxStyle.Information, "Contact Type Required")
            Exit Sub
        End If

        If mbPreviewed = False Then
            MsgBox("Please preview at least one email to ensure accuracy, content, and correct template before sending notifications.", MsgBoxStyle.Information, "Preview Required")
            Exit Sub
        End If


        ' This count sets the progress bar maximum and the figures in the confirmation message, so
        ' it should match the rows the loop below actually processes.
        iRecipientCount = GetSelectedVendorCount()

        If iRecipientCount < 1 Then
            MsgBox("Please select the recipients to whom you wish to send emails.", MsgBoxStyle.Information, "No Recipients Selected")
            Exit Sub
        End If

        Hourglass(True)

        ' In test mode every message goes to the from address instead of the recipient's
        ' addresses; the loop applies this when choosing sEMailAddress.
        If cEFTSettings.TEST_MODE Then
            sMsg = "You are currently in TEST MODE. You are about to send " & iRecipientCount.ToString & " emails to '" _
                & cEFTSettings.EMAIL_FromAddress & ".' Statements will not be marked as sent."
        Else
            sMsg = "You are about to send " & iRecipientCount.ToString & " email(s)."
        End If

        ' Everything from here to the result message runs only on Yes; on No the method falls
        ' through to clearing mbGridLoaded and restoring the cursor.
        If MsgBox(sMsg & vbCrLf & vbCrLf _
            & "Do you wish to procede?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Send Emails?") = MsgBoxResult.Yes Then

            Dim iEmailCount As Integer
            Dim iEmailCounter As Integer
            Dim iEmailFailCount As Integer
            Dim iSuccess As Integer
            Dim bEmailFailed As Boolean
            Dim oRecip As c1099Recipient
            Dim sEMailAddress As String
            Dim sContent As String
            Dim sBCC As String
            Dim sSubject As String
            Dim bStopProcessing As Boolean
            Dim bSendError As Boolean

            Dim oTemplate As cEmailTemplate = Nothing


            lblEmailProgress.Text = ""
            ProgressBar1.Minimum = 1
            ProgressBar1.Maximum = iRecipientCount
            grpEmailStatus.Visible = True
            grpEmailStatus.Refresh()

            Dim row As DataGridViewRow

            dgvRecips.Refresh()


            iEmailCount = 0
            iEmailFailCount = 0
            iSuccess = 0
            sSubject = String.Empty
            sBCC = String.Empty

            ' When BCC to sender is on, each message carries a blind copy to the from address;
            ' otherwise sBCC stays empty.
            If cEFTSettings.EMAIL_BCCSender Then
                sBCC = cEFTSettings.EMAIL_FromAddress
            End If

            'Get the selected email template
            For Each item As cEmailTemplate In cEFTSettings.EMAIL_AP_Templates
                ' The first template whose TextStreamID equals the combo's selected value wins;
                ' with no match the run is abandoned before any email goes out.
                If item.TextStreamID = cbo1099EmailTemplate.SelectedValue Then
                    oTemplate = item
                    Exit For
                End If
            Next

            If oTemplate Is Nothing Then
                MsgBox("Please select a valid email template.", MsgBoxStyle.Information, "Select an Email Template")
                Exit Sub
            End If

            ' Loops over every grid row by index, not just the selected ones; the check below
            ' decides which rows are sent.
            For iEmailCounter = 0 To dgvRecips.Rows.Count - 1

                bEmailFailed = False

                row = dgvRecips.Rows(iEmailCounter)

                'Am I located on a row that is checked AND not filtered?
                If Not CBool(row.Cells(0).Value) OrElse Not (row.DefaultCellStyle Is moDGVNormalCellStyle) Then
                    Continue For
                End If


                'Count each email sent...
                iEmailCount += 1

                ' Example: with 10 recipients counted, the third processed row sets the bar to 3
                ' and the label to "Currently processing 3 of 10 emails...".
                ProgressBar1.Value = iEmailCount
                ProgressBar1.Refresh()
                lblEmailProgress.Text = "Currently processing " & iEmailCount.ToString & " of " & iRecipientCount & " emails..."
                lblEmailProgress.Refresh()
                Me.Refresh()

                'Give the app a chance to catch up on drawing the progress bar
                'and updating the grid.
                Application.DoEvents()

                bStopProcessing = False
                ' The row's bound object is the c1099Recipient placed in the grid by
                ' GetQueryResults.
                oRecip = CType(row.DataBoundItem, c1099Recipient)
                If cEFTSettings.TEST_MODE Then
                    sEMailAddress = cEFTSettings.EMAIL_FromAddress
                Else
                    sEMailAddress = oRecip.EmailAddresses
                End If

                sContent = String.Empty
                ' The body is the template text filled in for this recipient, built as HTML or
                ' plain text according to the template's flag.
                sContent = cEFTCommon.Create1099EmailBody(oRecip, oTemplate.Body, oTemplate.HTMLFormat)
                sSubject = oTemplate.Subject

                bSendError = False

                Dim sFilePath As String
                Dim sReportFormat As String
                Dim sActionType As String
                sFilePath = ""
                ' The report format is re-read and checked for every recipient; an empty value
                ' stops the whole run at that point.
                sReportFormat = cboReportFormat.SelectedValue

                If String.IsNullOrEmpty(sReportFormat) Then
                    MsgBox("Please select a valid report type.", MsgBoxStyle.Information, "Report Type")
                    Exit Sub
                End If

                sActionType = ""

                Try
                    ' The export key depends on the report type: the vendor ID for 1099 forms, the
                    ' purchase order ID for purchase orders. sActionType later picks the action
                    ' type recorded on the vendor.
                    If Me.miReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then
                        sFilePath = cEFTCommon.ExportReportToPDF(oRecip.VendorID, Ebbrep_ReportTypes.gartadex_AP_1099Forms, sReportFormat, False, "")
                        sActionType = "1099"
                    ElseIf Me.miReportType = Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders Then
                        sFilePath = cEFTCommon.ExportReportToPDF(oRecip.PurchaseOrderID, Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders, sReportFormat, False, "")
                        sActionType = "Purchase Order"
                    End If

                    ' The exported file path is passed as the attachment; any exception from the
                    ' export or the send lands in the Catch, so a failed export also counts as a
                    ' failed email.
                    cEFTCommon.SendEmail(cEFTSettings.EMAIL_FromAddress, cEFTSettings.EMAIL_FromName, sEMailAddress, String.Empty,
                                         sBCC, sSubject, sContent,
                                         cEFTSettings.EMAIL_SecureServer_UserName, cEFTSettings.EMAIL_SecureServer_Password,
                                         cEFTSettings.EMAIL_SMTPServer, cEFTSettings.EMAIL_SMTPPort,
                                         oTemplate.HTMLFormat, cEFTSettings.EMAIL_SMTPSSL, sFilePath)
                Catch ex As Exception
                    ' Both flags are set here: bEmailFailed drives the failure count, and
                    ' bSendError skips recording an action for a message that did not go out.
                    bEmailFailed = True
                    bSendError = True
                    If MsgBox("An error occurred sending an e-mail to '" & sEMailAddress & "' :" & ex.GetBaseException.Message & "'." _
                                       & vbCrLf & vbCrLf & "Do you wish to continue processing the remaining emails?",
                           MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        bStopProcessing = True
                    End If
                End Try

                'Record the e-mail action type to the constituent's record
                'if email was sent successfully
                If Not bSendError Then
                    Try
                        ' Runs only after a successful send. A failure here does not count as a
                        ' failed email; the user is only asked whether to continue.
                        AddActionToRecipient(oRecip, oTemplate.Name, sEMailAddress, sActionType)
                    Catch ex As Exception
                        bStopProcessing = (MsgBox("An email was sent to '" & sEMailAddress _
                                           & ", but an error occurred while adding an action item to the recipient record: '" _
                                           & ex.GetBaseException.Message.ToString & "'." & vbCrLf & vbCrLf _
                                           & "Do you wish to continue processing the remaining emails?",
                                           MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No)
                    End Try
                End If

                ' Example: sending to 5 rows where the second send throws and the user continues
                ' gives iEmailCount 5, iEmailFailCount 1 and iSuccess 4.
                If bEmailFailed Then
                    iEmailFailCount += 1
                Else
                    iSuccess += 1
                End If


                'Should we terminate processing and return to the UI?
                If bStopProcessing Then Exit For

            Next
            grpEmailStatus.Visible = False

            Dim sResult As String = String.Empty
            ' With the example above the counts differ, so the message reads "You sent 4 of 5
            ' emails."; after an early stop the total is the rows attempted so far, not the number
            ' selected.
            If iEmailCount = iSuccess Then
                If cEFTSettings.TEST_MODE Then
                    sResult = "You successfully sent " & iEmailCount.ToString & " emails in TEST MODE."
                Else
                    sResult = "You successfully sent " & iEmailCount.ToString & " emails."
                End If
            Else
                sResult = "You sent " & iSuccess.ToString & " of " _
                    & iEmailCount.ToString & " emails."
            End If
            MsgBox(sResult, MsgBoxStyle.Information, "Sending Complete")
            ' Replacing the data source with an empty list clears the grid after a confirmed run,
            ' so recipients must be reloaded before sending again.
            dgvRecips.DataSource = New List(Of c1099Recipient)
        End If
        ' Reached whether or not the user confirmed, but not after the early exits above.
        mbGridLoaded = False

        Hourglass(False)
    End Sub

    ''' <summary>
    ''' Creates a record in the AP vendor actions table. Throws exception
    ''' if error occurs.
    ''' </summary>
    Private Sub AddActionToRecipient(oRecip As c1099Recipient, sTemplateName As String, sToEmail As String, sType As String)
        Dim oAction As CAPVendorAction = Nothing
        Try
            ' Created inside the Try so the Finally releases it through CloseFEObject even when
            ' Init, a field assignment or Save throws; the exception still propagates to
            ' Send1099Forms, which asks whether to continue.
            oAction = New CAPVendorActionClass
            oAction.Init(moSC)
            With oAction
                ' The action is attached to the vendor by VendorID for both 1099 and purchase
                ' order sends.
                .Fields(EACTIONSFields.ACTIONS_fld_PARENTID) = oRecip.VendorID
                ' Date and time come from the local clock as short-format strings, and the action
                ' is stored as already completed on the same date.
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONDATE) = Now.ToShortDateString
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONTIME) = Now.ToShortTimeString
                ' Only the exact type "1099" maps to the 1099 action type; "Purchase Order" or an
                ' empty type gets the purchase order action type.
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONTYPE) = If(sType = "1099", msVendor1099ActionType, msVendorPOActionType)
                .Fields(EACTIONSFields.ACTIONS_fld_PRIORITY) = "Low"
                .Fields(EACTIONSFields.ACTIONS_fld_DATECOMPLETED) = Now.ToShortDateString
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONCOMPLETED) = True
                ' Strings.Left caps the description at 255 characters, so a long address list or
                ' template name is cut off at that length instead of raising an error.
                .Fields(EACTIONSFields.ACTIONS_fld_DESCRIPTION) = Strings.Left(sType & " sent to:'" & oRecip.EmailAddresses & vbCrLf _
                & "Template:'" & sTemplateName & "'.", 255)

                .Save()
            End With
        Finally
            cEFTCommon.CloseFEObject(oAction)
        End Try
    End Sub

    ''' <summary>
    ''' Switches between the wait cursor and the default cursor; callers pair True and False around
    ''' long operations.
    ''' </summary>
    Public Sub Hourglass(ByVal bShow As Boolean)
        If bShow Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Else
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

#End Region

#Region " Queries/Recipients "

    ''' <summary>
    ''' Runs the recipient query chosen in cboQueriesRecipients, builds one recipient per returned
    ''' record, binds the list to dgv1099Vendors and then refreshes the template list. The outer
    ''' Finally resets the cursor and sets mbGridLoaded to True on every path, including the early
    ''' return when no query is chosen.
    ''' </summary>
    Private Sub GetQueryResults()

        Try
            Dim dgvRecips As DataGridView = Nothing
            Dim oSet As CQuerySet
            Dim oRecipients As List(Of c1099Recipient)
            Dim sortableList As SortableBindingList(Of c1099Recipient)

            Try
                If cboQueriesRecipients.SelectedValue Is Nothing Then
                    MsgBox("Please select a valid recipient query.", MsgBoxStyle.Information, "Select a recipient query.")
                    Return
                End If
                Hourglass(True)

                oSet = Nothing
                oSet = New CQuerySet
                oRecipients = New List(Of c1099Recipient)

                With oSet
                    .Init(moSC)
                    ' The combo's selected value is the ID of the query to open.
                    .QueryID() = CType(cboQueriesRecipients.SelectedValue, Integer)
                    .OpenQuerySet()
                    ' All rows are read while the query set is still open; CloseDown follows only
                    ' after loading finishes.
                    Load1099Recipients(oSet, oRecipients)

                    .CloseDown()
                End With
                dgvRecips = Nothing
                dgvRecips = Me.dgv1099Vendors

                ' The list is wrapped in a SortableBindingList for binding; with
                ' AutoGenerateColumns off, only the grid's existing columns show recipient
                ' properties.
                sortableList = New SortableBindingList(Of c1099Recipient)(oRecipients)
                If sortableList IsNot Nothing Then
                    With dgvRecips
                        .AutoGenerateColumns = False
                        .AutoSize = True
                        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCellsExceptHeader
                        .DefaultCellStyle.DataSourceNullValue = Nothing
                        .DataSource = sortableList
                        .Refresh()
                        .Select()
                    End With
                End If

                ' Refreshes the template list for the current system after every load.
                LoadEmailTemplateList(cEFTCommon.meCurrentFESystem)

            Catch ex As Exception
                ' Any error while opening the query or building recipients ends up here, including
                ' a vendor or purchase order that fails to load.
                MsgBox("Error retrieving records: " & ex.GetBaseException.Message, MsgBoxStyle.Exclamation, "Get Query Results")
            End Try
        Finally
            Hourglass(False)
            mbGridLoaded = True
        End Try

    End Sub

    ''' <summary>
    ''' Reads QRECID from each of the NumberOfRecords rows, advancing with MoveNext. A zero ID is
    ''' skipped. Otherwise miReportType decides whether the ID names a vendor or a purchase order;
    ''' with any other report type nothing is added.
    ''' </summary>
    Private Sub Load1099Recipients(oQ As CQuerySet, ByRef oRecipients As List(Of c1099Recipient))

        Dim iRecordID As Integer = 0
        With oQ
            For iRow As Integer = 1 To .NumberOfRecords
                iRecordID = .FieldValue("QRECID")
                If miReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then
                    If iRecordID <> 0 Then oRecipients.Add(Get1099Recipient(iRecordID))
                ElseIf miReportType = Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders Then
                    If iRecordID <> 0 Then oRecipients.Add(GetPORecipient(iRecordID))
                End If
                .MoveNext()
            Next
        End With

    End Sub

    ''' <summary>
    ''' Builds a recipient for one purchase order: the order supplies the vendor ID and order
    ''' number, then the vendor supplies the name, address block, email addresses and contact. The
    ''' order is released before the vendor is loaded. A failed load of either object is thrown to
    ''' the caller, while errors during reading are shown and a partly filled recipient is returned.
    ''' </summary>
    Private Function GetPORecipient(ByVal iPurchaseOrderID As Integer) As c1099Recipient
        Dim iVendID As Integer
        Dim oPO As CAPPurchaseOrder
        Dim oVend As cAPVendor
        Dim oContacts As cAPVendorContacts
        Dim oRecip As c1099Recipient = Nothing

        Dim sPONumber As String
        oPO = New CAPPurchaseOrderClass()
        oPO.Init(moSC)
        oPO.Load(iPurchaseOrderID, True)
        iVendID = CInt(oPO.Fields(EAPPURCHASEORDERSFields.APPURCHASEORDERS_fld_AP7VENDORSID))
        sPONumber = CStr(oPO.Fields(EAPPURCHASEORDERSFields.APPURCHASEORDERS_fld_PURCHASEORDERNUMBER))
        cEFTCommon.CloseFEObject(oPO)
        oPO = Nothing


        oVend = New cAPVendorClass
        oVend.Init(moSC)
        oVend.Load(iVendID, True)

        Try
            oRecip = New c1099Recipient
            oContacts = oVend.Contacts

            'Assign vendor values
            With oRecip
                .VendorID = iVendID
                .VendorName = CStr(oVend.Fields(EAPVENDORSFields.APVENDORS_fld_VENDORNAME))
                .PurchaseOrderID = iPurchaseOrderID
                .PurchaseOrderNumber = sPONumber

                ' Addresses come from the vendor's default 1099 address when one exists, otherwise
                ' from the primary contact's phones; the address block is filled only in the first
                ' case.
                If Not oContacts.Default1099Address Is Nothing Then
                    .AddressBlock = CStr(oContacts.Default1099Address.Address.Fields(EADDRESSFields.ADDRESS_fld_ADDRESSBLOCK))
                    .EmailAddresses = GetEmailAddresses(oContacts.Default1099Address.Phones)
                Else
                    .EmailAddresses = GetEmailAddresses(oContacts.PrimaryContact.Phones)
                End If

            End With

            If oContacts.PrimaryContact IsNot Nothing Then
                With oContacts.PrimaryContact
                    ' For the 1099 report type the contact's position is tried first, then its
                    ' description. Under the purchase order type this branch is skipped and only
                    ' the full-name fallback below applies.
                    If miReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then
                        oRecip.primaryContact = CStr(.Fields(EAPVENDORCONTACTSFields.APVENDORCONTACTS_fld_POSITION))
                        If oRecip.primaryContact = "" Then _
                            oRecip.primaryContact = CStr(.Fields(EAPVENDORCONTACTSFields.APVENDORCONTACTS_fld_DESCRIPTION))
                    End If
                    If oRecip.primaryContact = "" Then _
                        oRecip.primaryContact = CStr(.NameObject.Fields(ENAMEFields.NAME_fld_FULLNAME))
                End With
            End If

        Catch ex As Exception
            MsgBox("Error retrieving vendor record: " + ex.GetBaseException.Message, MsgBoxStyle.Information, "Get 1099 Recipients")
        Finally
            cEFTCommon.CloseFEObject(oVend)
            oVend = Nothing
        End Try

        Return oRecip

    End Function

    ''' <summary>
    ''' Works like GetPORecipient but is keyed directly by vendor ID, without purchase order fields;
    ''' it serves the 1099 form report type.
    ''' </summary>
    Private Function Get1099Recipient(iVendorID As Integer) As c1099Recipient
        Dim oVend As cAPVendor
        Dim oContacts As cAPVendorContacts
        Dim oRecip As c1099Recipient = Nothing

        oVend = New cAPVendorClass
        oVend.Init(moSC)
        oVend.Load(iVendorID, True)

        Try
            oRecip = New c1099Recipient
            oContacts = oVend.Contacts

            'Assign vendor values
            With oRecip
                .VendorID = iVendorID
                .VendorName = CStr(oVend.Fields(EAPVENDORSFields.APVENDORS_fld_VENDORNAME))

                If Not oContacts.Default1099Address Is Nothing Then
                    .AddressBlock = CStr(oContacts.Default1099Address.Address.Fields(EADDRESSFields.ADDRESS_fld_ADDRESSBLOCK))
                    .EmailAddresses = GetEmailAddresses(oContacts.Default1099Address.Phones)
                Else
                    .EmailAddresses = GetEmailAddresses(oContacts.PrimaryContact.Phones)
                End If

            End With

            If oContacts.PrimaryContact IsNot Nothing Then
                With oContacts.PrimaryContact
                    If miReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then
                        oRecip.primaryContact = CStr(.Fields(EAPVENDORCONTACTSFields.APVENDORCONTACTS_fld_POSITION))
                        If oRecip.primaryContact = "" Then _
                            oRecip.primaryContact = CStr(.Fields(EAPVENDORCONTACTSFields.APVENDORCONTACTS_fld_DESCRIPTION))
                    End If
                    If oRecip.primaryContact = "" Then _
                        oRecip.primaryContact = CStr(.NameObject.Fields(ENAMEFields.NAME_fld_FULLNAME))
                End With
            End If

        Catch ex As Exception
            MsgBox("Error retrieving vendor record: " + ex.GetBaseException.Message, MsgBoxStyle.Information, "Get 1099 Recipients")
        Finally
            cEFTCommon.CloseFEObject(oVend)
            oVend = Nothing
        End Try

        Return oRecip

    End Function

    ''' <summary>
    ''' Exports the report for the first selected grid row in preview mode and opens the resulting
    ''' file with its associated application. The key is the vendor ID for 1099 forms and the
    ''' purchase order ID for any other report type.
    ''' </summary>
    Private Sub PreviewReport()
        Dim oRecip As c1099Recipient
        Dim sFile As String = ""
        Dim sFormat As String = ""

        Dim dgvRecips As DataGridView = Nothing
        dgvRecips = dgv1099Vendors

        Hourglass(True)

        If cboReportFormat.SelectedIndex = -1 Then
            MsgBox("Please select a valid report type.", MsgBoxStyle.Information, "Report Type")
            Exit Sub
        End If

        sFormat = cboReportFormat.SelectedValue.ToString
        Try
            ' SelectedRows(0) needs a selected row; without one the index throws, and the
            ' exception reaches the caller after the Finally resets the cursor.
            oRecip = CType(dgvRecips.Rows(dgvRecips.SelectedRows(0).Index).DataBoundItem, c1099Recipient)
            If miReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then
                sFile = cEFTCommon.ExportReportToPDF(oRecip.VendorID, miReportType, sFormat, True, "")
            Else
                sFile = cEFTCommon.ExportReportToPDF(oRecip.PurchaseOrderID, miReportType, sFormat, True, "")
            End If

            Process.Start(sFile)
        Finally
            Application.DoEvents()
            Hourglass(False)
        End Try

    End Sub

    ''' <summary>
    ''' Joins the numbers of the given phones whose type matches one of the configured email phone
    ''' type IDs and that contain "@", separated by ", ". Example: with the setting "12,15" and two
    ''' phones of type entry 15 holding a@b and c@d, the result is "a@b, c@d".
    ''' </summary>
    Private Function GetEmailAddresses(oPHs As IBBPhonesAPI) As String
        Dim oPH As IBBPhone
        Dim oCodes As CCodeTablesServer
        Dim sEmails As String = ""
        Dim iID As Integer
        Dim sTypeIDs As String()

        ' ContactPhoneTypeID_Email holds the code table entry ID of the phone type treated as email.
        sTypeIDs = cEFTSettings.ContactPhoneTypeID_Email.ToString.Split(","c)
        oCodes = New CCodeTablesServer()
        oCodes.Init(moSC)

        If sTypeIDs.Length = 0 Then Return ""


        Try

            For Each oPH In oPHs
                ' The phone's type text is mapped to its code table entry ID so it can be compared
                ' with the configured IDs.
                iID = oCodes.GetTableEntryID(CType(oPH.Fields(EPhonesFields.Phone_fld_PhoneType), String), ECodeTableNumbers.ctnumPhoneType, False, False)
                ' Each configured ID string is compared with the numeric entry ID; a phone with no
                ' number is skipped.
                If Array.Exists(Of String)(sTypeIDs, Function(sType As String) sType = iID) AndAlso Not oPH.Fields(EPhonesFields.Phone_fld_Num) Is Nothing Then
                    If InStr(CStr(oPH.Fields(EPhonesFields.Phone_fld_Num)), "@") > 0 Then
                        sEmails = sEmails & IIf(Len(sEmails) > 0, ", ", "") & oPH.Fields(EPhonesFields.Phone_fld_Num)
                    End If

                End If
            Next

        Catch
        Finally
            ' The result is assigned in the Finally, so an error partway through the phones still
            ' returns the addresses collected so far, and the code table server is closed on every
            ' path that enters the Try.
            oCodes.CloseDown()
            GetEmailAddresses = sEmails

        End Try


    End Function

#End Region


End Class
