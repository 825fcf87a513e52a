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

''' <summary>Rows the tests write into the stand-in database before they drive a window.</summary>
Public Module Db
    Public Function Exec(sql As String, ParamArray values As Object()) As Object
        Using con As New SqlClient.SqlConnection(TestDb.ConnectionString), cmd = con.CreateCommand()
            cmd.CommandText = sql
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Runs an INSERT and returns the GUID of the new row.</summary>
    Public Function Insert(sql As String, ParamArray values As Object()) As Integer
        Exec(sql, values)
        Return CInt(Exec("SELECT MAX(GUID) FROM " & sql.Split(" "c)(2)))
    End Function

    ''' <summary>A name no other test run uses.</summary>
    Public Function Unique(prefix As String) As String
        Return prefix & "-" & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>
    ''' Each test starts on new stand-in sessions: a statement prepared in an earlier test's session and
    ''' run again there after a plain-text result can come back with that result's column names
    ''' (MySqlConnector and MariaDB's metadata skipping in the SQL Server stand-in).
    ''' </summary>
    Public Sub UseStandIn()
        SqlClient.SqlConnection.ClearAllPools()
        Global.BRAMEVIO.My.MySettings.Default.ConfigConnectionString = TestDb.ConnectionString
    End Sub
End Module
