' Sets up the main form: on load it checks the license, fills the bank, system, query and report
' lists with their most recently used selections preselected, and builds the grids and context
' menus. It also provides the digit-only filters for the check number boxes and the Close and
' Settings buttons. mbLoading is True for the whole load sequence. cmdClose shuts down and
' releases the shared cEFTCommon objects and moPY before the form closes.
Imports System.Linq
Imports Microsoft.VisualBasic.FileIO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Variables"

    Private WithEvents moDGVMenu As ContextMenuStrip
    Private WithEvents moCBOQueriesMenu As ContextMenuStrip
    Private WithEvents modgvVendorMenu As ContextMenuStrip
    Private WithEvents moCBOFormatMenu As ContextMenuStrip

#End Region
#Region "Form Loading"
    ''' <summary>
    ''' The steps run in a fixed order: settings are loaded before ValLic reads
    ''' cEFTSettings.LicString, and each list is filled before LoadMRUs runs. An exception at any
    ''' step skips all remaining steps, including clearing mbLoading, and only shows a message box.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim liMRUID As Integer
        Dim liValResult As Integer
        Dim lsDBname As String

        Try
            TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
            mbLoading = True
            With FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
                lblVersion.Text = "Version: " & .FileMajorPart & "." & .FileMinorPart & "." & .FileBuildPart
            End With

            liMRUID = Integer.MinValue


            'Load the current settings
            cEFTCommon.LoadSettings(False)
            ' ValLic may overwrite both values; if liValResult is still -1 after a successful
            ' check, no evaluation message appears.
            liValResult = -1
            lsDBname = ""
            If Not cEFTCommon.ValLic(cEFTSettings.LicString, liValResult, lsDBname) Then
                cmdSearchPayments.Enabled = False
                cmdSendNotifications.Enabled = False
                MsgBox("This evaluation software license has expired or the authorization key is incorrect for this database ('" & lsDBname & "'). You will not be able to search for payments or send notifications." & vbNewLine & vbNewLine & "Please enter your activation code in settings or contact Fabrikam Labs to purchase a license.", MsgBoxStyle.Exclamation, "Activation Required")
            ElseIf liValResult > -1 Then
                MsgBox("This evaluation license will expire in " & liValResult.ToString & " days.", MsgBoxStyle.Information, "Evaluation Version")
            End If
            SetEnabledControls()

            SetCodeTableValues()

            'Load EFT Banks
            liMRUID = IIf(My.Settings.MRU_BankID > 0, My.Settings.MRU_BankID, Integer.MinValue)
            ' A stored bank ID of 0 or less has been turned into Integer.MinValue above, so no
            ' stored bank is passed as the one to preselect.
            cEFTCommonUI.LoadListControlWithFEBanks(cboBanks, liMRUID, False)

            cEFTCommonUI.LoadListControlWithFESystems(cboSystemForDateRange, My.Settings.MRU_System)
            cEFTCommonUI.LoadListControlWithFESystems(cboSystemForCheckRange, My.Settings.MRU_System)

            'Load EFT Queries
            liMRUID = IIf(My.Settings.MRU_APQueryID > 0, My.Settings.MRU_APQueryID, Integer.MinValue)
            cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesAPPayments, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APPAYMENT, liMRUID, False)
            ' liMRUID keeps the payroll MRU query ID until the payroll query list is filled below,
            ' so the steps in between must not reassign it.
            liMRUID = IIf(My.Settings.MRU_PYQueryID > 0, My.Settings.MRU_PYQueryID, Integer.MinValue)

            moCBOQueriesMenu = New ContextMenuStrip
            moCBOQueriesMenu.Items.Add("Open Query").Name = "mnuOpenQuery"

            ' The grid column bound to colLastActionDate is shown under the heading "Primary
            ' Contact".
            dgv1099Vendors.Columns(colLastActionDate.Index).HeaderText = "Primary Contact"
            dgv1099Vendors.DataSource = Nothing

            'Load the report selections
            cboReportFormat.Enabled = True
            miReportType = 0
            cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesRecipients, EEltelixSystems.bbEltelix_AP_System, bbQueryTypes.QTYPE_APVENDORS, Integer.MinValue, False)
            LoadListControlWithReports(cboReportFormat, Ebbrep_ReportTypes.gartadex_AP_1099Forms, "", True)
            moCBOFormatMenu = New ContextMenuStrip
            moCBOFormatMenu.Items.Add("View Report Parameters").Name = "mnuViewParameters"
            ' The report format list is enabled only while LoadListControlWithReports fills it
            ' with the 1099 form reports, and stays disabled afterwards.
            cboReportFormat.Enabled = False

            cEFTCommonUI.LoadListControlWithFEQueries(cboQueriesPayrollPayments, EEltelixSystems.bbEltelix_PY_System, bbQueryTypes.QTYPE_PY7PAYMENT, liMRUID, False)
            LoadMRUs()
            InitializeCheckGrid()
            InitializeVendorGrid()

            ' If the EULA is declined, Close is called, but the rest of the handler still runs and
            ' clears mbLoading.
            If Not EULAAccepted() Then
                Me.Close()
            End If
            mbLoading = False
        Catch ex As Exception
            MsgBox("Error loading form: '" & ex.GetBaseException.Message & "'.", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub
#End Region
#Region "Queries"
    Private Sub cmdQueryPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveMRUs()
    End Sub
#End Region
#Region " Text Box Handlers "
    ''' <summary>
    ''' Setting KeyChar to Chr(0) cancels the keystroke, so only digits and Backspace reach the box.
    ''' </summary>
    Private Sub txtStartNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStartNum.KeyPress
        Select Case e.KeyChar
            Case "0" To "9" ' Digits are always okay
            Case vbBack ' Back Space is okay
            Case Else ' Reject all other characters
                e.KeyChar = Chr(0)
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same digit and Backspace rule as txtStartNum.
    ''' </summary>
    Private Sub txtEndNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEndNum.KeyPress
        Select Case e.KeyChar
            Case "0" To "9" ' Digits are always okay
            Case vbBack ' Back Space is okay
            Case Else ' Reject all other characters
                e.KeyChar = Chr(0)
        End Select
    End Sub
#End Region
    ''' <summary>
    ''' Each object that exists is shut down, handed to CloseFEObject and then set to Nothing. moGL
    ''' is only cleared, without a CloseDown call. moSC is cleared on the form and in cEFTCommon, so
    ''' both references end up as Nothing.
    ''' </summary>
    Private Sub cmdClose_Click(sender As System.Object, e As System.EventArgs) Handles cmdClose.Click
        If Not cEFTCommon.Bank Is Nothing Then
            cEFTCommon.Bank.CloseDown()
            cEFTCommon.CloseFEObject(cEFTCommon.Bank)
            cEFTCommon.Bank = Nothing
        End If

        If Not moPY Is Nothing Then
            moPY.CloseDown()
            cEFTCommon.CloseFEObject(moPY)
            moPY = Nothing
        End If

        cEFTCommon.moGL = Nothing

        If Not cEFTCommon.moCC Is Nothing Then
            cEFTCommon.moCC.CloseDown()
            cEFTCommon.CloseFEObject(cEFTCommon.moCC)
            cEFTCommon.moCC = Nothing
        End If

        moSC = Nothing
        cEFTCommon.moSC = moSC
        Me.Close()

    End Sub
    ''' <summary>
    ''' When settings are restricted to supervisors and the user lacks that right, the dialog never
    ''' opens and any pending tab request is dropped. Otherwise a miTabToSelect above 0 preselects
    ''' that tab. Code tables reload only when the user presses OK, but the email template list
    ''' reloads for the current system whatever the result. miTabToSelect is reset so the next
    ''' opening starts on the first tab.
    ''' </summary>
    Private Sub cmdSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSettings.Click
        If cEFTSettings.RestrictNonAdminUsers Then
            If Not moSC.Security.HasSupervisorRights Then
                MsgBox("Settings are currently only accessible to users with supervisor rights.", MsgBoxStyle.Critical, "Access Restriction")
                miTabToSelect = 0
                Exit Sub
            End If
        End If
        Dim frmOpts As frmConfig

        frmOpts = New frmConfig

        If miTabToSelect > 0 Then
            frmOpts.TabControl1.SelectTab(miTabToSelect)
        End If

        If frmOpts.ShowDialog = Windows.Forms.DialogResult.OK Then
            SetCodeTableValues()
        End If
        frmOpts.Dispose()
        frmOpts = Nothing

        LoadEmailTemplateList(cEFTCommon.meCurrentFESystem)

        miTabToSelect = 0
    End Sub
End Class
