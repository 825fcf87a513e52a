''' <summary>Where the tests find the SQL Server stand-in that scripts/services.sh started.</summary>
Public Module TestDb
    Public ReadOnly Property ConnectionString As String =
        "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("SQL_PORT"), "1433") &
        ";Initial Catalog=MC2_SUPPLYWATCH;User ID=sa;Password=standin"
End Module
