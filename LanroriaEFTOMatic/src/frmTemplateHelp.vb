''' <summary>
''' A dialog that lists the mail-merge placeholders for one financial system, where each item is a
''' {%NAME%} token followed by a description. The constructor picks one of the constant help strings
''' based on the system passed in, splits it into lines, and fills the list, window caption and
''' header from it. A single click copies the token under the selection to the clipboard. A double
''' click stores the token in SelectedFieldName and closes with DialogResult.Yes, while OK closes
''' with DialogResult.OK. Both click handlers get the token from GetSelectedPlaceholderName.
''' </summary>
Public Class frmTemplateHelp
    ''' <summary>
    ''' Every line must keep the form "{%TOKEN%} - description", because GetSelectedPlaceholderName
    ''' cuts out the text from the first "{%" through the first "%}". Doubled quotes inside a line
    ''' become literal quote characters.
    ''' </summary>
    Private Const AP_Text As String = "{%VENDOR_ID%} - Vendor ID" & vbCrLf & _
                                      "{%VENDOR_NAME%} - Full name of the vendor" & vbCrLf & _
                                      "{%VENDOR_ADDRESS%} - Vendor Address" & vbCrLf & _
                                      "{%CONTACT_NAME%} - Full name of the vendor contact specified in the ""Remit to"" field" & vbCrLf & _
                                      "{%CHECK_NUMBER%} - Number of the EFT Payment" & vbCrLf & _
                                      "{%CHECK_AMOUNT%} - Dollar amount of the EFT Payment" & vbCrLf & _
                                      "{%CHECK_DATE%} - Date of the EFT Payment" & vbCrLf & _
                                      "{%INVOICE_LIST%} - Full list of invoices paid" & vbCrLf & _
                                      "{%INVOICE_LIST_DIST%} - Full list of invoices paid with Distribution information" & vbCrLf & _
                                      "{%INVOICE_LIST_MISC%} - Full list of invoices paid with Miscellaneous Entry information" & vbCrLf & _
                                      "{%INVOICE_LIST_DIST_MISC%} - Full list of invoices paid with Distribution and Miscellaneous Entry information" & vbCrLf & _
                                      "{%PAYEE_BANK%} - Vendor's bank name" & vbCrLf & _
                                      "{%PAYEE_ACCT_TYPE%} - Vendor's bank account type (checking/savings)" & vbCrLf & _
                                      "{%PAYEE_ACCT_NUM%} - Vendor's bank account number" & vbCrLf & _
                                      "{%PAYEE_ACCT_NUM_SAFE%} - Vendor's partial bank account number (like ""XXXXX1234"")"

    Private Const PreNote_Text As String = "{%VENDOR_ID%} - Vendor ID" & vbCrLf & _
                                            "{%VENDOR_NAME%} - Full name of the vendor" & vbCrLf & _
                                            "{%PRIMARY_CONTACT_NAME%} - Full name of the primary vendor contact" & vbCrLf & _
                                            "{%PRIMARY_CONTACT_ADDRESS%} - Vendor's primary address" & vbCrLf & _
                                            "{%PRENOTE_BANK_NAME%} - Vendor's pre-note bank name" & vbCrLf & _
                                            "{%PRENOTE_ROUTING_NUM%} - Vendor's pre-note bank account number" & vbCrLf & _
                                            "{%PRENOTE_ACCT_TYPE%} - Vendor's pre-note bank account type (checking/savings)" & vbCrLf & _
                                            "{%PRENOTE_ACCT_NUM%} - Vendor's pre-note bank account number" & vbCrLf & _
                                            "{%PRENOTE_ACCT_NUM_SAFE%} - Vendor's partial pre-note bank account number (like ""XXXXX1234"")"

    Private Const PY_Text As String = "{%EMP_NAME%} - Full employee name" & vbCrLf & _
                                      "{%EMP_EMAIL%} - Employee email" & vbCrLf & _
                                      "{%CHECK_NUMBER%} - Check Number of EFT payment" & vbCrLf & _
                                      "{%CHECK_DATE%} - Date of the EFT payment"

    ''' <summary>
    ''' Each of these lines is a single space with no "{%", so selecting one gives an empty token,
    ''' and neither click handler acts on it.
    ''' </summary>
    Private Const SB_Text As String = " " & vbCrLf & " "

    ''' <summary>
    ''' The extra space after CONTACT_NAME has no effect on the token, since extraction stops at
    ''' "%}".
    ''' </summary>
    Private Const FORM1099_Text As String = "{%VENDOR_NAME%} - Full name of the vendor" & vbCrLf & _
                                            "{%VENDOR_ID%} - Vendor ID" & vbCrLf & _
                                            "{%VENDOR_ADDRESS%} - Vendor's 1099 address" & vbCrLf & _
                                            "{%CONTACT_NAME%}  - Full name of the primary vendor contact" & vbCrLf & _
                                            "{%CONTACT_EMAIL%} - Email address of the primary vendor contact" & vbCrLf & _
                                            "{%PURCHASE_ORDER_NUMBER%} - Purchase order number (Purchase Orders only)"


    ''' <summary>
    ''' Starts empty and is assigned only by the double-click handler. After the dialog closes with
    ''' OK, it still holds whatever an earlier double click left in it.
    ''' </summary>
    Public SelectedFieldName As String = ""

    ''' <summary>
    ''' InitializeComponent must run first because the list and labels are used further down.
    ''' </summary>
    Public Sub New(ByVal eSystem As EEltelixSystems)
        Me.InitializeComponent()
        Dim SystemText As String = String.Empty
        Dim SystemArray() As String = Nothing
        Select Case eSystem
            Case EEltelixSystems.bbEltelix_AP_System
                SystemText = "Accounts Payable EFT Mail Merge"
                ' When either cEFTCommon flag is set, the Accounts Payable system shows the
                ' 1099/PO token list instead of the EFT payment list.
                If cEFTCommon.Is1099Forms OrElse cEFTCommon.IsPOForms Then
                    ' Splitting on Cr alone leaves the Lf of each vbCrLf at the start of the next
                    ' item; it is dropped as the item is listed.
                    SystemArray = FORM1099_Text.Split(ControlChars.Cr)
                Else
                    SystemArray = AP_Text.Split(ControlChars.Cr)
                End If
            Case EEltelixSystems.bbEltelix_PY_System
                SystemText = "Payroll EFT Mail Merge"
                SystemArray = PY_Text.Split(ControlChars.Cr)
            Case EEltelixSystems.bbEltelix_SB_System
                SystemText = "Student Billing EFT Mail Merge"
                SystemArray = SB_Text.Split(ControlChars.Cr)
                MsgBox("Student billing Mail Merge is not yet implemented.")
                Me.Close()
            Case EEltelixSystems.bbEltelix_FAWEBAO_System
                SystemText = "Vendor Pre-note Mail Merge"
                SystemArray = PreNote_Text.Split(ControlChars.Cr)
            ' For an unrecognised system, SystemArray stays Nothing and SystemText stays empty, so
            ' the check below skips filling the list and the caption is set to an empty string.
            Case Else
                MsgBox("Unsupported financial system. Please try again.", MsgBoxStyle.Exclamation, "Error")
                Me.Close()
        End Select
        Dim line As String
        Me.lstPlaceholders.ClearSelected()
        If SystemArray IsNot Nothing Then
            For Each line In SystemArray
                Me.lstPlaceholders.Items.Add(line.TrimStart(ControlChars.Lf))
            Next
        End If
        Me.Text = SystemText
        Me.lblHeader.Text = SystemText
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' InStr is 1-based and returns 0 when the text is missing or the search text is not found. For
    ''' "{%VENDOR_ID%} - Vendor ID", iPos1 is 1 and iPos2 is 12, so Substring(0, 13) returns
    ''' "{%VENDOR_ID%}". With nothing selected, both positions are 0 and the result is empty.
    ''' </summary>
    Public Function GetSelectedPlaceholderName() As String
        Try
            Dim sText As String = Me.lstPlaceholders.SelectedItem
            Dim iPos1 As Integer = 0
            Dim iPos2 As Integer = 0
            iPos1 = InStr(sText, "{%")
            iPos2 = InStr(sText, "%}")
            ' Requiring iPos2 greater than iPos1 rejects lines with no token (both positions 0)
            ' and lines where "%}" is missing or comes before "{%".
            If iPos2 > iPos1 Then
                Return sText.Substring(iPos1 - 1, iPos2 - iPos1 + 2)
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            ' Any failure is shown to the user and turned into an empty string, so callers treat
            ' it the same as a line with no token.
            MsgBox("Error parsing mail merge placeholder name: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Information, "Error")
            Return String.Empty
        End Try
    End Function

    Private Sub lstPlaceholders_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPlaceholders.Click
        Dim sPlaceholder As String = Me.GetSelectedPlaceholderName
        ' An empty token leaves the clipboard and the status label unchanged.
        If sPlaceholder.Trim.Length > 0 Then
            Clipboard.SetText(sPlaceholder)
            Me.lblStatus.Visible = True
            Me.lblStatus.Text = "Placeholder name '" & sPlaceholder & "' has been copied to the clipboard."
        End If
    End Sub

    Private Sub lstPlaceholders_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstPlaceholders.DoubleClick
        Me.SelectedFieldName = Me.GetSelectedPlaceholderName
        If Me.SelectedFieldName.Trim.Length > 0 Then
            ' Yes, rather than OK, tells the caller that a token was chosen and is available in
            ' SelectedFieldName. An empty token leaves the dialog open.
            Me.DialogResult = DialogResult.Yes
            Me.Close()
        End If
    End Sub

End Class
