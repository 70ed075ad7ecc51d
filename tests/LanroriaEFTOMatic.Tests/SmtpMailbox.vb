Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports MimeKit

''' <summary>
''' An SMTP server of the test's own on this machine (Debian's aiosmtpd on a free port of 127.0.0.1),
''' which keeps each message it receives in a Maildir folder, and the messages read back.
''' </summary>
Public NotInheritable Class SmtpMailbox
    Implements IDisposable

    Public ReadOnly Port As Integer
    Private ReadOnly mDir As String = Path.Combine(Path.GetTempPath(), "eft-mail-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly mServer As Process

    Public Sub New()
        Dim oListener As New TcpListener(IPAddress.Loopback, 0)
        oListener.Start()
        Port = CType(oListener.LocalEndpoint, IPEndPoint).Port
        oListener.Stop()
        mServer = Process.Start(New ProcessStartInfo("/usr/bin/python3",
            "-m aiosmtpd -n -l 127.0.0.1:" & Port & " -c aiosmtpd.handlers.Mailbox " & mDir) With {.UseShellExecute = False})
        For i As Integer = 1 To 100
            Try
                Using New TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' The messages received so far, oldest first.
    ''' </summary>
    Public Function Messages() As List(Of MimeMessage)
        Dim sNew As String = Path.Combine(mDir, "new")
        If Not Directory.Exists(sNew) Then Return New List(Of MimeMessage)
        Return New DirectoryInfo(sNew).GetFiles().OrderBy(Function(f) f.LastWriteTimeUtc).Select(Function(f) MimeMessage.Load(f.FullName)).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not mServer.HasExited Then mServer.Kill()
        mServer.WaitForExit()
        If Directory.Exists(mDir) Then Directory.Delete(mDir, True)
    End Sub

End Class
