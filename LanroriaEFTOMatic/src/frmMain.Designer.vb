Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabPaymentSearch = New System.Windows.Forms.TabPage
        Me.pnlSearch = New System.Windows.Forms.Panel
        Me.radSearchByDateRange = New System.Windows.Forms.RadioButton
        Me.lblDateRange1 = New System.Windows.Forms.Label
        Me.cboQueriesAPPayments = New System.Windows.Forms.ComboBox
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker
        Me.radSearchByPYQuery = New System.Windows.Forms.RadioButton
        Me.lblDateRange2 = New System.Windows.Forms.Label
        Me.radSearchByAPQuery = New System.Windows.Forms.RadioButton
        Me.dtpTo = New System.Windows.Forms.DateTimePicker
        Me.cboSystemForCheckRange = New System.Windows.Forms.ComboBox
        Me.cboSystemForDateRange = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdSearchPayments = New System.Windows.Forms.Button
        Me.txtEndNum = New System.Windows.Forms.TextBox
        Me.txtStartNum = New System.Windows.Forms.TextBox
        Me.lblCheckNumRange2 = New System.Windows.Forms.Label
        Me.lblCheckNumRange1 = New System.Windows.Forms.Label
        Me.radSearchByNumber = New System.Windows.Forms.RadioButton
        Me.pnlBKGRND_Bank = New System.Windows.Forms.Panel
        Me.cboBanks = New System.Windows.Forms.ComboBox
        Me.lblSelectBank = New System.Windows.Forms.Label
        Me.pnlBKGRND_DateRange = New System.Windows.Forms.Panel
        Me.pnlBKGRND_CheckNum = New System.Windows.Forms.Panel
        Me.pnlBKGRND_Query_AP = New System.Windows.Forms.Panel
        Me.pnlBKGRND_Query_PY = New System.Windows.Forms.Panel
        Me.cboQueriesPayrollPayments = New System.Windows.Forms.ComboBox
        Me.pnlResults = New System.Windows.Forms.Panel
        Me.lnkSearchParams = New System.Windows.Forms.LinkLabel
        Me.grpEmailStatus = New System.Windows.Forms.GroupBox
        Me.lblEmailProgress = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboEmailTemplates = New System.Windows.Forms.ComboBox
        Me.lnkDeselectAllPayments = New System.Windows.Forms.LinkLabel
        Me.lnkSelectAllPayments = New System.Windows.Forms.LinkLabel
        Me.cmdSendNotifications = New System.Windows.Forms.Button
        Me.dgvPayments = New System.Windows.Forms.DataGridView
        Me.colCheckID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colProcess = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colCheckNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPayee = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colContactName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEmail = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tab1099 = New System.Windows.Forms.TabPage
        Me.rdoPurchaseOrders = New System.Windows.Forms.RadioButton
        Me.rdo1099Forms = New System.Windows.Forms.RadioButton
        Me.cbo1099EmailTemplate = New System.Windows.Forms.ComboBox
        Me.lbl1099EmailTemplate = New System.Windows.Forms.Label
        Me.lnkDeselectAllVendors = New System.Windows.Forms.LinkLabel
        Me.lnkSelectAllVendors = New System.Windows.Forms.LinkLabel
        Me.btnSend1099s = New System.Windows.Forms.Button
        Me.lblStatementReports = New System.Windows.Forms.Label
        Me.lblQuery = New System.Windows.Forms.Label
        Me.cboReportFormat = New System.Windows.Forms.ComboBox
        Me.cmdGetQueryResults = New System.Windows.Forms.Button
        Me.cboQueriesRecipients = New System.Windows.Forms.ComboBox
        Me.dgv1099Vendors = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colLastActionDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEmailAddresses = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdSettings = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lnkCyvoRo = New System.Windows.Forms.LinkLabel
        Me.sfdMain = New System.Windows.Forms.SaveFileDialog
        Me.ttpMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.tabPaymentSearch.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        Me.pnlBKGRND_Bank.SuspendLayout()
        Me.pnlBKGRND_Query_PY.SuspendLayout()
        Me.pnlResults.SuspendLayout()
        Me.grpEmailStatus.SuspendLayout()
        CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab1099.SuspendLayout()
        CType(Me.dgv1099Vendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabPaymentSearch)
        Me.TabControl1.Controls.Add(Me.tab1099)
        Me.TabControl1.Location = New System.Drawing.Point(13, 123)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(6, 6)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(564, 363)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 1
        '
        'tabPaymentSearch
        '
        Me.tabPaymentSearch.BackColor = System.Drawing.SystemColors.Window
        Me.tabPaymentSearch.Controls.Add(Me.pnlSearch)
        Me.tabPaymentSearch.Controls.Add(Me.pnlResults)
        Me.tabPaymentSearch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tabPaymentSearch.Location = New System.Drawing.Point(4, 28)
        Me.tabPaymentSearch.Name = "tabPaymentSearch"
        Me.tabPaymentSearch.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPaymentSearch.Size = New System.Drawing.Size(556, 331)
        Me.tabPaymentSearch.TabIndex = 0
        Me.tabPaymentSearch.Text = "Payments"
        Me.tabPaymentSearch.UseVisualStyleBackColor = True
        '
        'pnlSearch
        '
        Me.pnlSearch.Controls.Add(Me.radSearchByDateRange)
        Me.pnlSearch.Controls.Add(Me.lblDateRange1)
        Me.pnlSearch.Controls.Add(Me.cboQueriesAPPayments)
        Me.pnlSearch.Controls.Add(Me.dtpFrom)
        Me.pnlSearch.Controls.Add(Me.radSearchByPYQuery)
        Me.pnlSearch.Controls.Add(Me.lblDateRange2)
        Me.pnlSearch.Controls.Add(Me.radSearchByAPQuery)
        Me.pnlSearch.Controls.Add(Me.dtpTo)
        Me.pnlSearch.Controls.Add(Me.cboSystemForCheckRange)
        Me.pnlSearch.Controls.Add(Me.cboSystemForDateRange)
        Me.pnlSearch.Controls.Add(Me.Label3)
        Me.pnlSearch.Controls.Add(Me.Label2)
        Me.pnlSearch.Controls.Add(Me.cmdSearchPayments)
        Me.pnlSearch.Controls.Add(Me.txtEndNum)
        Me.pnlSearch.Controls.Add(Me.txtStartNum)
        Me.pnlSearch.Controls.Add(Me.lblCheckNumRange2)
        Me.pnlSearch.Controls.Add(Me.lblCheckNumRange1)
        Me.pnlSearch.Controls.Add(Me.radSearchByNumber)
        Me.pnlSearch.Controls.Add(Me.pnlBKGRND_Bank)
        Me.pnlSearch.Controls.Add(Me.pnlBKGRND_DateRange)
        Me.pnlSearch.Controls.Add(Me.pnlBKGRND_CheckNum)
        Me.pnlSearch.Controls.Add(Me.pnlBKGRND_Query_AP)
        Me.pnlSearch.Controls.Add(Me.pnlBKGRND_Query_PY)
        Me.pnlSearch.Location = New System.Drawing.Point(5, 3)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(550, 327)
        Me.pnlSearch.TabIndex = 0
        '
        'radSearchByDateRange
        '
        Me.radSearchByDateRange.AutoSize = True
        Me.radSearchByDateRange.BackColor = System.Drawing.Color.Transparent
        Me.radSearchByDateRange.Checked = True
        Me.radSearchByDateRange.Location = New System.Drawing.Point(43, 64)
        Me.radSearchByDateRange.Name = "radSearchByDateRange"
        Me.radSearchByDateRange.Size = New System.Drawing.Size(74, 17)
        Me.radSearchByDateRange.TabIndex = 40
        Me.radSearchByDateRange.TabStop = True
        Me.radSearchByDateRange.Text = "Search for"
        Me.radSearchByDateRange.UseVisualStyleBackColor = False
        '
        'lblDateRange1
        '
        Me.lblDateRange1.AutoSize = True
        Me.lblDateRange1.BackColor = System.Drawing.Color.Transparent
        Me.lblDateRange1.Location = New System.Drawing.Point(62, 91)
        Me.lblDateRange1.Name = "lblDateRange1"
        Me.lblDateRange1.Size = New System.Drawing.Size(68, 13)
        Me.lblDateRange1.TabIndex = 42
        Me.lblDateRange1.Text = "Starting with:"
        '
        'cboQueriesAPPayments
        '
        Me.cboQueriesAPPayments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQueriesAPPayments.FormattingEnabled = True
        Me.cboQueriesAPPayments.Location = New System.Drawing.Point(65, 196)
        Me.cboQueriesAPPayments.Name = "cboQueriesAPPayments"
        Me.cboQueriesAPPayments.Size = New System.Drawing.Size(350, 21)
        Me.cboQueriesAPPayments.TabIndex = 56
        Me.ttpMain.SetToolTip(Me.cboQueriesAPPayments, "Right click to open query.")
        '
        'dtpFrom
        '
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFrom.Location = New System.Drawing.Point(136, 87)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(95, 20)
        Me.dtpFrom.TabIndex = 43
        '
        'radSearchByPYQuery
        '
        Me.radSearchByPYQuery.AutoSize = True
        Me.radSearchByPYQuery.BackColor = System.Drawing.Color.Transparent
        Me.radSearchByPYQuery.Location = New System.Drawing.Point(42, 231)
        Me.radSearchByPYQuery.Name = "radSearchByPYQuery"
        Me.radSearchByPYQuery.Size = New System.Drawing.Size(166, 17)
        Me.radSearchByPYQuery.TabIndex = 57
        Me.radSearchByPYQuery.Text = "Use a payroll payments query:"
        Me.radSearchByPYQuery.UseVisualStyleBackColor = False
        '
        'lblDateRange2
        '
        Me.lblDateRange2.AutoSize = True
        Me.lblDateRange2.BackColor = System.Drawing.Color.Transparent
        Me.lblDateRange2.Location = New System.Drawing.Point(237, 91)
        Me.lblDateRange2.Name = "lblDateRange2"
        Me.lblDateRange2.Size = New System.Drawing.Size(85, 13)
        Me.lblDateRange2.TabIndex = 44
        Me.lblDateRange2.Text = "and ending with:"
        '
        'radSearchByAPQuery
        '
        Me.radSearchByAPQuery.AutoSize = True
        Me.radSearchByAPQuery.BackColor = System.Drawing.Color.Transparent
        Me.radSearchByAPQuery.Location = New System.Drawing.Point(42, 174)
        Me.radSearchByAPQuery.Name = "radSearchByAPQuery"
        Me.radSearchByAPQuery.Size = New System.Drawing.Size(221, 17)
        Me.radSearchByAPQuery.TabIndex = 55
        Me.radSearchByAPQuery.Text = "Use an accounts payable payment query:"
        Me.radSearchByAPQuery.UseVisualStyleBackColor = False
        '
        'dtpTo
        '
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTo.Location = New System.Drawing.Point(328, 87)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(95, 20)
        Me.dtpTo.TabIndex = 45
        '
        'cboSystemForCheckRange
        '
        Me.cboSystemForCheckRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSystemForCheckRange.FormattingEnabled = True
        Me.cboSystemForCheckRange.Location = New System.Drawing.Point(118, 118)
        Me.cboSystemForCheckRange.Name = "cboSystemForCheckRange"
        Me.cboSystemForCheckRange.Size = New System.Drawing.Size(122, 21)
        Me.cboSystemForCheckRange.TabIndex = 54
        '
        'cboSystemForDateRange
        '
        Me.cboSystemForDateRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSystemForDateRange.FormattingEnabled = True
        Me.cboSystemForDateRange.Location = New System.Drawing.Point(118, 63)
        Me.cboSystemForDateRange.Name = "cboSystemForDateRange"
        Me.cboSystemForDateRange.Size = New System.Drawing.Size(122, 21)
        Me.cboSystemForDateRange.TabIndex = 52
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(246, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 13)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "payments by check/transaction number"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(246, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 13)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = " payments by date range"
        '
        'cmdSearchPayments
        '
        Me.cmdSearchPayments.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSearchPayments.Location = New System.Drawing.Point(379, 291)
        Me.cmdSearchPayments.Name = "cmdSearchPayments"
        Me.cmdSearchPayments.Size = New System.Drawing.Size(140, 23)
        Me.cmdSearchPayments.TabIndex = 50
        Me.cmdSearchPayments.Text = "Show Payments"
        Me.cmdSearchPayments.UseVisualStyleBackColor = False
        '
        'txtEndNum
        '
        Me.txtEndNum.Location = New System.Drawing.Point(328, 142)
        Me.txtEndNum.Name = "txtEndNum"
        Me.txtEndNum.Size = New System.Drawing.Size(95, 20)
        Me.txtEndNum.TabIndex = 49
        '
        'txtStartNum
        '
        Me.txtStartNum.Location = New System.Drawing.Point(136, 142)
        Me.txtStartNum.Name = "txtStartNum"
        Me.txtStartNum.Size = New System.Drawing.Size(95, 20)
        Me.txtStartNum.TabIndex = 48
        '
        'lblCheckNumRange2
        '
        Me.lblCheckNumRange2.AutoSize = True
        Me.lblCheckNumRange2.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckNumRange2.Location = New System.Drawing.Point(237, 145)
        Me.lblCheckNumRange2.Name = "lblCheckNumRange2"
        Me.lblCheckNumRange2.Size = New System.Drawing.Size(85, 13)
        Me.lblCheckNumRange2.TabIndex = 47
        Me.lblCheckNumRange2.Text = "and ending with:"
        '
        'lblCheckNumRange1
        '
        Me.lblCheckNumRange1.AutoSize = True
        Me.lblCheckNumRange1.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckNumRange1.Location = New System.Drawing.Point(62, 145)
        Me.lblCheckNumRange1.Name = "lblCheckNumRange1"
        Me.lblCheckNumRange1.Size = New System.Drawing.Size(68, 13)
        Me.lblCheckNumRange1.TabIndex = 46
        Me.lblCheckNumRange1.Text = "Starting with:"
        '
        'radSearchByNumber
        '
        Me.radSearchByNumber.AutoSize = True
        Me.radSearchByNumber.BackColor = System.Drawing.Color.Transparent
        Me.radSearchByNumber.Location = New System.Drawing.Point(42, 119)
        Me.radSearchByNumber.Name = "radSearchByNumber"
        Me.radSearchByNumber.Size = New System.Drawing.Size(74, 17)
        Me.radSearchByNumber.TabIndex = 41
        Me.radSearchByNumber.Text = "Search for"
        Me.radSearchByNumber.UseVisualStyleBackColor = False
        '
        'pnlBKGRND_Bank
        '
        Me.pnlBKGRND_Bank.BackColor = System.Drawing.Color.Transparent
        Me.pnlBKGRND_Bank.Controls.Add(Me.cboBanks)
        Me.pnlBKGRND_Bank.Controls.Add(Me.lblSelectBank)
        Me.pnlBKGRND_Bank.Location = New System.Drawing.Point(21, 12)
        Me.pnlBKGRND_Bank.Name = "pnlBKGRND_Bank"
        Me.pnlBKGRND_Bank.Size = New System.Drawing.Size(508, 42)
        Me.pnlBKGRND_Bank.TabIndex = 58
        '
        'cboBanks
        '
        Me.cboBanks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBanks.FormattingEnabled = True
        Me.cboBanks.Location = New System.Drawing.Point(142, 12)
        Me.cboBanks.Name = "cboBanks"
        Me.cboBanks.Size = New System.Drawing.Size(263, 21)
        Me.cboBanks.TabIndex = 23
        '
        'lblSelectBank
        '
        Me.lblSelectBank.AutoSize = True
        Me.lblSelectBank.BackColor = System.Drawing.Color.Transparent
        Me.lblSelectBank.Location = New System.Drawing.Point(18, 15)
        Me.lblSelectBank.Name = "lblSelectBank"
        Me.lblSelectBank.Size = New System.Drawing.Size(118, 13)
        Me.lblSelectBank.TabIndex = 22
        Me.lblSelectBank.Text = "Select a bank account:"
        '
        'pnlBKGRND_DateRange
        '
        Me.pnlBKGRND_DateRange.BackColor = System.Drawing.Color.Transparent
        Me.pnlBKGRND_DateRange.Location = New System.Drawing.Point(21, 57)
        Me.pnlBKGRND_DateRange.Name = "pnlBKGRND_DateRange"
        Me.pnlBKGRND_DateRange.Size = New System.Drawing.Size(508, 53)
        Me.pnlBKGRND_DateRange.TabIndex = 59
        '
        'pnlBKGRND_CheckNum
        '
        Me.pnlBKGRND_CheckNum.BackColor = System.Drawing.Color.Transparent
        Me.pnlBKGRND_CheckNum.Location = New System.Drawing.Point(21, 113)
        Me.pnlBKGRND_CheckNum.Name = "pnlBKGRND_CheckNum"
        Me.pnlBKGRND_CheckNum.Size = New System.Drawing.Size(508, 53)
        Me.pnlBKGRND_CheckNum.TabIndex = 60
        '
        'pnlBKGRND_Query_AP
        '
        Me.pnlBKGRND_Query_AP.BackColor = System.Drawing.Color.Transparent
        Me.pnlBKGRND_Query_AP.Location = New System.Drawing.Point(21, 169)
        Me.pnlBKGRND_Query_AP.Name = "pnlBKGRND_Query_AP"
        Me.pnlBKGRND_Query_AP.Size = New System.Drawing.Size(508, 53)
        Me.pnlBKGRND_Query_AP.TabIndex = 61
        '
        'pnlBKGRND_Query_PY
        '
        Me.pnlBKGRND_Query_PY.BackColor = System.Drawing.Color.Transparent
        Me.pnlBKGRND_Query_PY.Controls.Add(Me.cboQueriesPayrollPayments)
        Me.pnlBKGRND_Query_PY.Location = New System.Drawing.Point(21, 225)
        Me.pnlBKGRND_Query_PY.Name = "pnlBKGRND_Query_PY"
        Me.pnlBKGRND_Query_PY.Size = New System.Drawing.Size(508, 53)
        Me.pnlBKGRND_Query_PY.TabIndex = 62
        '
        'cboQueriesPayrollPayments
        '
        Me.cboQueriesPayrollPayments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQueriesPayrollPayments.FormattingEnabled = True
        Me.cboQueriesPayrollPayments.Location = New System.Drawing.Point(44, 25)
        Me.cboQueriesPayrollPayments.Name = "cboQueriesPayrollPayments"
        Me.cboQueriesPayrollPayments.Size = New System.Drawing.Size(350, 21)
        Me.cboQueriesPayrollPayments.TabIndex = 34
        Me.ttpMain.SetToolTip(Me.cboQueriesPayrollPayments, "Right click to open query.")
        '
        'pnlResults
        '
        Me.pnlResults.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlResults.Controls.Add(Me.lnkSearchParams)
        Me.pnlResults.Controls.Add(Me.grpEmailStatus)
        Me.pnlResults.Controls.Add(Me.Label1)
        Me.pnlResults.Controls.Add(Me.cboEmailTemplates)
        Me.pnlResults.Controls.Add(Me.lnkDeselectAllPayments)
        Me.pnlResults.Controls.Add(Me.lnkSelectAllPayments)
        Me.pnlResults.Controls.Add(Me.cmdSendNotifications)
        Me.pnlResults.Controls.Add(Me.dgvPayments)
        Me.pnlResults.Location = New System.Drawing.Point(4, 5)
        Me.pnlResults.Name = "pnlResults"
        Me.pnlResults.Size = New System.Drawing.Size(550, 324)
        Me.pnlResults.TabIndex = 1
        '
        'lnkSearchParams
        '
        Me.lnkSearchParams.AutoSize = True
        Me.lnkSearchParams.Location = New System.Drawing.Point(444, 3)
        Me.lnkSearchParams.Name = "lnkSearchParams"
        Me.lnkSearchParams.Size = New System.Drawing.Size(97, 13)
        Me.lnkSearchParams.TabIndex = 41
        Me.lnkSearchParams.TabStop = True
        Me.lnkSearchParams.Text = "Search Parameters"
        '
        'grpEmailStatus
        '
        Me.grpEmailStatus.Controls.Add(Me.lblEmailProgress)
        Me.grpEmailStatus.Controls.Add(Me.ProgressBar1)
        Me.grpEmailStatus.Location = New System.Drawing.Point(61, 96)
        Me.grpEmailStatus.Name = "grpEmailStatus"
        Me.grpEmailStatus.Size = New System.Drawing.Size(409, 116)
        Me.grpEmailStatus.TabIndex = 40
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
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(141, 297)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Email Template:"
        '
        'cboEmailTemplates
        '
        Me.cboEmailTemplates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboEmailTemplates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmailTemplates.FormattingEnabled = True
        Me.cboEmailTemplates.Location = New System.Drawing.Point(227, 294)
        Me.cboEmailTemplates.Name = "cboEmailTemplates"
        Me.cboEmailTemplates.Size = New System.Drawing.Size(142, 21)
        Me.cboEmailTemplates.TabIndex = 38
        '
        'lnkDeselectAllPayments
        '
        Me.lnkDeselectAllPayments.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkDeselectAllPayments.AutoSize = True
        Me.lnkDeselectAllPayments.Location = New System.Drawing.Point(69, 297)
        Me.lnkDeselectAllPayments.Name = "lnkDeselectAllPayments"
        Me.lnkDeselectAllPayments.Size = New System.Drawing.Size(63, 13)
        Me.lnkDeselectAllPayments.TabIndex = 37
        Me.lnkDeselectAllPayments.TabStop = True
        Me.lnkDeselectAllPayments.Text = "Deselect All"
        '
        'lnkSelectAllPayments
        '
        Me.lnkSelectAllPayments.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkSelectAllPayments.AutoSize = True
        Me.lnkSelectAllPayments.Location = New System.Drawing.Point(12, 297)
        Me.lnkSelectAllPayments.Name = "lnkSelectAllPayments"
        Me.lnkSelectAllPayments.Size = New System.Drawing.Size(51, 13)
        Me.lnkSelectAllPayments.TabIndex = 36
        Me.lnkSelectAllPayments.TabStop = True
        Me.lnkSelectAllPayments.Text = "Select All"
        '
        'cmdSendNotifications
        '
        Me.cmdSendNotifications.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSendNotifications.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSendNotifications.Location = New System.Drawing.Point(388, 293)
        Me.cmdSendNotifications.Name = "cmdSendNotifications"
        Me.cmdSendNotifications.Size = New System.Drawing.Size(138, 23)
        Me.cmdSendNotifications.TabIndex = 35
        Me.cmdSendNotifications.Text = "Send Notifications"
        Me.cmdSendNotifications.UseVisualStyleBackColor = False
        '
        'dgvPayments
        '
        Me.dgvPayments.AllowUserToAddRows = False
        Me.dgvPayments.AllowUserToDeleteRows = False
        Me.dgvPayments.AllowUserToResizeRows = False
        Me.dgvPayments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPayments.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPayments.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvPayments.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCheckID, Me.colProcess, Me.colCheckNum, Me.colDate, Me.colAmount, Me.colPayee, Me.colContactName, Me.colEmail})
        Me.dgvPayments.Location = New System.Drawing.Point(12, 22)
        Me.dgvPayments.MultiSelect = False
        Me.dgvPayments.Name = "dgvPayments"
        Me.dgvPayments.RowHeadersVisible = False
        Me.dgvPayments.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPayments.Size = New System.Drawing.Size(527, 261)
        Me.dgvPayments.TabIndex = 34
        '
        'colCheckID
        '
        Me.colCheckID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colCheckID.DataPropertyName = "ID"
        Me.colCheckID.Frozen = True
        Me.colCheckID.HeaderText = "Check ID"
        Me.colCheckID.Name = "colCheckID"
        Me.colCheckID.ReadOnly = True
        Me.colCheckID.Visible = False
        Me.colCheckID.Width = 20
        '
        'colProcess
        '
        Me.colProcess.Frozen = True
        Me.colProcess.HeaderText = ""
        Me.colProcess.Name = "colProcess"
        '
        'colCheckNum
        '
        Me.colCheckNum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colCheckNum.DataPropertyName = "CheckNumber"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colCheckNum.DefaultCellStyle = DataGridViewCellStyle2
        Me.colCheckNum.HeaderText = "Check #"
        Me.colCheckNum.Name = "colCheckNum"
        Me.colCheckNum.ReadOnly = True
        Me.colCheckNum.Width = 60
        '
        'colDate
        '
        Me.colDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colDate.DataPropertyName = "CheckDate"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colDate.DefaultCellStyle = DataGridViewCellStyle3
        Me.colDate.HeaderText = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.ReadOnly = True
        Me.colDate.Width = 70
        '
        'colAmount
        '
        Me.colAmount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colAmount.DataPropertyName = "Amount"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.colAmount.DefaultCellStyle = DataGridViewCellStyle4
        Me.colAmount.HeaderText = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.ReadOnly = True
        Me.colAmount.Width = 60
        '
        'colPayee
        '
        Me.colPayee.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colPayee.DataPropertyName = "PayeeName"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colPayee.DefaultCellStyle = DataGridViewCellStyle5
        Me.colPayee.HeaderText = "Payee"
        Me.colPayee.Name = "colPayee"
        Me.colPayee.ReadOnly = True
        Me.colPayee.Width = 140
        '
        'colContactName
        '
        Me.colContactName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colContactName.DataPropertyName = "ContactName"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colContactName.DefaultCellStyle = DataGridViewCellStyle6
        Me.colContactName.HeaderText = "Contact"
        Me.colContactName.Name = "colContactName"
        Me.colContactName.ReadOnly = True
        '
        'colEmail
        '
        Me.colEmail.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colEmail.DataPropertyName = "ContactEmail"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colEmail.DefaultCellStyle = DataGridViewCellStyle7
        Me.colEmail.HeaderText = "Email"
        Me.colEmail.MinimumWidth = 120
        Me.colEmail.Name = "colEmail"
        Me.colEmail.ReadOnly = True
        '
        'tab1099
        '
        Me.tab1099.BackColor = System.Drawing.SystemColors.Window
        Me.tab1099.Controls.Add(Me.rdoPurchaseOrders)
        Me.tab1099.Controls.Add(Me.rdo1099Forms)
        Me.tab1099.Controls.Add(Me.cbo1099EmailTemplate)
        Me.tab1099.Controls.Add(Me.lbl1099EmailTemplate)
        Me.tab1099.Controls.Add(Me.lnkDeselectAllVendors)
        Me.tab1099.Controls.Add(Me.lnkSelectAllVendors)
        Me.tab1099.Controls.Add(Me.btnSend1099s)
        Me.tab1099.Controls.Add(Me.lblStatementReports)
        Me.tab1099.Controls.Add(Me.lblQuery)
        Me.tab1099.Controls.Add(Me.cboReportFormat)
        Me.tab1099.Controls.Add(Me.cmdGetQueryResults)
        Me.tab1099.Controls.Add(Me.cboQueriesRecipients)
        Me.tab1099.Controls.Add(Me.dgv1099Vendors)
        Me.tab1099.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tab1099.Location = New System.Drawing.Point(4, 28)
        Me.tab1099.Name = "tab1099"
        Me.tab1099.Padding = New System.Windows.Forms.Padding(3)
        Me.tab1099.Size = New System.Drawing.Size(556, 331)
        Me.tab1099.TabIndex = 3
        Me.tab1099.Text = "Forms"
        Me.tab1099.UseVisualStyleBackColor = True
        '
        'rdoPurchaseOrders
        '
        Me.rdoPurchaseOrders.AutoSize = True
        Me.rdoPurchaseOrders.Location = New System.Drawing.Point(213, 11)
        Me.rdoPurchaseOrders.Name = "rdoPurchaseOrders"
        Me.rdoPurchaseOrders.Size = New System.Drawing.Size(104, 17)
        Me.rdoPurchaseOrders.TabIndex = 68
        Me.rdoPurchaseOrders.Text = "Purchase Orders"
        Me.rdoPurchaseOrders.UseVisualStyleBackColor = True
        '
        'rdo1099Forms
        '
        Me.rdo1099Forms.AutoSize = True
        Me.rdo1099Forms.Checked = True
        Me.rdo1099Forms.Location = New System.Drawing.Point(108, 11)
        Me.rdo1099Forms.Name = "rdo1099Forms"
        Me.rdo1099Forms.Size = New System.Drawing.Size(80, 17)
        Me.rdo1099Forms.TabIndex = 67
        Me.rdo1099Forms.TabStop = True
        Me.rdo1099Forms.Text = "1099 Forms"
        Me.rdo1099Forms.UseVisualStyleBackColor = True
        '
        'cbo1099EmailTemplate
        '
        Me.cbo1099EmailTemplate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbo1099EmailTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo1099EmailTemplate.FormattingEnabled = True
        Me.cbo1099EmailTemplate.Location = New System.Drawing.Point(295, 299)
        Me.cbo1099EmailTemplate.Name = "cbo1099EmailTemplate"
        Me.cbo1099EmailTemplate.Size = New System.Drawing.Size(173, 21)
        Me.cbo1099EmailTemplate.TabIndex = 66
        '
        'lbl1099EmailTemplate
        '
        Me.lbl1099EmailTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl1099EmailTemplate.AutoSize = True
        Me.lbl1099EmailTemplate.Location = New System.Drawing.Point(208, 302)
        Me.lbl1099EmailTemplate.Name = "lbl1099EmailTemplate"
        Me.lbl1099EmailTemplate.Size = New System.Drawing.Size(82, 13)
        Me.lbl1099EmailTemplate.TabIndex = 65
        Me.lbl1099EmailTemplate.Text = "Email Template:"
        '
        'lnkDeselectAllVendors
        '
        Me.lnkDeselectAllVendors.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkDeselectAllVendors.AutoSize = True
        Me.lnkDeselectAllVendors.Location = New System.Drawing.Point(69, 304)
        Me.lnkDeselectAllVendors.Name = "lnkDeselectAllVendors"
        Me.lnkDeselectAllVendors.Size = New System.Drawing.Size(63, 13)
        Me.lnkDeselectAllVendors.TabIndex = 64
        Me.lnkDeselectAllVendors.TabStop = True
        Me.lnkDeselectAllVendors.Text = "Deselect All"
        '
        'lnkSelectAllVendors
        '
        Me.lnkSelectAllVendors.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkSelectAllVendors.AutoSize = True
        Me.lnkSelectAllVendors.Location = New System.Drawing.Point(11, 303)
        Me.lnkSelectAllVendors.Name = "lnkSelectAllVendors"
        Me.lnkSelectAllVendors.Size = New System.Drawing.Size(51, 13)
        Me.lnkSelectAllVendors.TabIndex = 63
        Me.lnkSelectAllVendors.TabStop = True
        Me.lnkSelectAllVendors.Text = "Select All"
        '
        'btnSend1099s
        '
        Me.btnSend1099s.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend1099s.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSend1099s.Location = New System.Drawing.Point(473, 298)
        Me.btnSend1099s.Name = "btnSend1099s"
        Me.btnSend1099s.Size = New System.Drawing.Size(75, 23)
        Me.btnSend1099s.TabIndex = 62
        Me.btnSend1099s.Text = "Send Forms"
        Me.btnSend1099s.UseVisualStyleBackColor = False
        '
        'lblStatementReports
        '
        Me.lblStatementReports.AutoSize = True
        Me.lblStatementReports.Location = New System.Drawing.Point(24, 66)
        Me.lblStatementReports.Name = "lblStatementReports"
        Me.lblStatementReports.Size = New System.Drawing.Size(74, 13)
        Me.lblStatementReports.TabIndex = 60
        Me.lblStatementReports.Text = "Report format:"
        '
        'lblQuery
        '
        Me.lblQuery.AutoSize = True
        Me.lblQuery.Location = New System.Drawing.Point(14, 39)
        Me.lblQuery.Name = "lblQuery"
        Me.lblQuery.Size = New System.Drawing.Size(84, 13)
        Me.lblQuery.TabIndex = 59
        Me.lblQuery.Text = "Recipient query:"
        '
        'cboReportFormat
        '
        Me.cboReportFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReportFormat.Enabled = False
        Me.cboReportFormat.FormattingEnabled = True
        Me.cboReportFormat.Location = New System.Drawing.Point(104, 62)
        Me.cboReportFormat.Name = "cboReportFormat"
        Me.cboReportFormat.Size = New System.Drawing.Size(351, 21)
        Me.cboReportFormat.TabIndex = 57
        Me.ttpMain.SetToolTip(Me.cboReportFormat, "Right click to open report parameters form.")
        '
        'cmdGetQueryResults
        '
        Me.cmdGetQueryResults.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdGetQueryResults.Location = New System.Drawing.Point(461, 61)
        Me.cmdGetQueryResults.Name = "cmdGetQueryResults"
        Me.cmdGetQueryResults.Size = New System.Drawing.Size(87, 23)
        Me.cmdGetQueryResults.TabIndex = 58
        Me.cmdGetQueryResults.Text = "Show &Results"
        Me.cmdGetQueryResults.UseVisualStyleBackColor = False
        '
        'cboQueriesRecipients
        '
        Me.cboQueriesRecipients.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQueriesRecipients.FormattingEnabled = True
        Me.cboQueriesRecipients.Location = New System.Drawing.Point(104, 35)
        Me.cboQueriesRecipients.Name = "cboQueriesRecipients"
        Me.cboQueriesRecipients.Size = New System.Drawing.Size(351, 21)
        Me.cboQueriesRecipients.TabIndex = 56
        Me.ttpMain.SetToolTip(Me.cboQueriesRecipients, "Right click to open selected query.")
        '
        'dgv1099Vendors
        '
        Me.dgv1099Vendors.AllowUserToAddRows = False
        Me.dgv1099Vendors.AllowUserToDeleteRows = False
        Me.dgv1099Vendors.AllowUserToResizeRows = False
        Me.dgv1099Vendors.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv1099Vendors.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv1099Vendors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.colName, Me.colLastActionDate, Me.colEmailAddresses})
        Me.dgv1099Vendors.Location = New System.Drawing.Point(1, 93)
        Me.dgv1099Vendors.MultiSelect = False
        Me.dgv1099Vendors.Name = "dgv1099Vendors"
        Me.dgv1099Vendors.RowHeadersVisible = False
        Me.dgv1099Vendors.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv1099Vendors.Size = New System.Drawing.Size(553, 195)
        Me.dgv1099Vendors.TabIndex = 55
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.FillWeight = 10.0!
        Me.DataGridViewCheckBoxColumn1.HeaderText = ""
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'colName
        '
        Me.colName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colName.DataPropertyName = "VendorName"
        Me.colName.HeaderText = "Vendor Name"
        Me.colName.Name = "colName"
        Me.colName.ReadOnly = True
        '
        'colLastActionDate
        '
        Me.colLastActionDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colLastActionDate.DataPropertyName = "PrimaryContact"
        Me.colLastActionDate.HeaderText = "Primary Contact"
        Me.colLastActionDate.Name = "colLastActionDate"
        Me.colLastActionDate.ReadOnly = True
        '
        'colEmailAddresses
        '
        Me.colEmailAddresses.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colEmailAddresses.DataPropertyName = "EmailAddresses"
        Me.colEmailAddresses.FillWeight = 150.0!
        Me.colEmailAddresses.HeaderText = "Email Addresses"
        Me.colEmailAddresses.Name = "colEmailAddresses"
        Me.colEmailAddresses.ReadOnly = True
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdClose.Location = New System.Drawing.Point(487, 497)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(62, 23)
        Me.cmdClose.TabIndex = 27
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdSettings
        '
        Me.cmdSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSettings.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSettings.Location = New System.Drawing.Point(411, 497)
        Me.cmdSettings.Name = "cmdSettings"
        Me.cmdSettings.Size = New System.Drawing.Size(70, 23)
        Me.cmdSettings.TabIndex = 28
        Me.cmdSettings.Text = "Settings"
        Me.cmdSettings.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.Lanroria.EFTOMatic.My.Resources.Resources.EFT_New_2011
        Me.PictureBox1.Location = New System.Drawing.Point(14, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(342, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Location = New System.Drawing.Point(12, 112)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(565, 2)
        Me.Panel1.TabIndex = 30
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(492, 89)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(75, 13)
        Me.lblVersion.TabIndex = 31
        Me.lblVersion.Text = "Version: X.X.X"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lnkCyvoRo
        '
        Me.lnkCyvoRo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkCyvoRo.AutoSize = True
        Me.lnkCyvoRo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCyvoRo.Location = New System.Drawing.Point(63, 498)
        Me.lnkCyvoRo.Name = "lnkCyvoRo"
        Me.lnkCyvoRo.Size = New System.Drawing.Size(179, 16)
        Me.lnkCyvoRo.TabIndex = 32
        Me.lnkCyvoRo.TabStop = True
        Me.lnkCyvoRo.Text = "www.paymentnotify.example"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(590, 525)
        Me.Controls.Add(Me.lnkCyvoRo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.cmdSettings)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EFT-LanroRia"
        Me.TabControl1.ResumeLayout(False)
        Me.tabPaymentSearch.ResumeLayout(False)
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        Me.pnlBKGRND_Bank.ResumeLayout(False)
        Me.pnlBKGRND_Bank.PerformLayout()
        Me.pnlBKGRND_Query_PY.ResumeLayout(False)
        Me.pnlResults.ResumeLayout(False)
        Me.pnlResults.PerformLayout()
        Me.grpEmailStatus.ResumeLayout(False)
        Me.grpEmailStatus.PerformLayout()
        CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab1099.ResumeLayout(False)
        Me.tab1099.PerformLayout()
        CType(Me.dgv1099Vendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
