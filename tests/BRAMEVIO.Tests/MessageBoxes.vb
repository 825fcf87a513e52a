''' <summary>
''' Answers the message boxes the code shows. Under Mono a message box is a form of the application,
''' so a timer on the test's thread finds it, notes its text and closes it with the given answer.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable

    Public Shared ReadOnly Texts As New List(Of String)
    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _answer As DialogResult

    Private Sub New(answer As DialogResult)
        _answer = answer
        AddHandler _timer.Tick, AddressOf CloseBoxes
        _timer.Start()
    End Sub

    Public Shared Function Answer(result As DialogResult) As MessageBoxes
        Texts.Clear()
        Return New MessageBoxes(result)
    End Function

    Private Sub CloseBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Texts.Add(MessageText(f))
                f.DialogResult = _answer
            End If
        Next
    End Sub

    Private Shared Function MessageText(f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, f.Text, CStr(field.GetValue(f)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub
End Class
