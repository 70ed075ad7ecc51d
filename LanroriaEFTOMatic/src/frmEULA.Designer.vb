<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEULA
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtEULA = New System.Windows.Forms.TextBox
        Me.cmdAccept = New System.Windows.Forms.Button
        Me.cmdDecline = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtEULA
        '
        Me.txtEULA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEULA.BackColor = System.Drawing.SystemColors.Window
        Me.txtEULA.Location = New System.Drawing.Point(12, 12)
        Me.txtEULA.Multiline = True
        Me.txtEULA.Name = "txtEULA"
        Me.txtEULA.ReadOnly = True
        Me.txtEULA.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEULA.Size = New System.Drawing.Size(456, 318)
        Me.txtEULA.TabIndex = 2
        '
        'cmdAccept
        '
        Me.cmdAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAccept.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdAccept.Location = New System.Drawing.Point(292, 340)
        Me.cmdAccept.Name = "cmdAccept"
        Me.cmdAccept.Size = New System.Drawing.Size(85, 23)
        Me.cmdAccept.TabIndex = 0
        Me.cmdAccept.Text = "I &Accept"
        '
        'cmdDecline
        '
        Me.cmdDecline.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDecline.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdDecline.Location = New System.Drawing.Point(383, 340)
        Me.cmdDecline.Name = "cmdDecline"
        Me.cmdDecline.Size = New System.Drawing.Size(85, 23)
        Me.cmdDecline.TabIndex = 1
        Me.cmdDecline.Text = "&Decline"
        '
        'frmEULA
        '
        Me.AcceptButton = Me.cmdAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdDecline
        Me.ClientSize = New System.Drawing.Size(480, 375)
        Me.Controls.Add(Me.txtEULA)
        Me.Controls.Add(Me.cmdAccept)
        Me.Controls.Add(Me.cmdDecline)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEULA"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "End User License Agreement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtEULA As System.Windows.Forms.TextBox
    Friend WithEvents cmdAccept As System.Windows.Forms.Button
    Friend WithEvents cmdDecline As System.Windows.Forms.Button

End Class
