' Lets a host application load the EFT tools as a COM-visible plugin and open the main form. The
' host calls OnInit first, which stores its session context in the shared moSC field. Reading the
' URL property then shows frmMain with that context. OnClosedown releases the context. The header
' properties return fixed constants for the host to display, with optional diagnostic message
' boxes. The context is shared across instances, so the last OnInit or OnClosedown decides what
' every reader of moSC sees.
Imports System.Runtime.InteropServices
<Guid("B8F4B450-2234-4abf-A717-87468A363003"), ProgId("EFTOMatic.cEFTPlugin"), ComVisible(True)> _
Public Class cEFTPlugin
  Implements IBBHostedPlugin
  Implements IBBHeaderInfo
  Implements IBBHeaderInfoEX

  Public Const MSGBOXCAPTION As String = "EFT-LanroRia"

  'Category/Name. Saved to the registry.
  Private Const PLUGIN_NAME As String = "EFT-LanroRia™"

  'Description
  Private Const PLUGIN_DESCRIPTION As String = "Tools to manage your EFT Process and email AP reports"

  'Grouping - Used under header info
  Private Const PLUGIN_GROUP As String = ""

  'Used for caption but can differ if required
  Private Const HEADER_CAPTION As String = "EFT-LanroRia™"

  'Whatever resource you want to show, where applicable
  Private Const SHELL_IMAGE_RESOURCE As String = ""

  Private Const SHELL_HTML_RESOURCE As String = ""

  'Prog ID
  Private Const PROG_ID As String = "EFTOMatic.cEFTPlugin"

  ''' <summary>
  ''' Shared, so every instance and any code reading cEFTPlugin.moSC sees the one context set by the
  ''' latest OnInit; it is Nothing before OnInit, after a failed cast and after OnClosedown.
  ''' </summary>
  Public Shared moSC As IBBSessionContext

  Dim msPath As String


  ''' <summary>
  ''' Gates the diagnostic message boxes in the header properties; it starts False and nothing in
  ''' this class sets it.
  ''' </summary>
  Dim mbInDebugMode As Boolean = False
  Public Sub OnClosedown() Implements IBBHostedPlugin.OnClosedown
    ' The context is handed to CloseFEObject before the shared field is cleared; swapping the two
    ' lines would pass Nothing.
    cEFTCommon.CloseFEObject(moSC)
    moSC = Nothing
  End Sub

  Public Sub OnInit(ByVal oApp As IBBHostedApp) Implements IBBHostedPlugin.OnInit
    Dim oEx As Exception
    ' TryCast yields Nothing rather than throwing when the context is not an IBBSessionContext, so
    ' the catch only reports failures reading oApp.System.
    Try
      ' Session Context.
      moSC = TryCast(oApp.System.SessionContext, IBBSessionContext)

    Catch oEx
      MsgBox("Error initializing plugin: '" & oEx.GetBaseException.Message & "'. [OnInit]", MsgBoxStyle.Exclamation, "Initizialization Error")

    End Try
  End Sub
  Public Sub OnLoad(ByVal oDoc As Object) Implements IBBHostedPlugin.OnLoad
  End Sub

  Public Sub OnQueryUnload(ByRef bCancel As Boolean, ByVal bHostIsUnloading As Boolean) Implements IBBHostedPlugin.OnQueryUnload

  End Sub

  ''' <summary>
  ''' Each read shows a message box before returning the constant, so every host query for the
  ''' ProgID interrupts the user.
  ''' </summary>
  ReadOnly Property ProgID() As String Implements IBBHostedPlugin.ProgID
    Get
      Dim sAssemblyVersion As String = ""
      MsgBox("In ProgID - EFTOMatic.cEFTPlugin")
      Return (PROG_ID)
    End Get
  End Property
  ''' <summary>
  ''' Reading URL is what opens the plugin's window: each read creates and shows a new frmMain, then
  ''' returns an empty string.
  ''' </summary>
  ReadOnly Property URL() As String Implements IBBHostedPlugin.URL
    Get
      LaunchApp()
      Return ""
    End Get
  End Property
  ''' <summary>
  ''' frmMain is given the shared context before Show, so this depends on OnInit having run; errors
  ''' are shown in a message box instead of reaching the host.
  ''' </summary>
  Private Sub LaunchApp()
    Dim oEx As Exception
    Dim oMain As frmMain
    Try
      oMain = New frmMain
      oMain.Init(moSC)
      oMain.Show()
      oMain = Nothing
      
    Catch oEx
      MsgBox("Error loading plugin: '" & oEx.GetBaseException.Message & "'. [OnLoad]", MsgBoxStyle.Exclamation, "Initizialization Error")

    End Try

  End Sub

  ReadOnly Property Caption() As String Implements IBBHeaderInfo.Caption
    Get
      If mbInDebugMode Then MsgBox("IBBHeaderInfo.Caption: '" & HEADER_CAPTION & "'")
      Return HEADER_CAPTION
    End Get
  End Property

  ReadOnly Property Description() As String Implements IBBHeaderInfo.Description
    Get
      If mbInDebugMode Then MsgBox("IBBHeaderInfo.Description: '" & PLUGIN_DESCRIPTION & "'")
      Return PLUGIN_DESCRIPTION
    End Get
  End Property

  ReadOnly Property Group() As String Implements IBBHeaderInfo.Group
    Get
      If mbInDebugMode Then MsgBox("IBBHeaderInfo.Group: '" & PLUGIN_GROUP & "'")
      Return PLUGIN_GROUP
    End Get
  End Property

  ReadOnly Property Image() As String Implements IBBHeaderInfo.Image
    Get
      Dim sPath As String = ""
      Dim sFileName As String = SHELL_IMAGE_RESOURCE

      ' Returns an empty string while SHELL_IMAGE_RESOURCE is blank; only a non-blank name is
      ' joined to msPath.
      If sFileName.Trim.Length > 0 Then sPath = System.IO.Path.Combine(msPath, sFileName)

      If mbInDebugMode Then MsgBox("IBBHeaderInfo.Image: '" & sPath & "'")

      Return sPath
    End Get
  End Property

  ReadOnly Property Name() As String Implements IBBHeaderInfo.Name
    Get
      If mbInDebugMode Then MsgBox("IBBHeaderInfo.Name: '" & PLUGIN_NAME & "'")
      Return PLUGIN_NAME
    End Get
  End Property

  ''' <summary>
  ''' Unconditionally True, so the plugin reports itself valid for any system state.
  ''' </summary>
  ReadOnly Property ValidForSystemState() As Boolean Implements IBBHeaderInfoEX.ValidForSystemState
    Get
      Return True
    End Get
  End Property

End Class
