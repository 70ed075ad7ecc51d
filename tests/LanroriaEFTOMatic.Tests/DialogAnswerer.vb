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
    Private ReadOnly mActs As New Dictionary(Of Type, Action(Of Form))
    Private ReadOnly mHandled As New HashSet(Of Form)
    Private mFailure As Exception

    Public Sub New(ParamArray answers As DialogResult())
        mAnswers = New Queue(Of DialogResult)(answers)
        mTimer.Start()
    End Sub

    ''' <summary>
    ''' The next modal window of that type is worked by the action, as a user works it, instead of
    ''' being answered. The action runs on the window's own message loop; the boxes it opens are
    ''' answered in turn.
    ''' </summary>
    Public Function Acting(Of T As Form)(act As Action(Of T)) As DialogAnswerer
        mActs(GetType(T)) = Sub(f) act(CType(f, T))
        Return Me
    End Function

    ''' <summary>
    ''' The next file dialog (Mono's own window) is answered with that file name: typed into its
    ''' name box, its Save or Open button pressed.
    ''' </summary>
    Public Function SavingAs(sFileName As String) As DialogAnswerer
        mActs(GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic)) =
            Sub(f)
                f.Controls.OfType(Of ComboBox)().Single(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = sFileName
                f.AcceptButton.PerformClick()
            End Sub
        Return Me
    End Function

    Private Sub mTimer_Tick(sender As Object, e As EventArgs) Handles mTimer.Tick
        For Each oForm In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible AndAlso Not mHandled.Contains(f)).ToArray()
            Dim act As Action(Of Form) = Nothing
            If mActs.TryGetValue(oForm.GetType(), act) Then
                mActs.Remove(oForm.GetType())
                mHandled.Add(oForm)
                Dim oActed As Form = oForm
                oForm.BeginInvoke(New MethodInvoker(
                    Sub()
                        Try
                            act(oActed)
                        Catch ex As Exception
                            ' A failed act would leave its window open and the test waiting.
                            mFailure = If(mFailure, ex)
                            oActed.Close()
                        End Try
                    End Sub))
                Continue For
            End If
            ' A box stays open until its modal loop sees the answer: it is answered once.
            mHandled.Add(oForm)
            Seen.Add(oForm.Text & ": " & MessageOf(oForm))
            Dim answer As DialogResult = If(mAnswers.Count > 0, mAnswers.Dequeue(), DialogResult.OK)
            Dim oButton = oForm.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = answer AndAlso oForm.GetType().Name <> "MessageBoxForm")
            ' Mono's message box buttons carry no DialogResult of their own (but its No button takes
            ' Cancel, as the form's first CancelButton); its form takes the answer.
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
        If mFailure IsNot Nothing Then Throw New Exception("An act on a modal window failed", mFailure)
    End Sub

End Class
