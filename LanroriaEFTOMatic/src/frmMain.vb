' Declares the designer-managed half of the main form. It holds the controls for picking a bank
' and searching payments by date range, check number range or a saved query, plus state the form's
' other code shares: a session context, the grid cell under a right-click menu and three grid cell
' styles. Dispose releases the designer's component container before handing off to the base form.
Option Strict On
Option Explicit On


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on an explicit Dispose call, not when disposing is
            ' False; Finally makes sure the base form is disposed even if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboSystemForCheckRange As System.Windows.Forms.ComboBox
    Friend WithEvents cboSystemForDateRange As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdSearchPayments As System.Windows.Forms.Button
    Friend WithEvents txtEndNum As System.Windows.Forms.TextBox
    Friend WithEvents txtStartNum As System.Windows.Forms.TextBox
    Friend WithEvents lblCheckNumRange2 As System.Windows.Forms.Label
    Friend WithEvents lblCheckNumRange1 As System.Windows.Forms.Label
    Friend WithEvents radSearchByNumber As System.Windows.Forms.RadioButton
    Friend WithEvents pnlBKGRND_Bank As System.Windows.Forms.Panel
    Friend WithEvents cboBanks As System.Windows.Forms.ComboBox
    Friend WithEvents lblSelectBank As System.Windows.Forms.Label
    Friend WithEvents pnlBKGRND_DateRange As System.Windows.Forms.Panel
    Friend WithEvents pnlBKGRND_CheckNum As System.Windows.Forms.Panel
    Friend WithEvents pnlBKGRND_Query_AP As System.Windows.Forms.Panel
    Friend WithEvents pnlBKGRND_Query_PY As System.Windows.Forms.Panel
    Friend WithEvents cboQueriesPayrollPayments As System.Windows.Forms.ComboBox
    Friend WithEvents lnkSearchParams As System.Windows.Forms.LinkLabel

    'Members
    Private moSC As IBBSessionContext

#Region " Most Recently Used - Payment search types and queries "
    ''' <summary>
    ''' Keys naming the four search kinds, so the most recently used kind can be recorded and
    ''' restored.
    ''' </summary>
    Private Const MRU_SearchType_DATE_RANGE As String = "DATE_RANGE"
    Private Const MRU_SearchType_Check_Num As String = "CHECK_NUM"
    Private Const MRU_SearchType_Query_AP As String = "QUERY_AP"
    Private Const MRU_SearchType_Query_PY As String = "QUERY_PY"
#End Region

#Region " Email template message headers "
    ''' <summary>
    ''' The degree signs set this header apart from ordinary email template text.
    ''' </summary>
    Private Const NOTICE_SENT As String = "°°°NOTICE SENT°°°"
#End Region

#Region " Right-click menus "
    ''' <summary>
    ''' Holds the cell a right-click menu was opened on, so menu actions know which row to act on.
    ''' </summary>
    Private moCurrentGridCell As DataGridViewCell

#End Region

    ''' <summary>
    ''' Three distinct styles, named for normal, already-sent and no-email grid cells.
    ''' </summary>
    Private moDGVNormalCellStyle As DataGridViewCellStyle
    Private moDGVAlreadySentCellStyle As DataGridViewCellStyle
    Private moDGVNoEmailCellStyle As DataGridViewCellStyle

    Const LICENSE_EXPIRED As String = "This evaluation version of EFT-LanroRia has expired. Please contact LanroRia Software to purchase a full license."
    ''' <summary>
    ''' The {0} placeholder takes the number of days left, for example 5 gives "will expire in 5
    ''' days".
    ''' </summary>
    Const LICENSE_EXP_WARN As String = "This evaluation version of EFT-LanroRia will expire in {0} days. Please contact LanroRia Software to purchase a full license."

    Private moPY As NORLETEC.IBBPY

End Class
