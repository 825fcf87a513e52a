''' <summary>
''' Answers the message boxes and folder dialogs the program shows. Under Mono both are forms of the
''' application, so a timer on the test's thread finds them, notes the message texts, gives a folder
''' dialog its path and closes each with the given answer.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable

    Public Shared ReadOnly Texts As New List(Of String)
    ''' <summary>The folder each folder dialog returns (Nothing: the dialog is cancelled).</summary>
    Public Shared Folders As New Queue(Of String)
    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _answer As DialogResult

    Private Sub New(answer As DialogResult)
        _answer = answer
        AddHandler _timer.Tick, AddressOf CloseBoxes
        _timer.Start()
    End Sub

    Public Shared Function Answer(result As DialogResult, ParamArray folders() As String) As MessageBoxes
        Texts.Clear()
        MessageBoxes.Folders = New Queue(Of String)(folders)
        Return New MessageBoxes(result)
    End Function

    Private Sub CloseBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Select Case f.GetType().Name
                Case "MessageBoxForm"
                    Texts.Add(CStr(Field(f, "msgbox_text")))
                    f.DialogResult = _answer
                Case "DialogForm"
                    Dim dialog = TryCast(Field(f, "owner"), FolderBrowserDialog)
                    Dim folder = If(Folders.Count > 0, Folders.Dequeue(), Nothing)
                    If dialog IsNot Nothing AndAlso folder IsNot Nothing Then dialog.SelectedPath = folder
                    f.DialogResult = If(folder Is Nothing, DialogResult.Cancel, DialogResult.OK)
            End Select
        Next
    End Sub

    Private Shared Function Field(o As Object, name As String) As Object
        Dim t = o.GetType()
        Do Until t Is Nothing
            Dim fi = t.GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If fi IsNot Nothing Then Return fi.GetValue(o)
            t = t.BaseType
        Loop
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub
End Class
