Imports System.Data.SqlClient

''' <summary>
''' Where the tests find the SQL Server stand-in that scripts/services.sh started, and the SQL they run
''' there to arrange and read rows (both test projects compile this file).
''' </summary>
Public Module TestDb
    Public ReadOnly Property ConnectionString As String =
        "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("SQL_PORT"), "1433") &
        ";Initial Catalog=MC2_SUPPLYWATCH;User ID=sa;Password=standin"

    ''' <summary>Runs one statement with @p0, @p1 … and returns the first value it selects.</summary>
    Public Function Sql(text As String, ParamArray values() As Object) As Object
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(text, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Runs an INSERT and returns the GUID of the new row.</summary>
    Public Function NewId(insert As String, ParamArray values() As Object) As Integer
        Return CInt(Sql(insert & "; SELECT SCOPE_IDENTITY()", values))
    End Function

    ''' <summary>A part of a name no other test run uses.</summary>
    Public Function Uid() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function
End Module
