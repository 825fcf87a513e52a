''' <summary>
''' Drives a window the code shows modally (ShowDialog): once a form of type T is shown, a timer runs
''' the test's steps on it and closes it; a failure in the steps is raised again by Dispose.
''' </summary>
Public Class Modal(Of T As Form)
    Implements IDisposable

    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _steps As Action(Of T)
    Private _done As Boolean
    Private _failure As Exception

    Public Sub New(steps As Action(Of T))
        _steps = steps
        AddHandler _timer.Tick, AddressOf Run
        _timer.Start()
    End Sub

    Private Sub Run(sender As Object, e As EventArgs)
        If _done Then Return
        Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
        If f Is Nothing Then Return
        _done = True
        Try
            _steps(f)
        Catch ex As Exception
            _failure = ex
        End Try
        f.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
        If Not _done Then Throw New Xunit.Sdk.XunitException(GetType(T).Name & " was not shown")
        If _failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(_failure).Throw()
    End Sub
End Class
