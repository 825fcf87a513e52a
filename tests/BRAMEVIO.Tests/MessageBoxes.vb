''' <summary>
''' Answers the message boxes the code shows. Under Mono a message box is a form of the application,
''' so a timer on the test's thread finds it, notes its text and closes it with the given answer.
''' Folder and file dialogs are forms too (CommonDialog+DialogForm): with a path they get it as
''' SelectedPath / FileName, and the answer closes them; their description or title is noted.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable

    Public Shared ReadOnly Texts As New List(Of String)
    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _answer As DialogResult
    Private ReadOnly _path As String

    Private Sub New(answer As DialogResult, path As String)
        _answer = answer
        _path = path
        AddHandler _timer.Tick, AddressOf CloseBoxes
        _timer.Start()
    End Sub

    Public Shared Function Answer(result As DialogResult, Optional path As String = Nothing) As MessageBoxes
        Texts.Clear()
        Return New MessageBoxes(result, path)
    End Function

    Private Sub CloseBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Texts.Add(MessageText(f))
                f.DialogResult = _answer
            ElseIf f.GetType().Name = "DialogForm" Then
                Dim dialog = f.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                If TypeOf dialog Is FolderBrowserDialog Then
                    Texts.Add(CType(dialog, FolderBrowserDialog).Description)
                    If _path IsNot Nothing Then CType(dialog, FolderBrowserDialog).SelectedPath = _path
                ElseIf TypeOf dialog Is FileDialog Then
                    Texts.Add(CType(dialog, FileDialog).Title)
                    If _path IsNot Nothing Then CType(dialog, FileDialog).FileName = _path
                    If _path IsNot Nothing AndAlso _answer = DialogResult.OK Then   ' OK only through its Open/Save button
                        Dim hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                        CType(GetType(FileDialog).GetField("fileNameComboBox", hidden).GetValue(dialog), ComboBox).Text = _path
                        GetType(FileDialog).GetMethod("OnClickOpenSaveButton", hidden).Invoke(dialog, {Nothing, EventArgs.Empty})
                        Continue For
                    End If
                End If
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
