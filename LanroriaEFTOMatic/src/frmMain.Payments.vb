
' Payment-side helpers of the main form: they check EULA acceptance per user, restore and save the
' last search choice in My.Settings, build the context menus and cell styles for the payment and
' vendor grids, fill the email template combos, and turn AP or payroll checks into cEFTPayment
' objects. Checks arrive in one of two ways: a custom where clause opens a whole check collection,
' or a saved query supplies QRECID values that are loaded one at a time. Both ways keep EFT
' checks, plus bank drafts when IncludeBankDrafts is set, and send each kept check through
' CreatePaymentFromCheck. On an error the loaders show a message box and return Nothing, not a
' partial list. The payroll loaders create moPY on first use, and CreatePaymentFromCheck creates
' the shared cEFTCommon.moCC and moGL on first use.
Imports System.IO
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Net.Mail
Imports NORLETEC


Partial Public Class frmMain
  Inherits System.Windows.Forms.Form


#Region "Properties"

#Region "Controls"

#End Region

#End Region

#Region "Custom functions"

  ''' <summary>
  ''' Returns True at once when the current user has already accepted. Otherwise it shows the EULA
  ''' and records acceptance only when the dialog ends with OK, so a user who cancels or closes it
  ''' is asked again on the next call.
  ''' </summary>
  Private Function EULAAccepted() As Boolean
    Dim lCurrentUserID As Integer = moSC.CurrentUserID
    If cEFTSettings.UserHasAcceptedEULA(lCurrentUserID) Then Return True

    'show the EULA form
    Dim fEULA As New frmEULA
    ' ShowDialog blocks until the form closes, so the DialogResult read below is final.
    fEULA.ShowDialog(Me)

    If fEULA.DialogResult = Windows.Forms.DialogResult.OK Then
      cEFTSettings.UserAcceptedEULA(lCurrentUserID)
      Return True
    Else
      Return False
    End If
  End Function

  ''' <summary>
  ''' Maps the stored search type to exactly one radio button, and any unknown or unset value falls
  ''' back to the AP query search. SetSearchType is called once the radio is set.
  ''' </summary>
  Private Sub LoadMRUs()
    With My.Settings
      Select Case .MRU_SearchType
        Case MRU_SearchType_Check_Num
          Me.radSearchByNumber.Checked = True
        Case MRU_SearchType_DATE_RANGE
          Me.radSearchByDateRange.Checked = True
        Case MRU_SearchType_Query_PY
          Me.radSearchByPYQuery.Checked = True
        Case MRU_SearchType_Query_AP
          Me.radSearchByAPQuery.Checked = True
        Case Else
          Me.radSearchByAPQuery.Checked = True
      End Select
      SetSearchType()


    End With
  End Sub

  ''' <summary>
  ''' Select Case True stores the first checked radio in the order written. If none is checked, the
  ''' stored search type keeps its old value.
  ''' </summary>
  Private Sub SaveMRUs()
    With My.Settings
      Select Case True
        Case Me.radSearchByDateRange.Checked
          .MRU_SearchType = MRU_SearchType_DATE_RANGE
        Case Me.radSearchByNumber.Checked
          .MRU_SearchType = MRU_SearchType_Check_Num
        Case Me.radSearchByAPQuery.Checked
          .MRU_SearchType = MRU_SearchType_Query_AP
        Case Me.radSearchByPYQuery.Checked
          .MRU_SearchType = MRU_SearchType_Query_PY
      End Select

      ' The number and date searches take the system from their own combo, and the two query
      ' searches store a fixed system.
      If Me.radSearchByNumber.Checked Then
        .MRU_System = CInt(Me.cboSystemForCheckRange.SelectedValue)
      ElseIf Me.radSearchByDateRange.Checked Then
        .MRU_System = CInt(Me.cboSystemForDateRange.SelectedValue)
      ElseIf Me.radSearchByAPQuery.Checked Then
        .MRU_System = EEltelixSystems.bbEltelix_AP_System
      ElseIf Me.radSearchByPYQuery.Checked Then
        .MRU_System = EEltelixSystems.bbEltelix_PY_System
      End If

      ' Bank and query IDs are saved whatever the search type. CInt of an empty SelectedValue
      ' gives 0, and Save writes everything to the user settings.
      .MRU_BankID = CInt(Me.cboBanks.SelectedValue)
      .MRU_APQueryID = CInt(Me.cboQueriesAPPayments.SelectedValue)
      .MRU_PYQueryID = CInt(Me.cboQueriesPayrollPayments.SelectedValue)
      .Save()
    End With
  End Sub

  ''' <summary>
  ''' Builds the vendor grid menu with each item keyed by Name, so handlers look items up by those
  ''' names rather than by caption. The grid's columns are set to fill its width.
  ''' </summary>
  Private Sub InitializeVendorGrid()
    'Load the grid context menu
    Me.modgvVendorMenu = New Windows.Forms.ContextMenuStrip
    With Me.modgvVendorMenu.Items
      .Add("Open Vendor").Name = "mnuViewRecipient"
      .Add("Open Purchase Order").Name = "mnuPurchaseOrder"
      .Add("Preview Email").Name = "mnuPreview"
      .Add("Preview 1099").Name = "mnuPreview1099"
      With .Add("Export grid to Excel")
        .Name = "mnuExport"
        .ToolTipText = "Export this grid to an Excel file"
      End With
    End With
    Me.dgv1099Vendors.Rows.Clear()
    Me.dgv1099Vendors.AutoSizeColumnsMode = Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill

  End Sub
  ''' <summary>
  ''' Builds the payment grid menu, attaches it to dgvPayments and clears the rows. Each item
  ''' carries a Name key, and the two reset items differ only in covering one check or every sent
  ''' check.
  ''' </summary>
  Private Sub InitializeCheckGrid()
    'Load the grid context menu
    Me.moDGVMenu = New Windows.Forms.ContextMenuStrip

    With Me.moDGVMenu.Items.Add("Set email address for contact")
      .Name = "mnuSetEmail"
      .ToolTipText = "Change the email address for this contact record. Note: this will affect all current and future checks for this contact."
    End With
    With Me.moDGVMenu.Items.Add("View check")
      .Name = "mnuViewCheck"
    End With
    With Me.moDGVMenu.Items.Add("View vendor")
      .Name = "mnuViewVendor"
    End With
    With Me.moDGVMenu.Items.Add("View employee")
      .Name = "mnuViewEmployee"
      ' The employee item starts hidden, while the vendor item is visible.
      .Visible = False
    End With

    Me.moDGVMenu.Items.Add("Preview email").Name = "mnuPreview"
    With Me.moDGVMenu.Items.Add("Preview Check Stub")
      .Name = "mnuCheckStub"
    End With
    With Me.moDGVMenu.Items.Add("Reset notification status")
      .Name = "mnuResetStatus"
      .ToolTipText = "Remove the 'Notice Sent' flag from this check so that notice may be sent again"
    End With
    With Me.moDGVMenu.Items.Add("Reset notification status for ALL rows")
      .Name = "mnuResetStatusALL"
      .ToolTipText = "Remove the 'Notice Sent' flag from all checks that have already been sent so that notices may be sent again"
    End With
    With Me.moDGVMenu.Items.Add("Export grid to Excel")
      .Name = "mnuExport"
      .ToolTipText = "Export this grid to an Excel file"
    End With

    Me.dgvPayments.ContextMenuStrip = Me.moDGVMenu
    Me.dgvPayments.Rows.Clear()

    ' The grid's rows use three styles: white for normal, grey for already sent, and grey with red
    ' text for no email. The red SelectionForeColor keeps the no-email warning visible while a row
    ' is selected.
    Me.moDGVNormalCellStyle = New DataGridViewCellStyle
    Me.moDGVNormalCellStyle.BackColor = Color.White
    Me.moDGVAlreadySentCellStyle = New DataGridViewCellStyle
    Me.moDGVAlreadySentCellStyle.BackColor = Color.LightGray
    Me.moDGVAlreadySentCellStyle.ForeColor = Color.DarkGray
    Me.moDGVNoEmailCellStyle = New DataGridViewCellStyle
    Me.moDGVNoEmailCellStyle.BackColor = Color.LightGray
    Me.moDGVNoEmailCellStyle.ForeColor = Color.Red
    Me.moDGVNoEmailCellStyle.SelectionForeColor = Color.Red

  End Sub
  ''' <summary>
  ''' Fills both template combos. DataSource is cleared before Items.Clear because WinForms does not
  ''' allow Items to be changed while the combo is bound. Display and value members are set before
  ''' binding.
  ''' </summary>
  Private Sub LoadEmailTemplateList(ByVal eSystem As EEltelixSystems)
    With Me.cboEmailTemplates
      .DataSource = Nothing
      .Items.Clear()
      .DisplayMember = "Name"
      .ValueMember = "TextStreamID"
      Select Case eSystem
        Case EEltelixSystems.bbEltelix_AP_System
          .DataSource = cEFTSettings.EMAIL_AP_Templates
        Case EEltelixSystems.bbEltelix_PY_System
          .DataSource = cEFTSettings.EMAIL_PY_Templates
        ' Student billing gets no templates, so the list stays empty for that system.
        Case EEltelixSystems.bbEltelix_SB_System
      End Select
      .Refresh()
    End With
    ' The 1099 combo always gets the AP templates, whatever system is passed.
    With Me.cbo1099EmailTemplate
      .DataSource = Nothing
      .Items.Clear()
      .DisplayMember = "Name"
      .ValueMember = "TextStreamID"
      .DataSource = cEFTSettings.EMAIL_AP_Templates
      .Refresh()
    End With
  End Sub

  ''' <summary>
  ''' Opens the payroll check registry filtered by sWhere and keeps EFT checks, plus bank drafts
  ''' when IncludeBankDrafts is on. moPY is initialised here the first time it is needed.
  ''' </summary>
  Private Function GetEFTsForBank_PY(sWhere As String) As List(Of cEFTPayment)

    Dim oCol As CPYChecks = Nothing
    Dim oC As CPYCheck = Nothing
    Dim tCol As List(Of cEFTPayment) = New List(Of cEFTPayment)
    Try
      If Me.moPY Is Nothing Then
        Me.moPY = New cPYClass
        Me.moPY.Init(Me.moSC)
      End If
      oCol = New CPYChecksClass
      oCol.Init(Me.moSC, EST_CheckTypes.EST_CheckRegistry,
                TopViewFilter_Check.tvf_Check_CustomWhereClause,
                sWhere, True)

      For Each oC In oCol
        ' Example: with IncludeBankDrafts off, a bank draft check fails both branches and is
        ' skipped. With it on, the second branch holds and the draft is kept.
        If oC.StaticEntryField(ECHECKSFields.CHECKS_fld_CHECKTYPE) = EST_CheckTypes.staticentry_CheckTypes_EFTCheck OrElse
           (cEFTSettings.IncludeBankDrafts And oC.StaticEntryField(ECHECKSFields.CHECKS_fld_CHECKTYPE) = EST_CheckTypes.staticentry_CheckTypes_BankDraft) Then

          tCol.Add(CreatePaymentFromCheck(oC))
          cEFTCommon.CloseFEObject(oC)
        End If
      Next
      oCol.CloseDown()

    Catch ex As Exception
      MsgBox("Error creating payroll check collection. Error: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
      ' A failure anywhere discards the checks already converted, so callers must test for
      ' Nothing.
      tCol = Nothing
    Finally
      ' The Finally block runs on both success and failure, so the collection is closed either
      ' way.
      cEFTCommon.CloseFEObject(oCol)
    End Try
    Return tCol

  End Function

  ''' <summary>
  ''' The AP counterpart of the payroll where-clause loader. It uses the same check-type rule and
  ''' the same Nothing-on-error result, but needs no moPY.
  ''' </summary>
  Private Function GetEFTsForBank_AP(ByVal sWhere As String) As List(Of cEFTPayment)

    Dim oCol As CAPChecks
    Dim oC As CAPCheck
    Dim tCol As List(Of cEFTPayment) = New List(Of cEFTPayment)
    oCol = Nothing
    Try
      oCol = New CAPChecksClass
      oCol.Init(Me.moSC, EST_CheckTypes.EST_CheckRegistry,
                TopViewFilter_Check.tvf_Check_CustomWhereClause,
                sWhere, True)

      For Each oC In oCol
        If oC.StaticEntryField(ECHECKSFields.CHECKS_fld_CHECKTYPE) = EST_CheckTypes.staticentry_CheckTypes_EFTCheck OrElse
           (cEFTSettings.IncludeBankDrafts And oC.StaticEntryField(ECHECKSFields.CHECKS_fld_CHECKTYPE) = EST_CheckTypes.staticentry_CheckTypes_BankDraft) Then

          tCol.Add(CreatePaymentFromCheck(oC))
          cEFTCommon.CloseFEObject(oC)
        End If
      Next
      oCol.CloseDown()


    Catch ex As Exception
      MsgBox("Error loading AP check collection. Error: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
      tCol = Nothing
    Finally
      cEFTCommon.CloseFEObject(oCol)
    End Try
    Return tCol
  End Function

  ''' <summary>
  ''' A payments query's records are check IDs (QRECID): each check is loaded and kept by the same
  ''' check-type rule as the where-clause search. On any error the caller gets Nothing.
  ''' </summary>
  Private Function GetEFTsForBank_AP(ByVal iQueryID As Integer) As List(Of cEFTPayment)
    Dim tCol As New List(Of cEFTPayment)
    Try
      ' GetQueryRecordIDs has no handler of its own, so a failure while reading the query also
      ' lands in the Catch below.
      For Each iCheckID As Integer In GetQueryRecordIDs(iQueryID)
        Dim oC As CAPCheck = New CAPCheck
        oC.Init(Me.moSC)
        oC.Load(iCheckID)
        ' IsEFTCheckType applies the same rule as the where-clause loaders.
        If IsEFTCheckType(oC.StaticEntryField(ECHECKSFields.CHECKS_fld_CHECKTYPE)) Then tCol.Add(CreatePaymentFromCheck(oC))
        cEFTCommon.CloseFEObject(oC)
      Next
    Catch ex As Exception
      MsgBox("Error loading AP check collection. Error: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
      tCol = Nothing
    End Try
    Return tCol
  End Function

  ''' <summary>
  ''' The payroll counterpart of the AP query loader: each QRECID is loaded as a payroll check and
  ''' filtered by IsEFTCheckType. moPY is initialised first if it does not exist yet, and the result
  ''' is Nothing after any error.
  ''' </summary>
  Private Function GetEFTsForBank_PY(ByVal iQueryID As Integer) As List(Of cEFTPayment)
    Dim tCol As New List(Of cEFTPayment)
    Try
      If Me.moPY Is Nothing Then
        Me.moPY = New cPYClass
        Me.moPY.Init(Me.moSC)
      End If
      For Each iCheckID As Integer In GetQueryRecordIDs(iQueryID)
        Dim oC As CPYCheck = New CPYCheck
        oC.Init(Me.moSC)
        oC.Load(iCheckID)
        If IsEFTCheckType(oC.StaticEntryField(ECHECKSFields.CHECKS_fld_CHECKTYPE)) Then tCol.Add(CreatePaymentFromCheck(oC))
        cEFTCommon.CloseFEObject(oC)
      Next
    Catch ex As Exception
      MsgBox("Error creating payroll check collection. Error: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
      tCol = Nothing
    End Try
    Return tCol
  End Function

  ''' <summary>
  ''' Walks the saved query's result set in row order and collects each QRECID as an integer. A
  ''' query with no rows gives an empty list.
  ''' </summary>
  Private Function GetQueryRecordIDs(ByVal iQueryID As Integer) As List(Of Integer)
    Dim oSet As New CQuerySet
    Dim tIDs As New List(Of Integer)
    oSet.Init(Me.moSC)
    oSet.QueryID = iQueryID
    oSet.OpenQuerySet()
    Do Until oSet.EOF
      tIDs.Add(CInt(oSet.FieldValue("QRECID")))
      oSet.MoveNext()
    Loop
    oSet.CloseDown()
    Return tIDs
  End Function

  ''' <summary>
  ''' Example: an EFT check type returns True at once. A bank draft returns True only while
  ''' IncludeBankDrafts is on, and every other type returns False.
  ''' </summary>
  Private Function IsEFTCheckType(ByVal iCheckType As Integer) As Boolean
    Return iCheckType = EST_CheckTypes.staticentry_CheckTypes_EFTCheck OrElse
           (cEFTSettings.IncludeBankDrafts And iCheckType = EST_CheckTypes.staticentry_CheckTypes_BankDraft)
  End Function

  ''' <summary>
  ''' Copies the check's header fields into a new payment, running the text fields through CNTS. It
  ''' then adds one transaction detail per check detail item, and takes vendor, contact, email, bank
  ''' and address data from invoice-type details.
  ''' </summary>
  Private Function CreatePaymentFromCheck(ByVal oCheck As CAPCheck) As cEFTPayment

    Dim tPayment As New cEFTPayment

    ' moCC is shared across calls, so it is created and initialised only on the first conversion,
    ' and moGL is taken from it.
    If cEFTCommon.moCC Is Nothing Then
      cEFTCommon.moCC = New CCommonCodeClass
      cEFTCommon.moCC.Init(Me.moSC)
      cEFTCommon.moGL = cEFTCommon.moCC.GL
    End If

    With oCheck
      tPayment.Amount = .Fields(ECHECKSFields.CHECKS_fld_AMOUNT)
      tPayment.BankAccount = cEFTCommon.CNTS(.Fields(ECHECKSFields.CHECKS_fld_BANKACCOUNTID), True)
      tPayment.BankDescription = cEFTCommon.CNTS(.Fields(ECHECKSFields.CHECKS_fld_BANKDESCRIPTION), True)
      tPayment.CheckAmount = .Fields(ECHECKSFields.CHECKS_fld_CHECKAMOUNT)
      tPayment.CheckDate = .Fields(ECHECKSFields.CHECKS_fld_CHECKDATE)
      tPayment.CheckNotes = cEFTCommon.CNTS(.Fields(ECHECKSFields.CHECKS_fld_CHECKNOTES), True)
      tPayment.CheckNumber = .Fields(ECHECKSFields.CHECKS_fld_CHECKNUMBER)
      tPayment.CheckType = cEFTCommon.CNTS(.Fields(ECHECKSFields.CHECKS_fld_CHECKTYPE), True)
      tPayment.Description = cEFTCommon.CNTS(.Fields(ECHECKSFields.CHECKS_fld_DESCRIPTION), True)
      tPayment.ID = .Fields(ECHECKSFields.CHECKS_fld_CHECKS7ID)

      ' A check counts as already notified only when its transaction notes are non-empty and
      ' contain the NOTICE_SENT marker; a null or empty field means not sent.
      tPayment.NoticeSent = Not (String.IsNullOrEmpty(CStr(.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES))) OrElse
                                Not CStr(.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES)).Contains(NOTICE_SENT))

      tPayment.PayeeCode = cEFTCommon.CNTS(.Fields(ECHECKSFields.CHECKS_fld_PAYEEUSERDEFINEDID), True)
      tPayment.PayeeName = cEFTCommon.CNTS(.Fields(ECHECKSFields.CHECKS_fld_PAYEENAME), True)
      ' TransactionNotes takes the whole transaction notes field, including the NOTICE_SENT marker
      ' when present.
      tPayment.TransactionNotes = cEFTCommon.CNTS(.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES), True)
      tPayment.TaxID = cEFTCommon.CNTS(.Fields(ECHECKSFields.CHECKS_fld_TAXIDNUMBER), True)
      tPayment.Unwritten = .Fields(ECHECKSFields.CHECKS_fld_UNWRITTEN)

      ' When the check has no payment options, the EFT entry description and federal ID are left
      ' unset.
      If .PaymentOptions IsNot Nothing Then
        With .PaymentOptions
          tPayment.EFTEntryDescription = .Fields(EPAYMENTOPTIONSFields.PAYMENTOPTIONS_fld_EFTDESCRIPTION)
          tPayment.EFTFederalID = .Fields(EPAYMENTOPTIONSFields.PAYMENTOPTIONS_fld_EFTFEDERALID)
        End With
      End If

    End With


    Dim bFirstInvoice As Boolean = True
    Dim sCheckTemplate As String = oCheck.Fields(ECHECKSFields.CHECKS_fld_CHECKNUMBER) & vbTab & oCheck.Fields(ECHECKSFields.CHECKS_fld_CHECKAMOUNT) & vbTab & oCheck.Fields(ECHECKSFields.CHECKS_fld_CHECKDATE)

    'Get the details for invoices/vouchers
    Dim oDetail As CAPCheckDetailItem
    Dim oNewDetail As cEFTTransactionDetail
    Dim oInv As CAPInvoice
    For Each oDetail In oCheck.TransactionDetails
      oNewDetail = New cEFTTransactionDetail
      ' An invoice detail also sets payment-level data from its invoice. A voucher detail only has
      ' its own fields copied, and any other parent type stops the loop.
      Select Case CInt(oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_PARENTTYPE))
        Case EAPCHECKDETAILITEM_ParentTypes.EACHKDETAIL_Invoice
          ' bFirstInvoice is not changed inside the loop, so every invoice detail runs this block.
          If bFirstInvoice Then
            oInv = New CAPInvoiceClass
            oInv.Init(Me.moSC)
            ' The invoice gives the vendor and contact IDs and the detail's invoice amount, and it
            ' is closed straight after those reads.
            oInv.Load(CInt(oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_PARENTID)), True)
            tPayment.VendorID = oInv.Fields(EAPINVOICESFields.APINVOICES_fld_AP7VENDORSID)
            tPayment.ContactID = oInv.Fields(EAPINVOICESFields.APINVOICES_fld_AP7VENDORCONTACTSID)
            oNewDetail.InvoiceAmount = oInv.Fields(EAPINVOICESFields.APINVOICES_fld_INVOICEAMOUNT)
            oInv.CloseDown()
            oInv = Nothing
            ' GetContactEmails takes the vendor and contact IDs with the payment's name, bank and
            ' address properties, and its result becomes ContactEmail.
            tPayment.ContactEmail = cEFTCommon.GetContactEmails(tPayment.VendorID, tPayment.ContactID, tPayment.ContactName, tPayment.EFTBankName, tPayment.EFTBankAccountType, tPayment.EFTBankAccountNumber, tPayment.AddressBlock, tPayment.AddressCity, tPayment.AddressState, tPayment.AddressZIP, False, tPayment.PayeeLastName)
          End If
        Case EAPCHECKDETAILITEM_ParentTypes.EACHKDETAIL_Voucher
        Case Else
          ' Exit For skips adding this detail and leaves every later detail of the check unread.
          ' The payment is still returned with the details gathered so far.
          MsgBox("Unhandled check parent type. Type = '" & CStr(oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_PARENTTYPE)) & "'.")
          Exit For
      End Select

      oNewDetail.Amount = oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_AMOUNT)
      oNewDetail.Description = cEFTCommon.CNTS(oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_DESCRIPTION), True)
      oNewDetail.DetailDate = oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_DATE)
      oNewDetail.DiscountAmount = oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_DISCOUNTAMOUNT)
      oNewDetail.ID = oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_APCHECKDETAILITEMSID)
      oNewDetail.TransactionNumber = cEFTCommon.CNTS(oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_TRANSACTIONNUMBER), True)
      oNewDetail.TransactionType = cEFTCommon.CNTS(oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_TRANSACTIONTYPE), True)
      oNewDetail.ParentID = oDetail.Fields(EAPCHECKDETAILITEMFields.APCHECKDETAILITEMS_fld_PARENTID)
      ' The details list is created on the first detail if it is still Nothing.
      If tPayment.TransactionDetails Is Nothing Then tPayment.TransactionDetails = New ArrayList
      tPayment.TransactionDetails.Add(oNewDetail)

      cEFTCommon.CloseFEObject(oDetail)
      oDetail = Nothing
    Next
    ' When no contact name was found, the payee name is used so the payment always has a display
    ' name when PayeeName is set.
    If String.IsNullOrEmpty(tPayment.ContactName) Then tPayment.ContactName = tPayment.PayeeName

    Return tPayment


  End Function

#End Region


End Class
