''' <summary>
''' Licence agreement shown to each user until accepted. The Accept button closes the dialog with
''' DialogResult OK; Decline, the Escape key or the close box leave it Cancel.
''' </summary>
Public Class frmEULA

    Private Const EULA_TEXT As String = "END USER LICENSE AGREEMENT" & vbCrLf & vbCrLf & _
        "Please read this agreement before using " & cEFTPlugin.MSGBOXCAPTION & ". By clicking ""I Accept"" you agree to its terms. If you do not agree, click ""Decline"" and the program will close." & vbCrLf & vbCrLf & _
        "1. Licence. The software is licensed, not sold. You may use it with the database for which your activation code was issued, for your organization's own payments." & vbCrLf & vbCrLf & _
        "2. Restrictions. You may not copy, resell, decompile or modify the software, nor let others use it outside your organization." & vbCrLf & vbCrLf & _
        "3. E-mail. The software sends payment notices, forms and attachments to the addresses stored in your database. You are responsible for those addresses and for the content of your templates." & vbCrLf & vbCrLf & _
        "4. No warranty. The software is provided ""as is"", without warranty of any kind. Review each notice before sending it." & vbCrLf & vbCrLf & _
        "5. Limitation of liability. The publisher is not liable for any loss arising from the use of the software, including payments or notices sent in error."

    Private Sub frmEULA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtEULA.Text = EULA_TEXT
        Me.txtEULA.SelectionLength = 0
    End Sub

End Class
