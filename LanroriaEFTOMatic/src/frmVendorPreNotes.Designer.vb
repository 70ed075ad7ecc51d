<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendorPreNotes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVendorPreNotes))
        Me.dgvVendors = New System.Windows.Forms.DataGridView()
        Me.colVendorID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVendorName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colContactName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colContactEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBankName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRoutingNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAccountNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblVendorPreNote = New System.Windows.Forms.Label()
        Me.cmdSendNotifications = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.chkPreNote_ChangePaymentTypeToEFT = New System.Windows.Forms.CheckBox()
        Me.chkPreNote_ChangeVendorToEFTStatus = New System.Windows.Forms.CheckBox()
        Me.grpEmailStatus = New System.Windows.Forms.GroupBox()
        Me.lblEmailProgress = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.sfdMain = New System.Windows.Forms.SaveFileDialog()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.dgvVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEmailStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvVendors
        '
        Me.dgvVendors.AllowUserToAddRows = False
        Me.dgvVendors.AllowUserToDeleteRows = False
        Me.dgvVendors.AllowUserToResizeRows = False
        Me.dgvVendors.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvVendors.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVendors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colVendorID, Me.colVendorName, Me.colContactName, Me.colContactEmail, Me.colBankName, Me.colRoutingNum, Me.colAccountNum})
        Me.dgvVendors.Location = New System.Drawing.Point(15, 80)
        Me.dgvVendors.MultiSelect = False
        Me.dgvVendors.Name = "dgvVendors"
        Me.dgvVendors.RowHeadersVisible = False
        Me.dgvVendors.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvVendors.Size = New System.Drawing.Size(514, 278)
        Me.dgvVendors.TabIndex = 1
        '
        'colVendorID
        '
        Me.colVendorID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colVendorID.DataPropertyName = "VendorID"
        Me.colVendorID.Frozen = True
        Me.colVendorID.HeaderText = "Vendor PK"
        Me.colVendorID.Name = "colVendorID"
        Me.colVendorID.ReadOnly = True
        Me.colVendorID.Visible = False
        '
        'colVendorName
        '
        Me.colVendorName.DataPropertyName = "VendorName"
        Me.colVendorName.HeaderText = "Vendor"
        Me.colVendorName.Name = "colVendorName"
        Me.colVendorName.ReadOnly = True
        '
        'colContactName
        '
        Me.colContactName.DataPropertyName = "ContactName"
        Me.colContactName.HeaderText = "Primary Contact"
        Me.colContactName.Name = "colContactName"
        Me.colContactName.ReadOnly = True
        '
        'colContactEmail
        '
        Me.colContactEmail.DataPropertyName = "ContactEmail"
        Me.colContactEmail.HeaderText = "Email"
        Me.colContactEmail.Name = "colContactEmail"
        Me.colContactEmail.ReadOnly = True
        '
        'colBankName
        '
        Me.colBankName.DataPropertyName = "BankName"
        Me.colBankName.HeaderText = "Bank"
        Me.colBankName.Name = "colBankName"
        Me.colBankName.ReadOnly = True
        '
        'colRoutingNum
        '
        Me.colRoutingNum.DataPropertyName = "RoutingNumber"
        Me.colRoutingNum.HeaderText = "Routing#"
        Me.colRoutingNum.Name = "colRoutingNum"
        Me.colRoutingNum.ReadOnly = True
        '
        'colAccountNum
        '
        Me.colAccountNum.DataPropertyName = "AccountNumber"
        Me.colAccountNum.HeaderText = "Account#"
        Me.colAccountNum.Name = "colAccountNum"
        Me.colAccountNum.ReadOnly = True
        '
        'lblVendorPreNote
        '
        Me.lblVendorPreNote.AutoSize = True
        Me.lblVendorPreNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendorPreNote.Location = New System.Drawing.Point(12, 16)
        Me.lblVendorPreNote.Name = "lblVendorPreNote"
        Me.lblVendorPreNote.Size = New System.Drawing.Size(230, 16)
        Me.lblVendorPreNote.TabIndex = 26
        Me.lblVendorPreNote.Text = "Vendor Pre-Notification Process"
        '
        'cmdSendNotifications
        '
        Me.cmdSendNotifications.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSendNotifications.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSendNotifications.Location = New System.Drawing.Point(419, 364)
        Me.cmdSendNotifications.Name = "cmdSendNotifications"
        Me.cmdSendNotifications.Size = New System.Drawing.Size(110, 23)
        Me.cmdSendNotifications.TabIndex = 29
        Me.cmdSendNotifications.Text = "Send Notifications"
        Me.cmdSendNotifications.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCancel.Location = New System.Drawing.Point(419, 389)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(110, 23)
        Me.cmdCancel.TabIndex = 30
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'chkPreNote_ChangePaymentTypeToEFT
        '
        Me.chkPreNote_ChangePaymentTypeToEFT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPreNote_ChangePaymentTypeToEFT.AutoSize = True
        Me.chkPreNote_ChangePaymentTypeToEFT.Location = New System.Drawing.Point(17, 390)
        Me.chkPreNote_ChangePaymentTypeToEFT.Name = "chkPreNote_ChangePaymentTypeToEFT"
        Me.chkPreNote_ChangePaymentTypeToEFT.Size = New System.Drawing.Size(345, 17)
        Me.chkPreNote_ChangePaymentTypeToEFT.TabIndex = 40
        Me.chkPreNote_ChangePaymentTypeToEFT.Text = "Change vendor's payment type to ""EFT"" (including unpaid invoices)"
        Me.chkPreNote_ChangePaymentTypeToEFT.UseVisualStyleBackColor = True
        '
        'chkPreNote_ChangeVendorToEFTStatus
        '
        Me.chkPreNote_ChangeVendorToEFTStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPreNote_ChangeVendorToEFTStatus.AutoSize = True
        Me.chkPreNote_ChangeVendorToEFTStatus.Location = New System.Drawing.Point(17, 370)
        Me.chkPreNote_ChangeVendorToEFTStatus.Name = "chkPreNote_ChangeVendorToEFTStatus"
        Me.chkPreNote_ChangeVendorToEFTStatus.Size = New System.Drawing.Size(258, 17)
        Me.chkPreNote_ChangeVendorToEFTStatus.TabIndex = 39
        Me.chkPreNote_ChangeVendorToEFTStatus.Text = "Change vendor's ""Pre-note"" EFT status to ""EFT"""
        Me.chkPreNote_ChangeVendorToEFTStatus.UseVisualStyleBackColor = True
        '
        'grpEmailStatus
        '
        Me.grpEmailStatus.Controls.Add(Me.lblEmailProgress)
        Me.grpEmailStatus.Controls.Add(Me.ProgressBar1)
        Me.grpEmailStatus.Location = New System.Drawing.Point(68, 153)
        Me.grpEmailStatus.Name = "grpEmailStatus"
        Me.grpEmailStatus.Size = New System.Drawing.Size(409, 116)
        Me.grpEmailStatus.TabIndex = 41
        Me.grpEmailStatus.TabStop = False
        Me.grpEmailStatus.Text = " Email Progress "
        Me.grpEmailStatus.UseWaitCursor = True
        Me.grpEmailStatus.Visible = False
        '
        'lblEmailProgress
        '
        Me.lblEmailProgress.AutoSize = True
        Me.lblEmailProgress.Location = New System.Drawing.Point(117, 35)
        Me.lblEmailProgress.Name = "lblEmailProgress"
        Me.lblEmailProgress.Size = New System.Drawing.Size(175, 13)
        Me.lblEmailProgress.TabIndex = 1
        Me.lblEmailProgress.Text = "Currently sending X of XXX emails..."
        Me.lblEmailProgress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmailProgress.UseWaitCursor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 61)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(377, 23)
        Me.ProgressBar1.TabIndex = 0
        Me.ProgressBar1.UseWaitCursor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(15, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(514, 32)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Notify vendors via email to confirm EFT bank information and to inform them that t" & _
            "hey will start receiving payments electronically."
        '
        'frmVendorPreNotes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 423)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.grpEmailStatus)
        Me.Controls.Add(Me.chkPreNote_ChangePaymentTypeToEFT)
        Me.Controls.Add(Me.chkPreNote_ChangeVendorToEFTStatus)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSendNotifications)
        Me.Controls.Add(Me.lblVendorPreNote)
        Me.Controls.Add(Me.dgvVendors)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmVendorPreNotes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendor Pre-Notification"
        CType(Me.dgvVendors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEmailStatus.ResumeLayout(False)
        Me.grpEmailStatus.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvVendors As System.Windows.Forms.DataGridView
    Friend WithEvents lblVendorPreNote As System.Windows.Forms.Label
    Friend WithEvents cmdSendNotifications As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents chkPreNote_ChangePaymentTypeToEFT As System.Windows.Forms.CheckBox
    Friend WithEvents chkPreNote_ChangeVendorToEFTStatus As System.Windows.Forms.CheckBox
    Friend WithEvents colVendorID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colVendorName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colContactName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colContactEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBankName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRoutingNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAccountNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpEmailStatus As System.Windows.Forms.GroupBox
    Friend WithEvents lblEmailProgress As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents sfdMain As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
