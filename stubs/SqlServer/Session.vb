' Stand-in for SQL Server: one client connection. Answers pre-login and login, runs SQL batches,
' sp_executesql and stored-procedure RPCs and transaction requests on its own MariaDB connection
' (MySqlConnector, sql_mode MSSQL, rows matched as row counts) and sends the results back as TDS tokens.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Friend Class Session
    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As Stream
    Private _db As MySqlConnection
    Private _loginDatabase As String = ""
    Private _packetSize As Integer = 4096
    Private _inTransaction As Boolean
    Private _transactionId As Long

    Public Sub New(client As TcpClient)
        _client = client
        _stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(_stream, type, status)
                If msg Is Nothing Then Exit Do
                Dim w As New TdsWriter
                If (status And &H18) <> 0 AndAlso _db IsNot Nothing Then ResetConnection(w, (status And &H8) <> 0)
                Select Case type
                    Case PktPrelogin : PreLogin(w)
                    Case PktLogin7 : Login(New TdsReader(msg), w)
                    Case PktBatch : Batch(New TdsReader(msg), w)
                    Case PktRpc : Rpc(New TdsReader(msg), w)
                    Case PktTransaction : Transaction(New TdsReader(msg), w)
                    Case PktAttention : w.Done(DoneAttn)
                    Case Else
                        w.Error(50000, $"TDS message type 0x{type:X2} is not supported by the stand-in.")
                        w.Done(DoneError)
                End Select
                WriteMessage(_stream, w.ToArray(), _packetSize)
                If type = PktLogin7 AndAlso _db Is Nothing Then Exit Do
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException
        Catch ex As Exception
            Console.WriteLine("session ended: " & ex.ToString())
        Finally
            _db?.Dispose()
            _client.Close()
        End Try
    End Sub

    ' ------------------------------------------------------------------ login

    Private Sub PreLogin(w As TdsWriter)
        ' VERSION, ENCRYPTION = not supported, INSTOPT, MARS = off
        w.Raw(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                          11, 0, 0, 0, 0, 0, 2, 0, 0})
    End Sub

    Private Sub Login(r As TdsReader, w As TdsWriter)
        r.Pos = 8 : _packetSize = Math.Max(512, Math.Min(32767, r.I32()))
        r.Pos = 68
        Dim at = r.U16(), chars = r.U16()
        r.Pos = at : _loginDatabase = r.Unicode(chars)
        Try
            _db = Open(_loginDatabase)
        Catch ex As MySqlException
            w.Error(4060, ex.Message, 14) : w.Done(DoneError) : Return
        End Try
        w.EnvChange(1, If(_loginDatabase = "", "master", _loginDatabase), "master")
        w.EnvChangeBytes(7, Collation, New Byte() {})
        w.LoginAck()
        w.EnvChange(4, _packetSize.ToString(), "4096")
        w.Done(0)
    End Sub

    Private Shared Function Open(database As String) As MySqlConnection
        Dim cs As New MySqlConnectionStringBuilder With {
            .Server = "127.0.0.1", .Port = CUInt(If(Environment.GetEnvironmentVariable("MARIADB_PORT"), "3306")),
            .UserID = "sa", .Password = "standin", .Database = database,
            .UseAffectedRows = False, .Pooling = False, .IgnorePrepare = False, .SslMode = MySqlSslMode.None, .DefaultCommandTimeout = 0}
        Dim con As New MySqlConnection(cs.ConnectionString)
        con.Open()
        Using cmd As New MySqlCommand("SET sql_mode = 'MSSQL,NO_BACKSLASH_ESCAPES'", con)
            cmd.ExecuteNonQuery()
        End Using
        Return con
    End Function

    ' A pooled connection is handed out again: roll back what is open, return to the login database.
    Private Sub ResetConnection(w As TdsWriter, rollback As Boolean)
        If rollback AndAlso _inTransaction Then Exec("ROLLBACK") : _inTransaction = False
        If _loginDatabase <> "" AndAlso _db.Database <> _loginDatabase Then _db.ChangeDatabase(_loginDatabase)
        w.EnvChangeBytes(18, New Byte() {}, New Byte() {})
    End Sub

    Private Sub Exec(sql As String)
        Using cmd As New MySqlCommand(sql, _db)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ------------------------------------------------------------------ requests

    Private Sub Batch(r As TdsReader, w As TdsWriter)
        r.SkipAllHeaders()
        Dim text = r.Unicode((r.Length - r.Pos) \ 2)
        Run(text, New List(Of MySqlParameter), w, &HFD)
        w.EndLastDone()
    End Sub

    Private Sub Rpc(r As TdsReader, w As TdsWriter)
        r.SkipAllHeaders()
        Dim nameLength = r.U16()
        Dim proc = If(nameLength = &HFFFF, "#" & r.U16(), r.Unicode(nameLength))
        r.U16()                                         ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            While Not r.AtEnd
                Dim name = r.BVarChar()
                r.U8()                                  ' status flags
                Dim value = r.Value(r.TypeInfo())
                values.Add(New KeyValuePair(Of String, Object)(name, value))
            End While
        Catch ex As NotSupportedException
            w.Error(50000, ex.Message) : w.Done(DoneError, token:=&HFE) : Return
        End Try

        Dim sql As String
        Dim params As New List(Of MySqlParameter)
        If proc = "#10" OrElse proc.ToLowerInvariant().EndsWith("sp_executesql") Then
            sql = CStr(values(0).Value)
            For Each v In values.Skip(2)
                params.Add(New MySqlParameter(v.Key, v.Value))
            Next
        Else
            Dim name = TSql.Translate(proc)(0)
            If name.ToLowerInvariant() = "sp_databases" Then
                sql = "SELECT SCHEMA_NAME AS DATABASE_NAME, 0 AS DATABASE_SIZE, CAST(NULL AS CHAR(254)) AS REMARKS " &
                      "FROM information_schema.SCHEMATA WHERE SCHEMA_NAME NOT IN ('information_schema', 'mysql', 'performance_schema', 'sys') ORDER BY 1"
            Else
                For Each v In values
                    params.Add(New MySqlParameter(v.Key, v.Value))
                Next
                sql = "CALL " & name & "(" & String.Join(", ", params.Select(Function(p) p.ParameterName)) & ")"
            End If
        End If
        If Run(sql, params, w, &HFF) Then w.ReturnStatus(0) : w.Done(0, token:=&HFE) Else w.Done(DoneError, token:=&HFE)
    End Sub

    Private Sub Transaction(r As TdsReader, w As TdsWriter)
        r.SkipAllHeaders()
        Dim request = r.U16()
        Dim descriptor = BitConverter.GetBytes(_transactionId)
        Try
            Select Case request
                Case 5                                   ' begin
                    Exec("START TRANSACTION") : _inTransaction = True
                    descriptor = BitConverter.GetBytes(Threading.Interlocked.Increment(_transactionId))
                    w.EnvChangeBytes(8, descriptor, New Byte() {})
                Case 7, 8                                ' commit, rollback
                    Exec(If(request = 7, "COMMIT", "ROLLBACK")) : _inTransaction = False
                    w.EnvChangeBytes(CByte(If(request = 7, 9, 10)), New Byte() {}, descriptor)
                Case Else
                    w.Error(50000, $"Transaction request {request} is not supported by the stand-in.") : w.Done(DoneError) : Return
            End Select
            w.Done(0)
        Catch ex As MySqlException
            w.Error(ex.Number, ex.Message) : w.Done(DoneError)
        End Try
    End Sub

    ' ------------------------------------------------------------------ running statements

    ''' <summary>Runs every statement of sql; each ends with a DONE token (doneToken) carrying its row
    ''' count. On an error writes an ERROR token and returns False.</summary>
    Private Function Run(sql As String, params As List(Of MySqlParameter), w As TdsWriter, doneToken As Byte) As Boolean
        For Each stmt In TSql.Translate(sql)
            If Environment.GetEnvironmentVariable("SQL_TRACE") IsNot Nothing Then Console.WriteLine(stmt)
            Try
                Using cmd As New MySqlCommand(stmt, _db)
                    For Each p In params
                        cmd.Parameters.Add(p.Clone())
                    Next
                    If params.Count > 0 Then cmd.Prepare()    ' values travel bound, never as SQL text
                    Using reader = cmd.ExecuteReader()
                        Do
                            If reader.FieldCount > 0 Then
                                w.Done(DoneMore Or DoneCount, CmdSelect, SendRows(reader, w), doneToken)
                            End If
                        Loop While reader.NextResult()
                        reader.Close()
                        Dim kind = TSql.FirstWord(stmt)
                        Dim cmdCode = If(kind = "INSERT", CmdInsert, If(kind = "UPDATE", CmdUpdate, If(kind = "DELETE", CmdDelete, If(kind = "CALL", &HE0US, 0US))))
                        If cmdCode <> 0 AndAlso reader.RecordsAffected >= 0 Then
                            w.Done(DoneMore Or DoneCount, cmdCode, reader.RecordsAffected, doneToken)
                        ElseIf kind <> "SELECT" Then
                            w.Done(DoneMore, 0, 0, doneToken)
                        End If
                    End Using
                End Using
            Catch ex As Exception When Not TypeOf ex Is IOException
                Dim number = If(TypeOf ex Is MySqlException, DirectCast(ex, MySqlException).Number, 50000)
                Console.WriteLine("error " & number & ": " & ex.Message & vbLf & "  in: " & stmt)
                w.Error(number, ex.Message)
                If doneToken = &HFD Then w.Done(DoneError)
                Return False
            End Try
        Next
        Return True
    End Function

    ' COLMETADATA and ROW tokens for the current result of reader; returns the row count.
    Private Function SendRows(reader As MySqlDataReader, w As TdsWriter) As Long
        Dim schema = reader.GetSchemaTable()
        Dim names As New List(Of String), types As New List(Of TdsType)
        For i = 0 To reader.FieldCount - 1
            Dim name = reader.GetName(i)
            names.Add(If(name.Length > 128, name.Substring(0, 128), name))
            types.Add(ColumnType(reader, i, schema.Rows(i)))
        Next
        w.ColMetadata(names, types)
        Dim count As Long = 0
        Dim values(reader.FieldCount - 1) As Object
        While reader.Read()
            reader.GetValues(values)
            w.Row(types, values)
            count += 1
        End While
        Return count
    End Function

    ' The SQL Server type a MariaDB result column goes out as.
    Private Shared Function ColumnType(reader As MySqlDataReader, i As Integer, col As DataRow) As TdsType
        Dim size = If(IsDBNull(col("ColumnSize")), 0, CLng(col("ColumnSize")))
        Dim t = reader.GetFieldType(i)
        Select Case True
            Case t Is GetType(Boolean) : Return New TdsType(TBitN, 1)
            Case t Is GetType(SByte), t Is GetType(Byte), t Is GetType(Short) : Return New TdsType(TIntN, 2)
            Case t Is GetType(Integer), t Is GetType(UShort) : Return New TdsType(TIntN, 4)
            Case t Is GetType(Long), t Is GetType(UInteger) : Return New TdsType(TIntN, 8)
            Case t Is GetType(ULong)
                If reader.GetDataTypeName(i).StartsWith("BIT") AndAlso size = 1 Then Return New TdsType(TBitN, 1)
                Return New TdsType(TDecimalN, 17, 20, 0)
            Case t Is GetType(Decimal)
                Dim precision = Math.Min(38, If(IsDBNull(col("NumericPrecision")), 38, CInt(col("NumericPrecision"))))
                Dim scale = Math.Min(precision, If(IsDBNull(col("NumericScale")), 0, CInt(col("NumericScale"))))
                Return New TdsType(TDecimalN, 17, CByte(Math.Max(1, precision)), CByte(scale))
            Case t Is GetType(Single) : Return New TdsType(TFltN, 4)
            Case t Is GetType(Double) : Return New TdsType(TFltN, 8)
            Case t Is GetType(DateTime)
                Return If(reader.GetDataTypeName(i) = "DATE", New TdsType(TDateN), New TdsType(TDateTimeN, 8))
            Case t Is GetType(Byte()) : Return New TdsType(TBigVarBinary, If(size > 8000, Plp, 8000))
            Case reader.GetDataTypeName(i) = "NULL" : Return New TdsType(TIntN, 4)
            Case Else : Return New TdsType(TNVarChar, If(size > 4000, Plp, 8000))
        End Select
    End Function
End Class
