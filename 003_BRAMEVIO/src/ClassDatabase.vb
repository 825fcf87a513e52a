''' <summary>
''' Runs SQL text against SQL Server through ADO.NET, opening a new connection for each call and
''' disposing it before returning. Return_Datatable, Execute_non_Query and Execute_Scalar read the
''' connection string from application settings, while Return_Datatable_CS takes one from the
''' caller. No method lets an exception escape. On failure each one shows a message box if userInput
''' is True, logs the error and the SQL text through ClassLogger, and returns Nothing or False.
''' Those log lines are written only once ClassLogger.Init has set a folder.
''' </summary>
Public Class ClassDatabase

    Private Shared OracleConnectionString As String

    Sub New()

    End Sub

    ''' <summary>
    ''' Returns a DataTable holding every result row. A query that matches nothing gives an empty
    ''' table that still has its columns, while any exception gives Nothing, so callers must test
    ''' for Nothing before reading rows.
    ''' </summary>
    Public Shared Function Return_Datatable(ByVal Select_anweisung As String, Optional ByVal userInput As Boolean = False)
        Try
            Using con As New SqlClient.SqlConnection
                con.ConnectionString = My.Settings.ConfigConnectionString
                con.Open()
                Dim cmd As SqlClient.SqlCommand = con.CreateCommand
                cmd.CommandText = Select_anweisung
                Dim adap As New SqlClient.SqlDataAdapter(cmd)
                Dim tab As New DataTable
                adap.Fill(tab)
                con.Close()
                Return tab
            End Using
        Catch ex As Exception
            If userInput Then
                MsgBox("Error in Return Datatable - Error-Message:" & vbNewLine & _
                       ex.Message & vbNewLine & _
                       "SQL-Command:" & vbNewLine & _
                       Select_anweisung, vbCritical + vbOKOnly)
            End If
            ' The error line gets the timestamp prefix. The SQL line goes through the Boolean
            ' overload with False, so it is written bare as a follow-up line.
            ClassLogger.Add("Fehler bei Return_Datatable: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & Select_anweisung, False)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same flow as Return_Datatable, but the caller supplies the connection string, so the same
    ''' code can query a database other than the configured one.
    ''' </summary>
    Public Shared Function Return_Datatable_CS(ByVal Select_anweisung As String, ByVal ConString As String, Optional ByVal userInput As Boolean = False)
        Try
            Using con As New SqlClient.SqlConnection
                con.ConnectionString = ConString
                con.Open()
                Dim cmd As SqlClient.SqlCommand = con.CreateCommand
                cmd.CommandText = Select_anweisung
                Dim adap As New SqlClient.SqlDataAdapter(cmd)
                Dim tab As New DataTable
                adap.Fill(tab)
                con.Close()
                Return tab
            End Using
        Catch ex As Exception
            If userInput Then
                MsgBox("Error in Return_Datatable_CS - Error-Message:" & vbNewLine & _
                       ex.Message & vbNewLine & _
                       "SQL-Command:" & vbNewLine & _
                       Select_anweisung, vbCritical + vbOKOnly)
            End If
            ClassLogger.Add("Fehler bei Return_Datatable_CS: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & Select_anweisung, False)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns True whenever ExecuteNonQuery finishes without an exception, whatever the affected
    ''' row count, including zero. False means the connection or the statement failed.
    ''' </summary>
    Public Shared Function Execute_non_Query(ByVal ExecuteCMD As String, Optional ByVal userInput As Boolean = False)
        Try
            Using con As New SqlClient.SqlConnection
                con.ConnectionString = My.Settings.ConfigConnectionString
                con.Open()
                Dim cmd As SqlClient.SqlCommand = con.CreateCommand
                cmd.CommandText = ExecuteCMD
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                con.Close()
                Return True
            End Using
        Catch ex As Exception
            If userInput Then
                MsgBox("Error in Execute non query - Error-Message:" & vbNewLine & _
                       ex.Message & vbNewLine & _
                       "SQL-Command:" & vbNewLine & _
                       ExecuteCMD, vbCritical + vbOKOnly)
            End If
            ClassLogger.Add("Fehler bei Execute_non_Query: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & ExecuteCMD, False)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' ExecuteScalar yields the first column of the first row, Nothing when no row comes back, and
    ''' DBNull.Value for a NULL cell. The error path also returns Nothing, so Nothing alone does not
    ''' tell an empty result from a failure.
    ''' </summary>
    Public Shared Function Execute_Scalar(ByVal cmdscalar As String, Optional ByVal userInput As Boolean = False)
        Try
            Dim scalar
            Using con As New SqlClient.SqlConnection
                con.ConnectionString = My.Settings.ConfigConnectionString
                con.Open()
                Dim cmd As SqlClient.SqlCommand = con.CreateCommand
                cmd.CommandText = cmdscalar
                scalar = cmd.ExecuteScalar
                cmd.Dispose()
                con.Close()
                Return scalar
            End Using
        Catch ex As Exception
            If userInput Then
                MsgBox("Error in Execute Scalar - Error-Message:" & vbNewLine & _
                       ex.Message & vbNewLine & _
                       "SQL-Command:" & vbNewLine & _
                       cmdscalar, vbCritical + vbOKOnly)
            End If
            ClassLogger.Add("Fehler bei Execute_Scalar: " & ex.Message, True)
            ClassLogger.Add("#SQL: " & cmdscalar, False)
            Return Nothing
        End Try
    End Function
End Class
