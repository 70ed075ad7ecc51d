
''' <summary>
''' Previews the email that would go to the row selected in a grid supplied by the caller, and lets
''' the user step through that grid's rows with previous and next buttons. Init must run before the
''' form loads, because the load handler reads the grid, system and template ID that Init stores.
''' LoadPreview chooses the sender by system. It then finds a template and builds the body through
''' cEFTCommon for AP payments, 1099 vendors, payroll or pre-note vendors. Navigation moves the
''' caller's own grid selection and then reloads, so the form and the grid share the selected row as
''' state.
''' </summary>
Public Class frmPreview

    Private mbHTML As Boolean
    ''' <summary>
    ''' This is the caller's grid itself. Its selected row drives each preview, and stepping through
    ''' rows here changes the selection the caller sees.
    ''' </summary>
    Private moGrid As DataGridView
    Private meSystem As EEltelixSystems
    ''' <summary>
    ''' Matched against the TextStreamID of the AP or payroll templates. The pre-note branch ignores
    ''' it and uses its single configured template.
    ''' </summary>
    Private msTemplateTextStreamID As String

    ''' <summary>
    ''' Must be called before the form is shown, and the grid must already have a selected row,
    ''' since the load handler reads all three fields.
    ''' </summary>
    Public Sub Init(ByVal oGrid As DataGridView, ByVal eSystem As EEltelixSystems, ByVal sTemplateTextStreamID As String)
        moGrid = oGrid
        msTemplateTextStreamID = sTemplateTextStreamID
        meSystem = eSystem
    End Sub

    Private Sub frmPreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LoadPreview()
        SetVCRButtons()
    End Sub

    Private Sub SetVCRButtons()
        ' Only the first selected row counts. With five rows and row 4 selected, Previous is
        ' enabled and Next is disabled, because 4 + 1 is not below 5.
        Dim iCurrentIndx As Integer = moGrid.SelectedRows(0).Index
        cmdPrevious.Enabled = iCurrentIndx > 0
        cmdNext.Enabled = (iCurrentIndx + 1) < (moGrid.RowCount)
    End Sub

    Private Sub LoadPreview()
        Try
            Dim sSender, sRecipient, sSubject, sBody As String
            Dim oPayment As cEFTPayment

            ' The sender is set for every system before any template lookup, so its label is
            ' filled even when no template is found.
            If meSystem <> EEltelixSystems.bbEltelix_PY_System Then
                If cEFTSettings.EMAIL_FromName.Trim.Length > 0 Then
                    'both email AND from name specified
                    sSender = cEFTSettings.EMAIL_FromName & " <" & cEFTSettings.EMAIL_FromAddress & ">"
                Else
                    'only email specified...
                    sSender = cEFTSettings.EMAIL_FromAddress
                End If
            Else
                ' Only payroll takes the payroll sender settings; accounts payable and vendor
                ' pre-notes are sent with the EMAIL_ ones.
                If cEFTSettings.PYEMAIL_FromName.Trim.Length > 0 Then
                    'both email AND from name specified
                    sSender = cEFTSettings.PYEMAIL_FromName & " <" & cEFTSettings.PYEMAIL_FromAddress & ">"
                Else
                    'only email specified...
                    sSender = cEFTSettings.PYEMAIL_FromAddress
                End If
            End If

            ' These defaults leave the recipient, subject and browser blank for a system that none
            ' of the branches below handles.
            sBody = String.Empty
            sSubject = String.Empty
            sRecipient = String.Empty
            If meSystem = EEltelixSystems.bbEltelix_AP_System Then
                ' The 1099 vendor grid is recognised only by its control name. Any other AP grid
                ' is read as bound to cEFTPayment rows.
                If moGrid.Name = "dgv1099Vendors" Then
                    Dim oTemplate As cEmailTemplate
                    ' DataBoundItem is converted to the declared type. If the grid is bound to
                    ' another type, the conversion throws and the Catch below reports it.
                    Dim oRecip As c1099Recipient = moGrid.Rows(moGrid.SelectedRows(0).Index).DataBoundItem
                    oTemplate = Nothing
                    ' The first template whose TextStreamID equals the stored ID is used. Later
                    ' duplicates are never reached.
                    For Each oItem As cEmailTemplate In cEFTSettings.EMAIL_AP_Templates
                        If oItem.TextStreamID = msTemplateTextStreamID Then
                            oTemplate = oItem
                            Exit For
                        End If
                    Next
                    If oTemplate IsNot Nothing Then
                        sBody = cEFTCommon.Create1099EmailBody(oRecip, oTemplate.Body, oTemplate.HTMLFormat)
                        sSubject = oTemplate.Subject
                        sRecipient = oRecip.EmailAddresses
                    Else
                        MsgBox("Email template could not be found.", MsgBoxStyle.Exclamation, "Missing Email Template")
                        Me.Close()
                    End If
                    oRecip = Nothing
                Else
                    oPayment = moGrid.Rows(moGrid.SelectedRows(0).Index).DataBoundItem
                    Dim oTemplate As cEmailTemplate = Nothing
                    For Each oItem As cEmailTemplate In cEFTSettings.EMAIL_AP_Templates
                        If oItem.TextStreamID = msTemplateTextStreamID Then
                            oTemplate = oItem
                            Exit For
                        End If
                    Next
                    If oTemplate IsNot Nothing Then
                        sBody = cEFTCommon.CreateEmailBody_AP(oPayment, oTemplate.Body, oTemplate.HTMLFormat)
                        sSubject = oTemplate.Subject
                        sRecipient = oPayment.ContactEmail
                    Else
                        MsgBox("Email template could not be found.", MsgBoxStyle.Exclamation, "Missing Email Template")
                        Me.Close()
                    End If
                End If
            ElseIf meSystem = EEltelixSystems.bbEltelix_PY_System Then
                ' Only the payroll branch shows the statement link, because its handler reads the
                ' selected row as a cEFTPayment.
                lnkPreviewStatement.Visible = True
                oPayment = moGrid.Rows(moGrid.SelectedRows(0).Index).DataBoundItem
                Dim oTemplate As cEmailTemplate = Nothing
                For Each oItem As cEmailTemplate In cEFTSettings.EMAIL_PY_Templates
                    If oItem.TextStreamID = msTemplateTextStreamID Then
                        oTemplate = oItem
                        Exit For
                    End If
                Next
                If oTemplate IsNot Nothing Then
                    sBody = cEFTCommon.CreateEmailBody_PY(oPayment, oTemplate.Body, oTemplate.HTMLFormat)
                    sRecipient = oPayment.ContactEmail
                    sSubject = oTemplate.Subject
                Else
                    MsgBox("Email template could not be found.", MsgBoxStyle.Exclamation, "Missing Email Template")
                    Me.Close()
                End If
            ElseIf meSystem = EEltelixSystems.bbEltelix_FAWEBAO_System Then
                Dim oVendor As cPreNoteVendor
                oVendor = moGrid.Rows(moGrid.SelectedRows(0).Index).DataBoundItem
                ' Pre-notes use the one EMAIL_PreNoteTemplate setting instead of searching a list
                ' by msTemplateTextStreamID.
                If cEFTSettings.EMAIL_PreNoteTemplate IsNot Nothing Then
                    sBody = cEFTCommon.CreateEmailBody_PreNote(oVendor, cEFTSettings.EMAIL_PreNoteTemplate.Body, cEFTSettings.EMAIL_PreNoteTemplate.HTMLFormat)
                    sSubject = cEFTSettings.EMAIL_PreNoteTemplate.Subject
                    sRecipient = oVendor.ContactEmail
                Else
                    MsgBox("Vendor Pre-note email template could not be found.", MsgBoxStyle.Exclamation, "Missing Email Template")
                    Me.Close()
                End If
            End If

            lblRecipient.Text = sRecipient
            lblSender.Text = sSender
            lblSubject.Text = sSubject
            ' DocumentText hands the body to the browser control, which renders it as a page
            ' whether the template was HTML or plain text.
            WebBrowser1.DocumentText = sBody

        Catch ex As Exception
            ' GetBaseException gives the innermost message, for example the one raised while a
            ' body was being built rather than a wrapping exception.
            MsgBox("Error rendering email preview: '" & ex.GetBaseException.Message & ".", MsgBoxStyle.Exclamation, "Email Preview Error")
            Me.Close()
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Cancel is the result a caller that opened this form with ShowDialog receives.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Try
            ' Next is enabled only while a later row exists, which keeps this index below
            ' RowCount.
            Dim iNextIndx As Integer = moGrid.SelectedRows(0).Index + 1
            ' Mono's grid keeps the earlier row selected too unless the selection is cleared first.
            moGrid.ClearSelection()
            moGrid.Rows(iNextIndx).Selected = True
            LoadPreview()
        Finally
            ' Finally recomputes the buttons even when selecting or loading throws, so they match
            ' whatever row is selected now.
            SetVCRButtons()
        End Try
    End Sub

    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        Try

            ' This guard keeps the index from dropping below zero, even if this handler runs while
            ' the first row is selected.
            If moGrid.SelectedRows(0).Index > 0 Then
                Dim iPrevIndx As Integer = moGrid.SelectedRows(0).Index - 1
                moGrid.ClearSelection()
                moGrid.Rows(iPrevIndx).Selected = True
                LoadPreview()
            End If
        Finally
            SetVCRButtons()
        End Try
    End Sub

    Private Sub lnkPreviewStatement_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPreviewStatement.LinkClicked
        ' The row is read as a cEFTPayment, which holds because the link is only visible in
        ' payroll.
        Dim oPayment As cEFTPayment = moGrid.Rows(moGrid.SelectedRows(0).Index).DataBoundItem
        ' Process.Start opens whatever CreatePayStub returns with the shell's default handler for
        ' that file or address.
        System.Diagnostics.Process.Start(cEFTCommon.CreatePayStub(oPayment, False))
    End Sub

End Class
