Imports System.Reflection

''' <summary>
''' Answers the modal boxes the plug-in opens (its MsgBox calls and its own dialogs) from outside,
''' as a user would: a timer on the test's thread, which ticks inside the box's modal loop, finds
''' each modal form among Application.OpenForms, records its caption and text, and presses the
''' button of the next queued answer (OK when none is left).
''' </summary>
Public NotInheritable Class DialogAnswerer
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly mAnswers As Queue(Of DialogResult)
    Private WithEvents mTimer As New Timer With {.Interval = 50}

    Public Sub New(ParamArray answers As DialogResult())
        mAnswers = New Queue(Of DialogResult)(answers)
        mTimer.Start()
    End Sub

    Private Sub mTimer_Tick(sender As Object, e As EventArgs) Handles mTimer.Tick
        For Each oForm In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToArray()
            Seen.Add(oForm.Text & ": " & MessageOf(oForm))
            Dim answer As DialogResult = If(mAnswers.Count > 0, mAnswers.Dequeue(), DialogResult.OK)
            Dim oButton = oForm.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = answer)
            ' Mono's message box buttons carry no DialogResult of their own; its form takes it.
            If oButton IsNot Nothing Then oButton.PerformClick() Else oForm.DialogResult = answer
        Next
    End Sub

    ''' <summary>
    ''' Mono's message box paints its text itself and keeps it in a private field; other dialogs
    ''' show theirs in controls.
    ''' </summary>
    Private Shared Function MessageOf(oForm As Form) As String
        Dim field = oForm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field IsNot Nothing Then Return CStr(field.GetValue(oForm))
        Return String.Join(" ", oForm.Controls.Cast(Of Control)().Select(Function(c) c.Text))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Stop()
        mTimer.Dispose()
    End Sub

End Class
