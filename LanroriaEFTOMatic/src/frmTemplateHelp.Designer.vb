<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTemplateHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTemplateHelp))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.lblHeader = New System.Windows.Forms.Label
        Me.lstPlaceholders = New System.Windows.Forms.ListBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblInfoHeader_AP = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(535, 405)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(19, 23)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(253, 16)
        Me.lblHeader.TabIndex = 24
        Me.lblHeader.Text = "Email Templates Mail Merge Fields"
        '
        'lstPlaceholders
        '
        Me.lstPlaceholders.FormattingEnabled = True
        Me.lstPlaceholders.Location = New System.Drawing.Point(22, 83)
        Me.lstPlaceholders.Name = "lstPlaceholders"
        Me.lstPlaceholders.Size = New System.Drawing.Size(580, 316)
        Me.lstPlaceholders.TabIndex = 26
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(22, 410)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(249, 13)
        Me.lblStatus.TabIndex = 27
        Me.lblStatus.Text = "Placeholder ""X"" has been copied to your clipboard."
        Me.lblStatus.Visible = False
        '
        'lblInfoHeader_AP
        '
        Me.lblInfoHeader_AP.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblInfoHeader_AP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInfoHeader_AP.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblInfoHeader_AP.Location = New System.Drawing.Point(22, 45)
        Me.lblInfoHeader_AP.Name = "lblInfoHeader_AP"
        Me.lblInfoHeader_AP.Size = New System.Drawing.Size(580, 32)
        Me.lblInfoHeader_AP.TabIndex = 28
        Me.lblInfoHeader_AP.Text = resources.GetString("lblInfoHeader_AP.Text")
        '
        'frmTemplateHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 439)
        Me.Controls.Add(Me.lblInfoHeader_AP)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lstPlaceholders)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTemplateHelp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Email Template Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents lstPlaceholders As System.Windows.Forms.ListBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblInfoHeader_AP As System.Windows.Forms.Label

End Class
