''' <summary>
''' Answers the message boxes and dialogs that the code under test opens, so that no test waits on
''' one: each Answer queues a result; a timer on the UI thread gives it to the next modal window
''' that opens and records that window's text.
''' </summary>
Public NotInheritable Class DialogAnswerer
    Implements IDisposable

    Private ReadOnly _answers As New Queue(Of DialogResult)
    Private ReadOnly _timer As New Timer()
    Public ReadOnly Shown As New List(Of String)

    Public Sub New(ParamArray answers() As DialogResult)
        For Each answer As DialogResult In answers
            _answers.Enqueue(answer)
        Next
        _timer.Interval = 50
        AddHandler _timer.Tick, AddressOf OnTick
        _timer.Start()
    End Sub

    Private Sub OnTick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.Visible Then
                Shown.Add(f.Text & "|" & String.Join("|", AllText(f)))
                f.DialogResult = If(_answers.Count > 0, _answers.Dequeue(), DialogResult.Cancel)
                Return
            End If
        Next
    End Sub

    Private Shared Iterator Function AllText(c As Control) As IEnumerable(Of String)
        For Each child As Control In c.Controls
            If child.Text <> "" Then Yield child.Text
            For Each t As String In AllText(child)
                Yield t
            Next
        Next
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub

End Class
