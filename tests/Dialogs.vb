''' <summary>
''' Answers the modal dialogs that the form opens, in turn, from a timer on the UI thread, so that no
''' test hangs on one. OK presses the dialog's accept button (a file dialog takes its FileName so);
''' other answers close it with that result, and Cancel once the answers run out. Seen keeps a message
''' box's text, or another dialog's caption and control texts.
''' </summary>
Friend Class Dialogs
    Implements IDisposable
    Private ReadOnly replies As New Queue(Of DialogResult)
    Public ReadOnly Seen As New List(Of String)
    Private WithEvents tmr As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub Answer(ParamArray answers() As DialogResult)
        For Each reply In answers
            replies.Enqueue(reply)
        Next
    End Sub

    Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then
                Dim message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f)
                Seen.Add(If(message, f.Text & ": " & String.Join(vbLf, From c As Control In f.Controls Select c.Text)))
                Dim reply = If(replies.Count > 0, replies.Dequeue(), DialogResult.Cancel)
                If reply = DialogResult.OK AndAlso f.AcceptButton IsNot Nothing Then
                    f.AcceptButton.PerformClick()
                Else
                    f.DialogResult = reply
                End If
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Dispose()
    End Sub
End Class
