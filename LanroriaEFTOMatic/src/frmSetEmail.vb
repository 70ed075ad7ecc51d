''' <summary>
''' Asks for a contact's new email address. OK closes the dialog with DialogResult OK and the
''' typed text in NewEmailAddress; Cancel leaves the address unchanged.
''' </summary>
Public Class frmSetEmail

    Public Sub Init(ByVal sContactName As String, ByVal sEmail As String)
        Me.lblContact.Text = sContactName
        Me.txtEmail.Text = sEmail
    End Sub

    ''' <summary>
    ''' The text as typed, trimmed; several addresses may be given, separated by commas.
    ''' </summary>
    Public ReadOnly Property NewEmailAddress() As String
        Get
            Return Me.txtEmail.Text.Trim
        End Get
    End Property

End Class
