Imports System.Configuration
Imports System.Reflection

''' <summary>
''' Reaching the plug-in's windows as the host and a user do.
''' </summary>
Public Module Ui

    ''' <summary>
    ''' The plug-in's user-scoped My.Settings (a Friend class of the plug-in).
    ''' </summary>
    Public Function MySettings() As ApplicationSettingsBase
        Return CType(GetType(cEFTPlugin).Assembly.GetType("Lanroria.EFTOMatic.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
    End Function

    Public Function Find(Of T As Control)(oForm As Form, sName As String) As T
        Return CType(oForm.Controls.Find(sName, True).Single(), T)
    End Function

    Public Function Texts(oList As ComboBox) As String()
        Return oList.Items.Cast(Of Object)().Select(Function(i) oList.GetItemText(i)).ToArray()
    End Function

    ''' <summary>
    ''' Reads URL as the host does, which opens the main window, and returns that window.
    ''' </summary>
    Public Function OpenMainWindow(oPlugin As IBBHostedPlugin) As frmMain
        Assert.Equal("", oPlugin.URL)
        Return Application.OpenForms.OfType(Of frmMain)().Single()
    End Function

    ''' <summary>
    ''' Loads the data, starts the plug-in as the host does and opens its main window, the licence
    ''' message and the EULA answered with OK.
    ''' </summary>
    Public Function StartMainWindow(ds As DataSet) As frmMain
        TestData.Load(ds)
        Dim oPlugin = CType(CreateObject("EFTOMatic.cEFTPlugin"), IBBHostedPlugin)
        oPlugin.OnInit(New HostedApp())
        Using New DialogAnswerer()
            Return OpenMainWindow(oPlugin)
        End Using
    End Function

    ''' <summary>
    ''' Runs a form's event handler as a click does: the search and send buttons stay disabled by the
    ''' licence check, so tests call their handlers behind it.
    ''' </summary>
    Public Sub Click(oForm As Form, sHandler As String)
        Click(oForm, sHandler, oForm, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs a form's event handler with the event's own sender and arguments (a grid cell, a menu
    ''' item).
    ''' </summary>
    Public Sub Click(oForm As Form, sHandler As String, sender As Object, e As EventArgs)
        oForm.GetType().GetMethod(sHandler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(oForm, {sender, e})
    End Sub

    ''' <summary>
    ''' Closes every open window and removes the test's data file.
    ''' </summary>
    Public Sub CloseAll()
        For Each oForm In Application.OpenForms.Cast(Of Form)().ToArray()
            oForm.Close()
        Next
        If HostData.FileName IsNot Nothing Then IO.File.Delete(HostData.FileName)
    End Sub

End Module
