<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfig))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabGeneral = New System.Windows.Forms.TabPage
        Me.txtLicenseKey = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.chkSendBCC = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkTestMode = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboEmailContactType = New System.Windows.Forms.ComboBox
        Me.chkRestrictNonAdminUsers = New System.Windows.Forms.CheckBox
        Me.tabModule = New System.Windows.Forms.TabPage
        Me.gbRptSettings = New System.Windows.Forms.GroupBox
        Me.cboPOAction = New System.Windows.Forms.ComboBox
        Me.lblPOAction = New System.Windows.Forms.Label
        Me.cbo1099Action = New System.Windows.Forms.ComboBox
        Me.lbl1099Action = New System.Windows.Forms.Label
        Me.gbEftSettings = New System.Windows.Forms.GroupBox
        Me.chkSendSummary = New System.Windows.Forms.CheckBox
        Me.chkIncludeBankDrafts = New System.Windows.Forms.CheckBox
        Me.chkExcludeAlreadyNotified = New System.Windows.Forms.CheckBox
        Me.cboActionType_Employee = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cboActionType_Vendor = New System.Windows.Forms.ComboBox
        Me.lblActionType = New System.Windows.Forms.Label
        Me.tabAPEmail = New System.Windows.Forms.TabPage
        Me.lblInfoHeader_EmailSettings = New System.Windows.Forms.Label
        Me.chkSMTPRequiresAuthAP = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAPSMTPPort = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtAPSMTPassword = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtAPSMTPUserName = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtAPSMTPServer = New System.Windows.Forms.TextBox
        Me.lblSMTPServer = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmdAPSendTestEmail = New System.Windows.Forms.Button
        Me.txtAPFromName = New System.Windows.Forms.TextBox
        Me.txtAPFromEmailAddress = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.tabPYEmail = New System.Windows.Forms.TabPage
        Me.Label19 = New System.Windows.Forms.Label
        Me.chkSMTPRequiresAuthPY = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtPYSMTPPort = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtPYSMTPassword = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtPYSMTPUserName = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtPYSMTPServer = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmdPYSendTestEmail = New System.Windows.Forms.Button
        Me.txtPYFromName = New System.Windows.Forms.TextBox
        Me.txtPYFromEmailAddress = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.tabAPTemplate = New System.Windows.Forms.TabPage
        Me.lblInfoHeader_AP = New System.Windows.Forms.Label
        Me.cmdDeleteTemplate_AP = New System.Windows.Forms.Button
        Me.cmdEditTemplate_AP = New System.Windows.Forms.Button
        Me.cmdAddTemplate_AP = New System.Windows.Forms.Button
        Me.lstEmailTemplates_AP = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tabPYTemplate = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdDeleteTemplate_PY = New System.Windows.Forms.Button
        Me.cmdEditTemplate_PY = New System.Windows.Forms.Button
        Me.cmdAddTemplate_PY = New System.Windows.Forms.Button
        Me.lstEmailTemplates_PY = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tabVendorPreNote = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdConvertVendors = New System.Windows.Forms.Button
        Me.cmdVendorPreNote_SendEmails = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboPreNoteVendorQuery = New System.Windows.Forms.ComboBox
        Me.cmdVendorPreNote_EditTemplate = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblVendorPreNote = New System.Windows.Forms.Label
        Me.cmdSaveSettings = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.tabModule.SuspendLayout()
        Me.gbRptSettings.SuspendLayout()
        Me.gbEftSettings.SuspendLayout()
        Me.tabAPEmail.SuspendLayout()
        Me.tabPYEmail.SuspendLayout()
        Me.tabAPTemplate.SuspendLayout()
        Me.tabPYTemplate.SuspendLayout()
        Me.tabVendorPreNote.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabGeneral)
        Me.TabControl1.Controls.Add(Me.tabModule)
        Me.TabControl1.Controls.Add(Me.tabAPEmail)
        Me.TabControl1.Controls.Add(Me.tabPYEmail)
        Me.TabControl1.Controls.Add(Me.tabAPTemplate)
        Me.TabControl1.Controls.Add(Me.tabPYTemplate)
        Me.TabControl1.Controls.Add(Me.tabVendorPreNote)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(621, 359)
        Me.TabControl1.TabIndex = 0
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.txtLicenseKey)
        Me.tabGeneral.Controls.Add(Me.Label18)
        Me.tabGeneral.Controls.Add(Me.chkSendBCC)
        Me.tabGeneral.Controls.Add(Me.Label10)
        Me.tabGeneral.Controls.Add(Me.chkTestMode)
        Me.tabGeneral.Controls.Add(Me.Label7)
        Me.tabGeneral.Controls.Add(Me.cboEmailContactType)
        Me.tabGeneral.Controls.Add(Me.chkRestrictNonAdminUsers)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeneral.Size = New System.Drawing.Size(613, 333)
        Me.tabGeneral.TabIndex = 0
        Me.tabGeneral.Text = "General Settings"
        Me.tabGeneral.UseVisualStyleBackColor = True
        '
        'txtLicenseKey
        '
        Me.txtLicenseKey.Location = New System.Drawing.Point(127, 258)
        Me.txtLicenseKey.Name = "txtLicenseKey"
        Me.txtLicenseKey.Size = New System.Drawing.Size(378, 20)
        Me.txtLicenseKey.TabIndex = 28
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(54, 261)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "License key:"
        '
        'chkSendBCC
        '
        Me.chkSendBCC.AutoSize = True
        Me.chkSendBCC.Location = New System.Drawing.Point(57, 140)
        Me.chkSendBCC.Name = "chkSendBCC"
        Me.chkSendBCC.Size = New System.Drawing.Size(277, 17)
        Me.chkSendBCC.TabIndex = 4
        Me.chkSendBCC.Text = "BCC sender's email address on every notification sent"
        Me.chkSendBCC.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(53, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 16)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "General Settings"
        '
        'chkTestMode
        '
        Me.chkTestMode.AutoSize = True
        Me.chkTestMode.Location = New System.Drawing.Point(57, 117)
        Me.chkTestMode.Name = "chkTestMode"
        Me.chkTestMode.Size = New System.Drawing.Size(448, 17)
        Me.chkTestMode.TabIndex = 3
        Me.chkTestMode.Text = "Run in test mode (all notifications are sent to sender, payments are not marked as" & _
            " notified)"
        Me.chkTestMode.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(55, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(189, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Financial Edge Contact Type for email:"
        '
        'cboEmailContactType
        '
        Me.cboEmailContactType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmailContactType.FormattingEnabled = True
        Me.cboEmailContactType.Location = New System.Drawing.Point(252, 60)
        Me.cboEmailContactType.Name = "cboEmailContactType"
        Me.cboEmailContactType.Size = New System.Drawing.Size(167, 21)
        Me.cboEmailContactType.TabIndex = 0
        '
        'chkRestrictNonAdminUsers
        '
        Me.chkRestrictNonAdminUsers.AutoSize = True
        Me.chkRestrictNonAdminUsers.Location = New System.Drawing.Point(57, 94)
        Me.chkRestrictNonAdminUsers.Name = "chkRestrictNonAdminUsers"
        Me.chkRestrictNonAdminUsers.Size = New System.Drawing.Size(273, 17)
        Me.chkRestrictNonAdminUsers.TabIndex = 2
        Me.chkRestrictNonAdminUsers.Text = "Restrict these settings to users with Supervisor rights"
        Me.chkRestrictNonAdminUsers.UseVisualStyleBackColor = False
        '
        'tabModule
        '
        Me.tabModule.Controls.Add(Me.gbRptSettings)
        Me.tabModule.Controls.Add(Me.gbEftSettings)
        Me.tabModule.Location = New System.Drawing.Point(4, 22)
        Me.tabModule.Name = "tabModule"
        Me.tabModule.Size = New System.Drawing.Size(613, 333)
        Me.tabModule.TabIndex = 6
        Me.tabModule.Text = "Module Settings"
        Me.tabModule.UseVisualStyleBackColor = True
        '
        'gbRptSettings
        '
        Me.gbRptSettings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbRptSettings.Controls.Add(Me.cboPOAction)
        Me.gbRptSettings.Controls.Add(Me.lblPOAction)
        Me.gbRptSettings.Controls.Add(Me.cbo1099Action)
        Me.gbRptSettings.Controls.Add(Me.lbl1099Action)
        Me.gbRptSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRptSettings.Location = New System.Drawing.Point(21, 177)
        Me.gbRptSettings.Name = "gbRptSettings"
        Me.gbRptSettings.Size = New System.Drawing.Size(572, 138)
        Me.gbRptSettings.TabIndex = 1
        Me.gbRptSettings.TabStop = False
        Me.gbRptSettings.Text = "Report Settings"
        '
        'cboPOAction
        '
        Me.cboPOAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPOAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPOAction.FormattingEnabled = True
        Me.cboPOAction.Location = New System.Drawing.Point(383, 54)
        Me.cboPOAction.Name = "cboPOAction"
        Me.cboPOAction.Size = New System.Drawing.Size(167, 21)
        Me.cboPOAction.TabIndex = 39
        '
        'lblPOAction
        '
        Me.lblPOAction.AutoSize = True
        Me.lblPOAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOAction.Location = New System.Drawing.Point(30, 57)
        Me.lblPOAction.Name = "lblPOAction"
        Me.lblPOAction.Size = New System.Drawing.Size(340, 13)
        Me.lblPOAction.TabIndex = 38
        Me.lblPOAction.Text = "Add this action type to vendor records when sending Purchase Orders:"
        '
        'cbo1099Action
        '
        Me.cbo1099Action.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo1099Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1099Action.FormattingEnabled = True
        Me.cbo1099Action.Location = New System.Drawing.Point(383, 27)
        Me.cbo1099Action.Name = "cbo1099Action"
        Me.cbo1099Action.Size = New System.Drawing.Size(167, 21)
        Me.cbo1099Action.TabIndex = 37
        '
        'lbl1099Action
        '
        Me.lbl1099Action.AutoSize = True
        Me.lbl1099Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1099Action.Location = New System.Drawing.Point(59, 30)
        Me.lbl1099Action.Name = "lbl1099Action"
        Me.lbl1099Action.Size = New System.Drawing.Size(313, 13)
        Me.lbl1099Action.TabIndex = 36
        Me.lbl1099Action.Text = "Add this action type to vendor records when sending 1099 forms:"
        '
        'gbEftSettings
        '
        Me.gbEftSettings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbEftSettings.Controls.Add(Me.chkSendSummary)
        Me.gbEftSettings.Controls.Add(Me.chkIncludeBankDrafts)
        Me.gbEftSettings.Controls.Add(Me.chkExcludeAlreadyNotified)
        Me.gbEftSettings.Controls.Add(Me.cboActionType_Employee)
        Me.gbEftSettings.Controls.Add(Me.Label17)
        Me.gbEftSettings.Controls.Add(Me.cboActionType_Vendor)
        Me.gbEftSettings.Controls.Add(Me.lblActionType)
        Me.gbEftSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEftSettings.Location = New System.Drawing.Point(21, 16)
        Me.gbEftSettings.Name = "gbEftSettings"
        Me.gbEftSettings.Size = New System.Drawing.Size(572, 151)
        Me.gbEftSettings.TabIndex = 0
        Me.gbEftSettings.TabStop = False
        Me.gbEftSettings.Text = "EFT Settings"
        '
        'chkSendSummary
        '
        Me.chkSendSummary.AutoSize = True
        Me.chkSendSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSendSummary.Location = New System.Drawing.Point(26, 119)
        Me.chkSendSummary.Name = "chkSendSummary"
        Me.chkSendSummary.Size = New System.Drawing.Size(246, 17)
        Me.chkSendSummary.TabIndex = 38
        Me.chkSendSummary.Text = "Send batch summary to sender's email address"
        Me.chkSendSummary.UseVisualStyleBackColor = False
        Me.chkSendSummary.Visible = False
        '
        'chkIncludeBankDrafts
        '
        Me.chkIncludeBankDrafts.AutoSize = True
        Me.chkIncludeBankDrafts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIncludeBankDrafts.Location = New System.Drawing.Point(26, 98)
        Me.chkIncludeBankDrafts.Name = "chkIncludeBankDrafts"
        Me.chkIncludeBankDrafts.Size = New System.Drawing.Size(160, 17)
        Me.chkIncludeBankDrafts.TabIndex = 37
        Me.chkIncludeBankDrafts.Text = "Include bank draft payments"
        Me.chkIncludeBankDrafts.UseVisualStyleBackColor = False
        '
        'chkExcludeAlreadyNotified
        '
        Me.chkExcludeAlreadyNotified.AutoSize = True
        Me.chkExcludeAlreadyNotified.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExcludeAlreadyNotified.Location = New System.Drawing.Point(26, 77)
        Me.chkExcludeAlreadyNotified.Name = "chkExcludeAlreadyNotified"
        Me.chkExcludeAlreadyNotified.Size = New System.Drawing.Size(420, 17)
        Me.chkExcludeAlreadyNotified.TabIndex = 36
        Me.chkExcludeAlreadyNotified.Text = "When searching, exclude payments that have already been notified (recommended)"
        Me.chkExcludeAlreadyNotified.UseVisualStyleBackColor = False
        '
        'cboActionType_Employee
        '
        Me.cboActionType_Employee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboActionType_Employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboActionType_Employee.FormattingEnabled = True
        Me.cboActionType_Employee.Location = New System.Drawing.Point(383, 51)
        Me.cboActionType_Employee.Name = "cboActionType_Employee"
        Me.cboActionType_Employee.Size = New System.Drawing.Size(167, 21)
        Me.cboActionType_Employee.TabIndex = 35
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(23, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(347, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "Add this action type to employee records when sending PY EFT notices:"
        '
        'cboActionType_Vendor
        '
        Me.cboActionType_Vendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboActionType_Vendor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboActionType_Vendor.FormattingEnabled = True
        Me.cboActionType_Vendor.Location = New System.Drawing.Point(383, 24)
        Me.cboActionType_Vendor.Name = "cboActionType_Vendor"
        Me.cboActionType_Vendor.Size = New System.Drawing.Size(167, 21)
        Me.cboActionType_Vendor.TabIndex = 33
        '
        'lblActionType
        '
        Me.lblActionType.AutoSize = True
        Me.lblActionType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActionType.Location = New System.Drawing.Point(37, 27)
        Me.lblActionType.Name = "lblActionType"
        Me.lblActionType.Size = New System.Drawing.Size(335, 13)
        Me.lblActionType.TabIndex = 32
        Me.lblActionType.Text = "Add this action type to vendor records when sending AP EFT notices:"
        '
        'tabAPEmail
        '
        Me.tabAPEmail.Controls.Add(Me.lblInfoHeader_EmailSettings)
        Me.tabAPEmail.Controls.Add(Me.chkSMTPRequiresAuthAP)
        Me.tabAPEmail.Controls.Add(Me.Label15)
        Me.tabAPEmail.Controls.Add(Me.txtAPSMTPPort)
        Me.tabAPEmail.Controls.Add(Me.Label14)
        Me.tabAPEmail.Controls.Add(Me.txtAPSMTPassword)
        Me.tabAPEmail.Controls.Add(Me.Label13)
        Me.tabAPEmail.Controls.Add(Me.txtAPSMTPUserName)
        Me.tabAPEmail.Controls.Add(Me.Label12)
        Me.tabAPEmail.Controls.Add(Me.txtAPSMTPServer)
        Me.tabAPEmail.Controls.Add(Me.lblSMTPServer)
        Me.tabAPEmail.Controls.Add(Me.Label11)
        Me.tabAPEmail.Controls.Add(Me.cmdAPSendTestEmail)
        Me.tabAPEmail.Controls.Add(Me.txtAPFromName)
        Me.tabAPEmail.Controls.Add(Me.txtAPFromEmailAddress)
        Me.tabAPEmail.Controls.Add(Me.Label8)
        Me.tabAPEmail.Controls.Add(Me.Label9)
        Me.tabAPEmail.Location = New System.Drawing.Point(4, 22)
        Me.tabAPEmail.Name = "tabAPEmail"
        Me.tabAPEmail.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAPEmail.Size = New System.Drawing.Size(613, 333)
        Me.tabAPEmail.TabIndex = 3
        Me.tabAPEmail.Text = "AP Email Settings"
        Me.tabAPEmail.UseVisualStyleBackColor = True
        '
        'lblInfoHeader_EmailSettings
        '
        Me.lblInfoHeader_EmailSettings.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblInfoHeader_EmailSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInfoHeader_EmailSettings.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblInfoHeader_EmailSettings.Location = New System.Drawing.Point(72, 45)
        Me.lblInfoHeader_EmailSettings.Name = "lblInfoHeader_EmailSettings"
        Me.lblInfoHeader_EmailSettings.Size = New System.Drawing.Size(480, 32)
        Me.lblInfoHeader_EmailSettings.TabIndex = 35
        Me.lblInfoHeader_EmailSettings.Text = "Enter the security details for the AP email account from which you wish to have t" & _
            "he AP EFT notifications sent."
        '
        'chkSMTPRequiresAuthAP
        '
        Me.chkSMTPRequiresAuthAP.AutoSize = True
        Me.chkSMTPRequiresAuthAP.Location = New System.Drawing.Point(183, 245)
        Me.chkSMTPRequiresAuthAP.Name = "chkSMTPRequiresAuthAP"
        Me.chkSMTPRequiresAuthAP.Size = New System.Drawing.Size(268, 17)
        Me.chkSMTPRequiresAuthAP.TabIndex = 34
        Me.chkSMTPRequiresAuthAP.Text = "This mail server requires a secure connection (SSL)"
        Me.chkSMTPRequiresAuthAP.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(258, 222)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 13)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "(optional)"
        '
        'txtAPSMTPPort
        '
        Me.txtAPSMTPPort.Location = New System.Drawing.Point(183, 219)
        Me.txtAPSMTPPort.Name = "txtAPSMTPPort"
        Me.txtAPSMTPPort.Size = New System.Drawing.Size(69, 20)
        Me.txtAPSMTPPort.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(73, 222)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "SMTP port number:"
        '
        'txtAPSMTPassword
        '
        Me.txtAPSMTPassword.Location = New System.Drawing.Point(183, 193)
        Me.txtAPSMTPassword.Name = "txtAPSMTPassword"
        Me.txtAPSMTPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAPSMTPassword.Size = New System.Drawing.Size(256, 20)
        Me.txtAPSMTPassword.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(73, 196)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "SMTP password:"
        '
        'txtAPSMTPUserName
        '
        Me.txtAPSMTPUserName.Location = New System.Drawing.Point(183, 167)
        Me.txtAPSMTPUserName.Name = "txtAPSMTPUserName"
        Me.txtAPSMTPUserName.Size = New System.Drawing.Size(256, 20)
        Me.txtAPSMTPUserName.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(73, 170)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "SMTP user name:"
        '
        'txtAPSMTPServer
        '
        Me.txtAPSMTPServer.Location = New System.Drawing.Point(183, 141)
        Me.txtAPSMTPServer.Name = "txtAPSMTPServer"
        Me.txtAPSMTPServer.Size = New System.Drawing.Size(256, 20)
        Me.txtAPSMTPServer.TabIndex = 2
        '
        'lblSMTPServer
        '
        Me.lblSMTPServer.AutoSize = True
        Me.lblSMTPServer.Location = New System.Drawing.Point(73, 144)
        Me.lblSMTPServer.Name = "lblSMTPServer"
        Me.lblSMTPServer.Size = New System.Drawing.Size(72, 13)
        Me.lblSMTPServer.TabIndex = 22
        Me.lblSMTPServer.Text = "SMTP server:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(70, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(270, 16)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "AP Email Server and Account Settings"
        '
        'cmdAPSendTestEmail
        '
        Me.cmdAPSendTestEmail.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdAPSendTestEmail.Location = New System.Drawing.Point(241, 295)
        Me.cmdAPSendTestEmail.Name = "cmdAPSendTestEmail"
        Me.cmdAPSendTestEmail.Size = New System.Drawing.Size(131, 23)
        Me.cmdAPSendTestEmail.TabIndex = 8
        Me.cmdAPSendTestEmail.Text = "Send Test Email"
        Me.cmdAPSendTestEmail.UseVisualStyleBackColor = False
        '
        'txtAPFromName
        '
        Me.txtAPFromName.Location = New System.Drawing.Point(183, 115)
        Me.txtAPFromName.Name = "txtAPFromName"
        Me.txtAPFromName.Size = New System.Drawing.Size(256, 20)
        Me.txtAPFromName.TabIndex = 1
        '
        'txtAPFromEmailAddress
        '
        Me.txtAPFromEmailAddress.Location = New System.Drawing.Point(183, 89)
        Me.txtAPFromEmailAddress.Name = "txtAPFromEmailAddress"
        Me.txtAPFromEmailAddress.Size = New System.Drawing.Size(256, 20)
        Me.txtAPFromEmailAddress.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(73, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "'From' name:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(73, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "'From' email address:"
        '
        'tabPYEmail
        '
        Me.tabPYEmail.Controls.Add(Me.Label19)
        Me.tabPYEmail.Controls.Add(Me.chkSMTPRequiresAuthPY)
        Me.tabPYEmail.Controls.Add(Me.Label20)
        Me.tabPYEmail.Controls.Add(Me.txtPYSMTPPort)
        Me.tabPYEmail.Controls.Add(Me.Label21)
        Me.tabPYEmail.Controls.Add(Me.txtPYSMTPassword)
        Me.tabPYEmail.Controls.Add(Me.Label22)
        Me.tabPYEmail.Controls.Add(Me.txtPYSMTPUserName)
        Me.tabPYEmail.Controls.Add(Me.Label23)
        Me.tabPYEmail.Controls.Add(Me.txtPYSMTPServer)
        Me.tabPYEmail.Controls.Add(Me.Label24)
        Me.tabPYEmail.Controls.Add(Me.Label25)
        Me.tabPYEmail.Controls.Add(Me.cmdPYSendTestEmail)
        Me.tabPYEmail.Controls.Add(Me.txtPYFromName)
        Me.tabPYEmail.Controls.Add(Me.txtPYFromEmailAddress)
        Me.tabPYEmail.Controls.Add(Me.Label26)
        Me.tabPYEmail.Controls.Add(Me.Label27)
        Me.tabPYEmail.Location = New System.Drawing.Point(4, 22)
        Me.tabPYEmail.Name = "tabPYEmail"
        Me.tabPYEmail.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPYEmail.Size = New System.Drawing.Size(613, 333)
        Me.tabPYEmail.TabIndex = 5
        Me.tabPYEmail.Text = "PY Email Settings"
        Me.tabPYEmail.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label19.Location = New System.Drawing.Point(72, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(480, 32)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Enter the security details for the PY email account from which you wish to have t" & _
            "he PY EFT notifications sent."
        '
        'chkSMTPRequiresAuthPY
        '
        Me.chkSMTPRequiresAuthPY.AutoSize = True
        Me.chkSMTPRequiresAuthPY.Location = New System.Drawing.Point(183, 245)
        Me.chkSMTPRequiresAuthPY.Name = "chkSMTPRequiresAuthPY"
        Me.chkSMTPRequiresAuthPY.Size = New System.Drawing.Size(268, 17)
        Me.chkSMTPRequiresAuthPY.TabIndex = 48
        Me.chkSMTPRequiresAuthPY.Text = "This mail server requires a secure connection (SSL)"
        Me.chkSMTPRequiresAuthPY.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(258, 222)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "(optional)"
        '
        'txtPYSMTPPort
        '
        Me.txtPYSMTPPort.Location = New System.Drawing.Point(183, 219)
        Me.txtPYSMTPPort.Name = "txtPYSMTPPort"
        Me.txtPYSMTPPort.Size = New System.Drawing.Size(69, 20)
        Me.txtPYSMTPPort.TabIndex = 37
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(73, 222)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(99, 13)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "SMTP port number:"
        '
        'txtPYSMTPassword
        '
        Me.txtPYSMTPassword.Location = New System.Drawing.Point(183, 193)
        Me.txtPYSMTPassword.Name = "txtPYSMTPassword"
        Me.txtPYSMTPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPYSMTPassword.Size = New System.Drawing.Size(256, 20)
        Me.txtPYSMTPassword.TabIndex = 36
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(73, 196)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 13)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "SMTP password:"
        '
        'txtPYSMTPUserName
        '
        Me.txtPYSMTPUserName.Location = New System.Drawing.Point(183, 167)
        Me.txtPYSMTPUserName.Name = "txtPYSMTPUserName"
        Me.txtPYSMTPUserName.Size = New System.Drawing.Size(256, 20)
        Me.txtPYSMTPUserName.TabIndex = 35
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(73, 170)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(92, 13)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "SMTP user name:"
        '
        'txtPYSMTPServer
        '
        Me.txtPYSMTPServer.Location = New System.Drawing.Point(183, 141)
        Me.txtPYSMTPServer.Name = "txtPYSMTPServer"
        Me.txtPYSMTPServer.Size = New System.Drawing.Size(256, 20)
        Me.txtPYSMTPServer.TabIndex = 34
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(73, 144)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 13)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "SMTP server:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(70, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(270, 16)
        Me.Label25.TabIndex = 41
        Me.Label25.Text = "PY Email Server and Account Settings"
        '
        'cmdPYSendTestEmail
        '
        Me.cmdPYSendTestEmail.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdPYSendTestEmail.Location = New System.Drawing.Point(241, 295)
        Me.cmdPYSendTestEmail.Name = "cmdPYSendTestEmail"
        Me.cmdPYSendTestEmail.Size = New System.Drawing.Size(131, 23)
        Me.cmdPYSendTestEmail.TabIndex = 38
        Me.cmdPYSendTestEmail.Text = "Send Test Email"
        Me.cmdPYSendTestEmail.UseVisualStyleBackColor = False
        '
        'txtPYFromName
        '
        Me.txtPYFromName.Location = New System.Drawing.Point(183, 115)
        Me.txtPYFromName.Name = "txtPYFromName"
        Me.txtPYFromName.Size = New System.Drawing.Size(256, 20)
        Me.txtPYFromName.TabIndex = 33
        '
        'txtPYFromEmailAddress
        '
        Me.txtPYFromEmailAddress.Location = New System.Drawing.Point(183, 89)
        Me.txtPYFromEmailAddress.Name = "txtPYFromEmailAddress"
        Me.txtPYFromEmailAddress.Size = New System.Drawing.Size(256, 20)
        Me.txtPYFromEmailAddress.TabIndex = 32
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(73, 118)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(66, 13)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "'From' name:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(73, 92)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 13)
        Me.Label27.TabIndex = 39
        Me.Label27.Text = "'From' email address:"
        '
        'tabAPTemplate
        '
        Me.tabAPTemplate.Controls.Add(Me.lblInfoHeader_AP)
        Me.tabAPTemplate.Controls.Add(Me.cmdDeleteTemplate_AP)
        Me.tabAPTemplate.Controls.Add(Me.cmdEditTemplate_AP)
        Me.tabAPTemplate.Controls.Add(Me.cmdAddTemplate_AP)
        Me.tabAPTemplate.Controls.Add(Me.lstEmailTemplates_AP)
        Me.tabAPTemplate.Controls.Add(Me.Label2)
        Me.tabAPTemplate.Location = New System.Drawing.Point(4, 22)
        Me.tabAPTemplate.Name = "tabAPTemplate"
        Me.tabAPTemplate.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAPTemplate.Size = New System.Drawing.Size(613, 333)
        Me.tabAPTemplate.TabIndex = 1
        Me.tabAPTemplate.Text = "AP Templates"
        Me.tabAPTemplate.UseVisualStyleBackColor = True
        '
        'lblInfoHeader_AP
        '
        Me.lblInfoHeader_AP.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblInfoHeader_AP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInfoHeader_AP.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblInfoHeader_AP.Location = New System.Drawing.Point(60, 41)
        Me.lblInfoHeader_AP.Name = "lblInfoHeader_AP"
        Me.lblInfoHeader_AP.Size = New System.Drawing.Size(488, 32)
        Me.lblInfoHeader_AP.TabIndex = 27
        Me.lblInfoHeader_AP.Text = "Create or edit mail-merge email templates for different types of accounts payable" & _
            " EFT payments."
        '
        'cmdDeleteTemplate_AP
        '
        Me.cmdDeleteTemplate_AP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDeleteTemplate_AP.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdDeleteTemplate_AP.Location = New System.Drawing.Point(449, 284)
        Me.cmdDeleteTemplate_AP.Name = "cmdDeleteTemplate_AP"
        Me.cmdDeleteTemplate_AP.Size = New System.Drawing.Size(62, 23)
        Me.cmdDeleteTemplate_AP.TabIndex = 26
        Me.cmdDeleteTemplate_AP.Text = "Delete"
        Me.cmdDeleteTemplate_AP.UseVisualStyleBackColor = False
        '
        'cmdEditTemplate_AP
        '
        Me.cmdEditTemplate_AP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEditTemplate_AP.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdEditTemplate_AP.Location = New System.Drawing.Point(381, 284)
        Me.cmdEditTemplate_AP.Name = "cmdEditTemplate_AP"
        Me.cmdEditTemplate_AP.Size = New System.Drawing.Size(62, 23)
        Me.cmdEditTemplate_AP.TabIndex = 25
        Me.cmdEditTemplate_AP.Text = "Edit"
        Me.cmdEditTemplate_AP.UseVisualStyleBackColor = False
        '
        'cmdAddTemplate_AP
        '
        Me.cmdAddTemplate_AP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAddTemplate_AP.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdAddTemplate_AP.Location = New System.Drawing.Point(313, 284)
        Me.cmdAddTemplate_AP.Name = "cmdAddTemplate_AP"
        Me.cmdAddTemplate_AP.Size = New System.Drawing.Size(62, 23)
        Me.cmdAddTemplate_AP.TabIndex = 24
        Me.cmdAddTemplate_AP.Text = "Add New"
        Me.cmdAddTemplate_AP.UseVisualStyleBackColor = False
        '
        'lstEmailTemplates_AP
        '
        Me.lstEmailTemplates_AP.FormattingEnabled = True
        Me.lstEmailTemplates_AP.Location = New System.Drawing.Point(60, 79)
        Me.lstEmailTemplates_AP.Name = "lstEmailTemplates_AP"
        Me.lstEmailTemplates_AP.Size = New System.Drawing.Size(488, 199)
        Me.lstEmailTemplates_AP.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(57, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(276, 16)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Email Templates for Accounts Payable"
        '
        'tabPYTemplate
        '
        Me.tabPYTemplate.Controls.Add(Me.Label4)
        Me.tabPYTemplate.Controls.Add(Me.cmdDeleteTemplate_PY)
        Me.tabPYTemplate.Controls.Add(Me.cmdEditTemplate_PY)
        Me.tabPYTemplate.Controls.Add(Me.cmdAddTemplate_PY)
        Me.tabPYTemplate.Controls.Add(Me.lstEmailTemplates_PY)
        Me.tabPYTemplate.Controls.Add(Me.Label3)
        Me.tabPYTemplate.Location = New System.Drawing.Point(4, 22)
        Me.tabPYTemplate.Name = "tabPYTemplate"
        Me.tabPYTemplate.Size = New System.Drawing.Size(613, 333)
        Me.tabPYTemplate.TabIndex = 2
        Me.tabPYTemplate.Text = "PY Templates"
        Me.tabPYTemplate.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(60, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(488, 32)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Create or edit mail-merge email templates for different types of payroll EFT paym" & _
            "ents."
        '
        'cmdDeleteTemplate_PY
        '
        Me.cmdDeleteTemplate_PY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDeleteTemplate_PY.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdDeleteTemplate_PY.Location = New System.Drawing.Point(449, 284)
        Me.cmdDeleteTemplate_PY.Name = "cmdDeleteTemplate_PY"
        Me.cmdDeleteTemplate_PY.Size = New System.Drawing.Size(62, 23)
        Me.cmdDeleteTemplate_PY.TabIndex = 31
        Me.cmdDeleteTemplate_PY.Text = "Delete"
        Me.cmdDeleteTemplate_PY.UseVisualStyleBackColor = False
        '
        'cmdEditTemplate_PY
        '
        Me.cmdEditTemplate_PY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEditTemplate_PY.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdEditTemplate_PY.Location = New System.Drawing.Point(381, 284)
        Me.cmdEditTemplate_PY.Name = "cmdEditTemplate_PY"
        Me.cmdEditTemplate_PY.Size = New System.Drawing.Size(62, 23)
        Me.cmdEditTemplate_PY.TabIndex = 30
        Me.cmdEditTemplate_PY.Text = "Edit"
        Me.cmdEditTemplate_PY.UseVisualStyleBackColor = False
        '
        'cmdAddTemplate_PY
        '
        Me.cmdAddTemplate_PY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAddTemplate_PY.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdAddTemplate_PY.Location = New System.Drawing.Point(313, 284)
        Me.cmdAddTemplate_PY.Name = "cmdAddTemplate_PY"
        Me.cmdAddTemplate_PY.Size = New System.Drawing.Size(62, 23)
        Me.cmdAddTemplate_PY.TabIndex = 29
        Me.cmdAddTemplate_PY.Text = "Add New"
        Me.cmdAddTemplate_PY.UseVisualStyleBackColor = False
        '
        'lstEmailTemplates_PY
        '
        Me.lstEmailTemplates_PY.FormattingEnabled = True
        Me.lstEmailTemplates_PY.Location = New System.Drawing.Point(60, 79)
        Me.lstEmailTemplates_PY.Name = "lstEmailTemplates_PY"
        Me.lstEmailTemplates_PY.Size = New System.Drawing.Size(488, 199)
        Me.lstEmailTemplates_PY.TabIndex = 27
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(57, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(264, 16)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Email Template for Payroll Payments"
        '
        'tabVendorPreNote
        '
        Me.tabVendorPreNote.Controls.Add(Me.Label16)
        Me.tabVendorPreNote.Controls.Add(Me.Label5)
        Me.tabVendorPreNote.Controls.Add(Me.cmdConvertVendors)
        Me.tabVendorPreNote.Controls.Add(Me.cmdVendorPreNote_SendEmails)
        Me.tabVendorPreNote.Controls.Add(Me.Label1)
        Me.tabVendorPreNote.Controls.Add(Me.cboPreNoteVendorQuery)
        Me.tabVendorPreNote.Controls.Add(Me.cmdVendorPreNote_EditTemplate)
        Me.tabVendorPreNote.Controls.Add(Me.Label6)
        Me.tabVendorPreNote.Controls.Add(Me.lblVendorPreNote)
        Me.tabVendorPreNote.Location = New System.Drawing.Point(4, 22)
        Me.tabVendorPreNote.Name = "tabVendorPreNote"
        Me.tabVendorPreNote.Size = New System.Drawing.Size(613, 333)
        Me.tabVendorPreNote.TabIndex = 4
        Me.tabVendorPreNote.Text = "Vendor Pre-note"
        Me.tabVendorPreNote.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(62, 215)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(487, 32)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Use this functionality to change default payment type to EFT for any active vendo" & _
            "rs that have an EFT bank but have a default payment type of 'Check'."
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(62, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(487, 32)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Pre-notify vendors via email to confirm EFT bank information and prepare them to s" & _
            "tart receiving their payments electronically."
        '
        'cmdConvertVendors
        '
        Me.cmdConvertVendors.Location = New System.Drawing.Point(127, 259)
        Me.cmdConvertVendors.Name = "cmdConvertVendors"
        Me.cmdConvertVendors.Size = New System.Drawing.Size(357, 23)
        Me.cmdConvertVendors.TabIndex = 33
        Me.cmdConvertVendors.Text = "Convert default payment type for all EFT Vendors..."
        Me.cmdConvertVendors.UseVisualStyleBackColor = False
        '
        'cmdVendorPreNote_SendEmails
        '
        Me.cmdVendorPreNote_SendEmails.Location = New System.Drawing.Point(393, 98)
        Me.cmdVendorPreNote_SendEmails.Name = "cmdVendorPreNote_SendEmails"
        Me.cmdVendorPreNote_SendEmails.Size = New System.Drawing.Size(148, 23)
        Me.cmdVendorPreNote_SendEmails.TabIndex = 32
        Me.cmdVendorPreNote_SendEmails.Text = "Send Emails..."
        Me.cmdVendorPreNote_SendEmails.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(58, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(311, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Select a query of vendors to send EFT Pre-Notification emails to:"
        '
        'cboPreNoteVendorQuery
        '
        Me.cboPreNoteVendorQuery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPreNoteVendorQuery.FormattingEnabled = True
        Me.cboPreNoteVendorQuery.Location = New System.Drawing.Point(61, 100)
        Me.cboPreNoteVendorQuery.Name = "cboPreNoteVendorQuery"
        Me.cboPreNoteVendorQuery.Size = New System.Drawing.Size(319, 21)
        Me.cboPreNoteVendorQuery.TabIndex = 29
        '
        'cmdVendorPreNote_EditTemplate
        '
        Me.cmdVendorPreNote_EditTemplate.Location = New System.Drawing.Point(393, 127)
        Me.cmdVendorPreNote_EditTemplate.Name = "cmdVendorPreNote_EditTemplate"
        Me.cmdVendorPreNote_EditTemplate.Size = New System.Drawing.Size(148, 23)
        Me.cmdVendorPreNote_EditTemplate.TabIndex = 28
        Me.cmdVendorPreNote_EditTemplate.Text = "Edit Pre-note Template"
        Me.cmdVendorPreNote_EditTemplate.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(60, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(280, 16)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Globally Change Default Payment Type"
        '
        'lblVendorPreNote
        '
        Me.lblVendorPreNote.AutoSize = True
        Me.lblVendorPreNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendorPreNote.Location = New System.Drawing.Point(59, 20)
        Me.lblVendorPreNote.Name = "lblVendorPreNote"
        Me.lblVendorPreNote.Size = New System.Drawing.Size(263, 16)
        Me.lblVendorPreNote.TabIndex = 24
        Me.lblVendorPreNote.Text = "Vendor EFT Pre-Notification Process"
        '
        'cmdSaveSettings
        '
        Me.cmdSaveSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSaveSettings.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSaveSettings.Location = New System.Drawing.Point(402, 382)
        Me.cmdSaveSettings.Name = "cmdSaveSettings"
        Me.cmdSaveSettings.Size = New System.Drawing.Size(110, 23)
        Me.cmdSaveSettings.TabIndex = 6
        Me.cmdSaveSettings.Text = "Save Settings"
        Me.cmdSaveSettings.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCancel.Location = New System.Drawing.Point(518, 382)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(109, 23)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'frmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(646, 417)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSaveSettings)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EFT-LanroRia Configuration"
        Me.TabControl1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.tabModule.ResumeLayout(False)
        Me.gbRptSettings.ResumeLayout(False)
        Me.gbRptSettings.PerformLayout()
        Me.gbEftSettings.ResumeLayout(False)
        Me.gbEftSettings.PerformLayout()
        Me.tabAPEmail.ResumeLayout(False)
        Me.tabAPEmail.PerformLayout()
        Me.tabPYEmail.ResumeLayout(False)
        Me.tabPYEmail.PerformLayout()
        Me.tabAPTemplate.ResumeLayout(False)
        Me.tabAPTemplate.PerformLayout()
        Me.tabPYTemplate.ResumeLayout(False)
        Me.tabPYTemplate.PerformLayout()
        Me.tabVendorPreNote.ResumeLayout(False)
        Me.tabVendorPreNote.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents tabAPTemplate As System.Windows.Forms.TabPage
    Friend WithEvents tabPYTemplate As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkTestMode As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboEmailContactType As System.Windows.Forms.ComboBox
    Friend WithEvents chkRestrictNonAdminUsers As System.Windows.Forms.CheckBox
    Friend WithEvents tabAPEmail As System.Windows.Forms.TabPage
    Friend WithEvents txtAPFromName As System.Windows.Forms.TextBox
    Friend WithEvents txtAPFromEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdAPSendTestEmail As System.Windows.Forms.Button
    Friend WithEvents cmdSaveSettings As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAPSMTPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtAPSMTPUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtAPSMTPServer As System.Windows.Forms.TextBox
    Friend WithEvents lblSMTPServer As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAPSMTPPort As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lstEmailTemplates_AP As System.Windows.Forms.ListBox
    Friend WithEvents chkSendBCC As System.Windows.Forms.CheckBox
    Friend WithEvents cmdAddTemplate_AP As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteTemplate_AP As System.Windows.Forms.Button
    Friend WithEvents cmdEditTemplate_AP As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteTemplate_PY As System.Windows.Forms.Button
    Friend WithEvents cmdEditTemplate_PY As System.Windows.Forms.Button
    Friend WithEvents cmdAddTemplate_PY As System.Windows.Forms.Button
    Friend WithEvents lstEmailTemplates_PY As System.Windows.Forms.ListBox
    Friend WithEvents tabVendorPreNote As System.Windows.Forms.TabPage
    Friend WithEvents lblVendorPreNote As System.Windows.Forms.Label
    Friend WithEvents cmdVendorPreNote_EditTemplate As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPreNoteVendorQuery As System.Windows.Forms.ComboBox
    Friend WithEvents cmdVendorPreNote_SendEmails As System.Windows.Forms.Button
    Friend WithEvents cmdConvertVendors As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtLicenseKey As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tabPYEmail As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPYSMTPPort As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtPYSMTPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtPYSMTPUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPYSMTPServer As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmdPYSendTestEmail As System.Windows.Forms.Button
    Friend WithEvents txtPYFromName As System.Windows.Forms.TextBox
    Friend WithEvents txtPYFromEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents chkSMTPRequiresAuthAP As System.Windows.Forms.CheckBox
    Friend WithEvents chkSMTPRequiresAuthPY As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfoHeader_EmailSettings As System.Windows.Forms.Label
    Friend WithEvents lblInfoHeader_AP As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tabModule As System.Windows.Forms.TabPage
    Friend WithEvents gbRptSettings As System.Windows.Forms.GroupBox
    Friend WithEvents gbEftSettings As System.Windows.Forms.GroupBox
    Friend WithEvents cboActionType_Employee As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboActionType_Vendor As System.Windows.Forms.ComboBox
    Friend WithEvents lblActionType As System.Windows.Forms.Label
    Friend WithEvents cboPOAction As System.Windows.Forms.ComboBox
    Friend WithEvents lblPOAction As System.Windows.Forms.Label
    Friend WithEvents cbo1099Action As System.Windows.Forms.ComboBox
    Friend WithEvents lbl1099Action As System.Windows.Forms.Label
    Friend WithEvents chkIncludeBankDrafts As System.Windows.Forms.CheckBox
    Friend WithEvents chkExcludeAlreadyNotified As System.Windows.Forms.CheckBox
    Friend WithEvents chkSendSummary As System.Windows.Forms.CheckBox
End Class
