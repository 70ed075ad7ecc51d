''' <summary>
''' A modal dialog that edits one email template object supplied by the caller. Init must store the
''' template before the form loads; Load then copies its name, subject and HTML body into the
''' controls. Save checks the fields and writes them back onto that same object. It then persists
''' the object either through the settings store or as a serialized text stream. OK marks a
''' completed save and Cancel marks every other exit, while Help can append a merge field to the
''' body and Resize keeps a cover panel aligned with the editor.
''' </summary>
Public Class frmTemplate

#Region "Module Variables"
    ''' <summary>
    ''' Shared by every handler. Nothing on the form changes it until Save, so closing without
    ''' saving leaves the object's values as they were.
    ''' </summary>
    Private moEmailTemplate As cEmailTemplate
#End Region

#Region "Initialization"
    ''' -------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Intialize this form by passing in the template to be edited.
    ''' </summary>
    ''' <param name="oEmailTemplate">Template object to be edited
    ''' </param>
    ''' <remarks>Must be called before this form is shown.
    ''' </remarks>
    ''' -------------------------------------------------------------------------------------------
    Public Sub Init(ByVal oEmailTemplate As cEmailTemplate)
        ' Only the reference is kept, so Save's assignments change the caller's object directly.
        moEmailTemplate = oEmailTemplate
    End Sub
#End Region

#Region "Form Events"

    ''' -------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Load this form
    ''' </summary>
    ''' -------------------------------------------------------------------------------------------
    Private Sub frmTemplate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim bLoadingEditor As Boolean = False
        Try
            If (moEmailTemplate Is Nothing) Then
                MsgBox("This form must be initialized before use.", MsgBoxStyle.Exclamation, "Email Template Error")
                ' Without a template there is nothing to edit, so the dialog returns Cancel at
                ' once.
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
                Return
            End If

            ' A non-blank stream ID marks a template that is already stored. An ID of only spaces
            ' trims to length 0 and is treated as new.
            If moEmailTemplate.TextStreamID.Trim.Length > 0 Then
                lblHeaderText.Text = "Edit template '" & moEmailTemplate.Name & "'"
                Me.Text = "Edit template '" & moEmailTemplate.Name & "'"
            Else
                lblHeaderText.Text = "Create a new email template"
                Me.Text = "Create a new email template"
            End If

            txtSubject.Text = moEmailTemplate.Subject
            txtTemplateName.Text = moEmailTemplate.Name

            bLoadingEditor = False


            ' Runs before the editor is filled so the cover sits over the editor's bottom edge
            ' from the start.
            Me.PositionBannerCover()

            Me.HTMLEditor1.ToolbarWysiwyg = "strong,em,underline,image,separator,hyperlink,,source,help"
            Me.HTMLEditor1.ToolbarSource = "indent,whitespace,validate,,wysiwyg,help"
            Me.HTMLEditor1.Value = moEmailTemplate.Body

        Catch exc As System.Exception
            If bLoadingEditor Then
                MsgBox("Error loading email WYSIWYG editor: '" & exc.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
            Else
                MsgBox("Error loading email template form: '" & exc.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
            End If
            ' The form stays open after a load error, but with Save disabled its partly filled
            ' controls cannot be written back onto the template.
            Me.cmdSave.Enabled = False
        End Try
    End Sub

    ''' -------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Handle resize event to keep the banner cover in place
    ''' </summary>
    ''' -------------------------------------------------------------------------------------------
    Private Sub frmTemplate_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Size changes move the editor, so the cover must be placed again each time.
        PositionBannerCover()
    End Sub

#End Region

#Region "Private Methods"
    ''' -------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Hide the XHTML banner that we don't want
    ''' </summary>
    ''' -------------------------------------------------------------------------------------------
    Private Sub PositionBannerCover()
        ' For an editor at Left 10, Top 20, Width 400 and Height 300, the panel gets Width 402,
        ' Left 9 and Top 302. It covers the editor's bottom 18 pixels and overhangs one pixel on
        ' each side.
        Me.pnlHideBanner.Width = Me.HTMLEditor1.Width + 2
        Me.pnlHideBanner.Left = Me.HTMLEditor1.Left - 1
        Me.pnlHideBanner.Top = Me.HTMLEditor1.Top + Me.HTMLEditor1.Height - 18
    End Sub
#End Region

#Region "Button Events"
    ''' -------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Save this email text
    ''' </summary>
    ''' -------------------------------------------------------------------------------------------
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Trim makes a name of only spaces fail this check. Each failed check focuses the
        ' offending control and returns before any template field is touched.
        If Me.txtTemplateName.Text.Trim.Length = 0 Then
            MsgBox("Please enter a descriptive name for this email template.", MsgBoxStyle.Information, "Required Field")
            Me.txtTemplateName.Select()
            Return
        End If

        If Me.txtSubject.Text.Trim.Length = 0 Then
            MsgBox("Please enter a subject line for this email template.", MsgBoxStyle.Information, "Required Field")
            Me.txtSubject.Select()
            Return
        End If

        If Me.HTMLEditor1.Value.Trim.Length = 0 Then
            MsgBox("Please enter body text for this template.", MsgBoxStyle.Information, "Required Field")
            Me.HTMLEditor1.Select()
            Return
        End If

        ' set the template properties
        moEmailTemplate.Name = txtTemplateName.Text.Trim
        ' The name is stored trimmed, but the subject and body are stored exactly as typed.
        moEmailTemplate.Subject = txtSubject.Text
        moEmailTemplate.Body = HTMLEditor1.Value
        moEmailTemplate.LastModified = Now
        moEmailTemplate.LastModifiedBy = cEFTCommon.moSC.CurrentUserID

        ' This one template is kept in the settings and saved with them rather than in a text
        ' stream.
        If moEmailTemplate.TextStreamID = cEmailTemplate.EMAIL_TEMPLATE_VendorPreNote Then
            cEFTSettings.EMAIL_PreNoteTemplate = moEmailTemplate
            Call cEFTCommon.SaveSettings()
        Else
            ' a new text ID?
            If moEmailTemplate.TextStreamID Is Nothing OrElse moEmailTemplate.TextStreamID.Length = 0 Then
                ' Only a template with no ID gets a fresh one, so an existing template overwrites
                ' its own stream.
                moEmailTemplate.TextStreamID = cEmailTemplate.GetFreeTextStreamID(moEmailTemplate.System)
            End If

            ' The whole template object, including the new modification stamp, is serialized into
            ' the stream text.
            cEFTCommon.SetFEDBTextStreamText(moEmailTemplate.TextStreamID, cEFTCommon.SerializeObject(moEmailTemplate))
        End If

        ' The OK result is set only after persistence finishes; any validation failure leaves the
        ' result unset.
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    ''' -------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Cancel this form
    ''' </summary>
    ''' -------------------------------------------------------------------------------------------
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Edits are discarded because the template object is only changed in Save.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    ''' -------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Bring up the mail merge menu
    ''' </summary>
    ''' -------------------------------------------------------------------------------------------
    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ' The help form is built for the template's System value, presumably to offer fields that
        ' match it.
        Dim oFrm As New frmTemplateHelp(moEmailTemplate.System)
        oFrm.ShowDialog(Me)

        If oFrm.DialogResult = Windows.Forms.DialogResult.Yes Then
            ' The chosen field is appended to the end of the body, not inserted at the cursor.
            Me.HTMLEditor1.Value = Me.HTMLEditor1.Value & oFrm.SelectedFieldName
        End If
        oFrm = Nothing
    End Sub

#End Region

End Class
