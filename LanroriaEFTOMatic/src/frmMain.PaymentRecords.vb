
' Builds EFT payment records from payroll checks and keeps the related business records in step
' when payees are notified. CreatePaymentFromCheck copies check, payment-option and detail fields
' into a cEFTPayment, then finds the employee behind the check to get a contact email. The other
' methods preview the emails, let the user change a contact's address and write it back, stamp a
' notice-sent remark into the check's notes, and log a completed action on the vendor. Several
' methods branch on meCurrentFESystem to pick AP or PY objects, and each business object is
' Init'ed with moSC before Load and released with CloseFEObject. SetCodeTableValues fills
' msVendorActionType, which AddActionToVendor writes as the action type.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Private Vars "

#End Region

#Region " General "

    'Vendors
    Private Function CreatePaymentFromCheck(ByVal oCheck As CPYCheck) As cEFTPayment

        ' Maps one payroll check into a new cEFTPayment. Numeric and date fields go through CDec,
        ' CInt, CDate or CBool, so a value that cannot convert throws out of this function. Text
        ' fields go through CNTS(..., True) instead.
        Dim oNewPayment As New cEFTPayment()

        With oCheck

            oNewPayment.Amount = CDec(.Fields(ECHECKSFields.CHECKS_fld_AMOUNT))

            oNewPayment.BankAccount = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_BANKACCOUNTID)), True)
            oNewPayment.BankDescription = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_BANKDESCRIPTION)), True)

            oNewPayment.CheckAmount = CDec(.Fields(ECHECKSFields.CHECKS_fld_CHECKAMOUNT))
            oNewPayment.CheckDate = CDate(.Fields(ECHECKSFields.CHECKS_fld_CHECKDATE))
            oNewPayment.CheckNotes = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_CHECKNOTES)), True)
            oNewPayment.CheckNumber = CInt(.Fields(ECHECKSFields.CHECKS_fld_CHECKNUMBER))
            oNewPayment.CheckType = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_CHECKTYPE)), True)
            ' ContactName and PayeeName are both taken from the same payee name field.
            oNewPayment.ContactName = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_PAYEENAME)), True)
            oNewPayment.Description = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_DESCRIPTION)), True)
            oNewPayment.ID = CInt(.Fields(ECHECKSFields.CHECKS_fld_CHECKS7ID))
            ' NoticeSent is true when the transaction notes contain the NOTICE_SENT marker that
            ' MarkPaymentAsNotified appends. AndAlso stops before Contains when the notes are null
            ' or empty, so those give False.
            oNewPayment.NoticeSent = Not String.IsNullOrEmpty(CStr(.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES))) AndAlso CStr(.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES)).Contains(Me.NOTICE_SENT)
            oNewPayment.PayeeCode = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_PAYEEUSERDEFINEDID)), True)
            oNewPayment.PayeeName = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_PAYEENAME)), True)
            oNewPayment.TransactionNotes = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES)), True)
            oNewPayment.TaxID = CNTS(CStr(.Fields(ECHECKSFields.CHECKS_fld_TAXIDNUMBER)), True)
            oNewPayment.Unwritten = CBool(.Fields(ECHECKSFields.CHECKS_fld_UNWRITTEN))

            'PaymentOptions 
            If .PaymentOptions IsNot Nothing Then
                ' The EFT description and federal ID stay at their defaults when the check has no
                ' payment options. Unlike the other text fields, they are copied without CNTS.
                With .PaymentOptions
                    oNewPayment.EFTEntryDescription = CStr(.Fields(EPAYMENTOPTIONSFields.PAYMENTOPTIONS_fld_EFTDESCRIPTION))
                    oNewPayment.EFTFederalID = CStr(.Fields(EPAYMENTOPTIONSFields.PAYMENTOPTIONS_fld_EFTFEDERALID))
                End With
            End If

        End With


        Dim lbHasCoA As Boolean = True
        'Audit Trail
        Dim lsAuditTrail As String = oCheck.Fields(ECHECKSFields.CHECKS_fld_CHECKNUMBER) & vbTab &
             oCheck.Fields(ECHECKSFields.CHECKS_fld_CHECKAMOUNT) & vbTab & oCheck.Fields(ECHECKSFields.CHECKS_fld_CHECKDATE)

        ' Each detail item becomes one cEFTTransactionDetail. The list is created here only while
        ' it is still Nothing, so a check with no detail items gets no list from this loop.
        For Each oDetail As CPYCheckDetailItem In oCheck.TransactionDetails()

            Dim oNewDetail As New cEFTTransactionDetail()

            With oDetail
                oNewDetail.Amount = CDec(.Fields(EPYCHECKDETAILITEMFields.PYCHECKDETAILITEMS_fld_AMOUNT))
                oNewDetail.Description = CNTS(CStr(.Fields(EPYCHECKDETAILITEMFields.PYCHECKDETAILITEMS_fld_DESCRIPTION)), True)
                oNewDetail.DetailDate = CDate(.Fields(EPYCHECKDETAILITEMFields.PYCHECKDETAILITEMS_fld_DATE))
                oNewDetail.ID = CInt(.Fields(EPYCHECKDETAILITEMFields.PYCHECKDETAILITEMS_fld_PYCHECKDETAILITEMSID))
                oNewDetail.TransactionNumber = CNTS(CStr(.Fields(EPYCHECKDETAILITEMFields.PYCHECKDETAILITEMS_fld_TRANSACTIONNUMBER)), True)
                oNewDetail.TransactionType = CNTS(CStr(.Fields(EPYCHECKDETAILITEMFields.PYCHECKDETAILITEMS_fld_TRANSACTIONTYPE)), True)

                If (oNewPayment.TransactionDetails Is Nothing) Then
                    oNewPayment.TransactionDetails = New ArrayList
                End If

                oNewPayment.TransactionDetails.Add(oNewDetail)
            End With

            ' Each detail object is released as soon as its fields are copied, before the next one
            ' is read.
            cEFTCommon.CloseFEObject(oDetail)
            oDetail = Nothing
        Next

        'Use CalcID associated to CheckID to get EEID to get Contact.
        'Get the CalcID from the CalcChecksTable.
        Dim liCalcID As Integer = moPY.GetCalcIDFromChecksID(CInt(oCheck.Fields(ECHECKSFields.CHECKS_fld_CHECKS7ID)))

        ' A calculation ID above zero means the check is tied to a payroll calculation. Its
        ' employee ID is stored as both VendorID and ContactID, so later lookups by either ID
        ' reach the employee.
        If liCalcID > 0 Then
            Dim oCalculation As New NORLETEC.CPYCalculation
            oCalculation.Init(moSC)
            oCalculation.Load(liCalcID, True)

            oNewPayment.VendorID = CInt(oCalculation.Fields(NORLETEC.EPYCALCULATIONSFields.PYCALCULATIONS_fld_PY7EMPLOYEESID))
            oNewPayment.ContactID = CInt(oCalculation.Fields(NORLETEC.EPYCALCULATIONSFields.PYCALCULATIONS_fld_PY7EMPLOYEESID))

            Dim lsPayeeLastName As String = ""
            ' GetEmployeeEmails receives the payment and lsPayeeLastName, and lsPayeeLastName is
            ' then copied to PayeeLastName.
            oNewPayment.ContactEmail = cEFTCommon.GetEmployeeEmails(oNewPayment, "", lsPayeeLastName)
            oNewPayment.PayeeLastName = lsPayeeLastName

            oCalculation.CloseDown()

            CloseFEObject(oCalculation)
            oCalculation = Nothing
        Else
            'No calculation was found, so there is no employee to take the email from.
            oNewPayment.ContactEmail = "<Employee Not Available>"
        End If

        Return oNewPayment

    End Function

    ''' <summary>
    ''' Shows the email preview for one of two grids. The grid's name selects the system and
    ''' template: dgvPayments uses the current system and cboEmailTemplates, while dgv1099Vendors
    ''' always uses the AP system and cbo1099EmailTemplate.
    ''' </summary>
    Private Sub PreviewEmail(ByVal oParentGrid As DataGridView)

        Dim oForm As New frmPreview()

        Try

            If oParentGrid.Name = "dgvPayments" Then
                oForm.Init(oParentGrid, meCurrentFESystem, CStr(Me.cboEmailTemplates.SelectedValue))

            ElseIf oParentGrid.Name = "dgv1099Vendors" Then
                oForm.Init(oParentGrid, EEltelixSystems.bbEltelix_AP_System, CStr(Me.cbo1099EmailTemplate.SelectedValue))
            End If

            oForm.ShowDialog(Me)

        Catch ex As Exception
            ' After an error the method returns here, so mbPreviewed keeps its old value.
            MsgBox("Error showing the email preview: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Error")
            Return
        Finally
            ' The form is closed even when Init or ShowDialog throws.
            If oForm IsNot Nothing Then oForm.Close()
        End Try

        oForm = Nothing

        ' This is set only after a preview that did not throw.
        Me.mbPreviewed = True

    End Sub

    ''' <summary>
    ''' Lets the user edit the email of a payment's contact. Only an OK result with a different
    ''' address is acted on; errors from the save are caught below and shown to the user.
    ''' </summary>
    Private Sub ShowEmailChangeForm(ByVal oPayment As cEFTPayment)

        Dim oForm As New frmSetEmail()

        Try

            oForm.Init(oPayment.ContactName, oPayment.ContactEmail)
            oForm.ShowDialog()

            If oForm.DialogResult = DialogResult.OK Then

                Dim lsNewEmail As String = oForm.NewEmailAddress

                'The email has changed
                If lsNewEmail <> oPayment.ContactEmail Then

                    Dim lbEmailGainedOrLost As Boolean = False

                    If String.IsNullOrEmpty(lsNewEmail) Or String.IsNullOrEmpty(oPayment.ContactEmail) Then lbEmailGainedOrLost = True

                    'Change it
                    ChangeContactEmail(oPayment.VendorID, oPayment.ContactID, lsNewEmail)

                    'Update our list as well
                    Dim oSource As SortableBindingList(Of cEFTPayment) = CType(Me.dgvPayments.DataSource, SortableBindingList(Of cEFTPayment))
                    ' Several payments can share one contact, so every row with the same ContactID
                    ' gets the new address, not only the edited payment.
                    For Each oP As cEFTPayment In oSource
                        If oP.ContactID = oPayment.ContactID Then
                            oP.ContactEmail = lsNewEmail
                        End If
                    Next

                    ' Rows are re-evaluated only when a payment gained or lost an email, because
                    ' only then can its email state change.
                    If lbEmailGainedOrLost Then DisEnableRowsForEmail()

                End If
            End If

            oForm = Nothing

        Catch ex As Exception
            MsgBox("An error occurred while attempting to update the email address: ':" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Resolves the four action-type IDs in cEFTSettings to their long descriptions and keeps them
    ''' in fields for later use. The code table server is closed once they are read.
    ''' </summary>
    Private Sub SetCodeTableValues()
        Dim oCT As New CCodeTablesServer
        oCT.Init(moSC)
        msVendorActionType = oCT.GetTableEntryLongDescription(cEFTSettings.VendorActionTypeID)
        msVendor1099ActionType = oCT.GetTableEntryLongDescription(cEFTSettings.Vendor1099ActionTypeID)
        msVendorPOActionType = oCT.GetTableEntryLongDescription(cEFTSettings.VendorPOActionTypeID)
        msEmployeeActionType = oCT.GetTableEntryLongDescription(cEFTSettings.EmployeeActionTypeID)
        oCT.CloseDown()
        CloseFEObject(oCT)
    End Sub

    ''' <summary>
    ''' Replaces a contact's email phones with the given addresses. On AP it loads the vendor and
    ''' edits the contact whose ID matches. Otherwise it loads the employee by iContactID and edits
    ''' the first address whose options mark it primary. The parent object is saved even when no
    ''' contact or address matches. Exceptions reach the caller, but the Finally block still closes
    ''' the objects.
    ''' </summary>
    Private Sub ChangeContactEmail(ByVal iVendorID As Integer, ByVal iContactID As Integer, ByVal sEmail As String)

        Dim oC As cAPVendorContact = Nothing
        Dim oV As cAPVendor = Nothing
        Dim oE As NORLETEC.CPYEmployee = Nothing

        Try
            If meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
                oV = New cAPVendor()
                oV.Init(moSC)
                oV.Load(iVendorID, False)
                For Each oC In oV.Contacts
                    If iContactID = CInt(oC.Fields(EAPVENDORCONTACTSFields.APVENDORCONTACTS_fld_AP7VENDORCONTACTSID)) Then
                        'Delete all the existing "email" type phone numbers for the contact
                        DeleteAllPhonesByType(oC.Phones, cEFTSettings.ContactPhoneType_Email)
                        'Add a new email phone. Allow the user to enter comma-separated emails in the same control and parse them here
                        For Each sValue As String In sEmail.Split(",")
                            If sValue.Trim().Length > 0 Then
                                With oC.Phones.Add()
                                    .Fields(EPhonesFields.Phone_fld_PhoneType) = cEFTSettings.ContactPhoneType_Email
                                    .Fields(EPhonesFields.Phone_fld_Num) = sValue.Trim()
                                End With
                            End If
                        Next
                        ' Only the first matching contact is changed.
                        Exit For
                    End If
                Next
                oV.Save()
            Else
                oE = New NORLETEC.CPYEmployee()
                oE.Init(moSC)
                oE.Load(iContactID, False)

                For Each oAddress As IBBAddressHeader In oE.AddressHeaders()
                    If CBool(oAddress.AddressOptions.Fields(EAddressOptionsFields.ADDRESSOPTIONS_fld_PY_PRIMARYADDRESS)) Then

                        'Delete all the existing "email" type phone numbers for the contact
                        DeleteAllPhonesByType(oAddress.Phones, cEFTSettings.ContactPhoneType_Email)
                        'Add a new email phone. Allow the user to enter comma-separated emails in the same control and parse them here
                        For Each sValue As String In sEmail.Split(",")
                            If sValue.Trim().Length > 0 Then
                                With oAddress.Phones.Add()
                                    .Fields(EPhonesFields.Phone_fld_PhoneType) = cEFTSettings.ContactPhoneType_Email
                                    .Fields(EPhonesFields.Phone_fld_Num) = sValue.Trim()
                                End With
                            End If
                        Next
                        ' Only the first primary address is changed, even if more than one is
                        ' flagged.
                        Exit For
                    End If
                Next
                oE.Save()
            End If

        Finally
            CloseFEObject(oC)
            CloseFEObject(oV)
            CloseFEObject(oE)
        End Try


    End Sub

    Private Sub DeleteAllPhonesByType(ByVal oPhones As IBBPhonesAPI, ByVal sPhoneType As String)
        ' Walked by index from the last phone back, so a removal leaves the phones still to be read in place.
        For i As Integer = oPhones.Count() To 1 Step -1
            ' Phones are read by 1-based index, from Count down to 1.
            Dim p As IBBPhone = oPhones.Item(i)
            If p.Fields(EPhonesFields.Phone_fld_PhoneType) = sPhoneType Then oPhones.Remove(p)
        Next
    End Sub

    ''' <summary>
    ''' Appends a notice-sent remark to the check's transaction notes and saves the check. The check
    ''' is loaded as an AP or PY check depending on the current system; any other system throws
    ''' before anything is loaded or saved.
    ''' </summary>
    Private Sub MarkPaymentAsNotified(ByVal iPaymentID As Integer, ByVal sEmail As String)

        Dim oCheck As CAPCheck = Nothing
        Dim oPYCheck As CPYCheck = Nothing
        Dim sRemark As String = String.Empty
        Dim sNotice As String = String.Empty

        Try

            'Remove existing Notice Sent, if any and then add the new notice
            If meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
                oCheck = New CAPCheck
                oCheck.Init(moSC)
                oCheck.Load(iPaymentID)
                sRemark = CStr(oCheck.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES))
            ElseIf meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System Then
                oPYCheck = New CPYCheck()
                oPYCheck.Init(moSC)
                oPYCheck.Load(iPaymentID)
                sRemark = CStr(oPYCheck.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES))
            Else
                Throw New System.Exception("Invalid FE System selected.")
            End If

            ' A null remark becomes empty so the length checks below work.
            If sRemark Is Nothing Then sRemark = String.Empty

            'Add the notice sent
            sNotice = " " & NOTICE_SENT & "|" & moSC.CurrentUserID.ToString & "|" & Now.ToShortDateString & "|" & sEmail

            'Check if it is longer than 200 (10+10+10+3 = 33 + 167 for the sEmail) (And don't forget all the separators as well) (and trim it)
            If sNotice.Length > 200 Then
                ' The notice is capped at 200 characters: its first 197 plus "...".
                sNotice = sNotice.Substring(0, 197) & "..."
            End If

            'If (existing notice value) + (new notice value) > 1000 then trim the existing value
            If sRemark.Length + sNotice.Length > 1000 Then
                ' Cuts the existing remark from its end so remark plus notice is exactly 1000
                ' characters. For example, a 950-character remark with an 80-character notice
                ' loses 30 characters and keeps 920.
                sRemark = sRemark.Substring(0, sRemark.Length - (sRemark.Length + sNotice.Length - 1000))
            End If

            'Set the new value
            If meCurrentFESystem = EEltelixSystems.bbEltelix_AP_System Then
                oCheck.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES) = sRemark & sNotice
                oCheck.Save()
            ElseIf meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System Then
                oPYCheck.Fields(ECHECKSFields.CHECKS_fld_TRANSACTIONNOTES) = sRemark & sNotice
                oPYCheck.Save()
            End If

        Finally
            CloseFEObject(oCheck)
            CloseFEObject(oPYCheck)
        End Try

    End Sub

    ''' <summary>
    ''' Records a completed, low-priority action dated now on the vendor with ID oP.VendorID, using
    ''' msVendorActionType as its type.
    ''' </summary>
    Private Sub AddActionToVendor(ByVal oP As cEFTPayment, ByVal sTemplateName As String)

        Dim oAction As CAPVendorAction = Nothing

        Try
            oAction = New CAPVendorAction()
            oAction.Init(moSC)

            With oAction
                .Fields(EACTIONSFields.ACTIONS_fld_PARENTID) = oP.VendorID
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONDATE) = Now().ToShortDateString
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONTIME) = Now().ToShortTimeString
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONTYPE) = Me.msVendorActionType
                .Fields(EACTIONSFields.ACTIONS_fld_PRIORITY) = "Low"
                .Fields(EACTIONSFields.ACTIONS_fld_DATECOMPLETED) = Now().ToShortDateString
                .Fields(EACTIONSFields.ACTIONS_fld_ACTIONCOMPLETED) = True
                ' The check number, recipient and template go on separate lines, and Strings.Left
                ' cuts the text to 255 characters.
                .Fields(EACTIONSFields.ACTIONS_fld_DESCRIPTION) = Strings.Left("Check#:" & CStr(oP.CheckNumber) & ControlChars.NewLine & "To:'" & oP.ContactEmail & ControlChars.NewLine & "Template:'" & sTemplateName & "'.", 255)
                .Save()
            End With

        Finally
            CloseFEObject(oAction)
        End Try

    End Sub

#End Region

End Class
