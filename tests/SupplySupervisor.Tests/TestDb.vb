Imports System.Data.SqlClient

''' <summary>
''' The SQL Server stand-in that scripts/services.sh started (port SQL_PORT), and the rows a test puts
''' there before it drives the program.
''' </summary>
Public Module TestDb
    Public ReadOnly Property ConnectionString As String =
        "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("SQL_PORT"), "1433") &
        ";Initial Catalog=MC2_SUPPLYWATCH;User ID=sa;Password=standin"

    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A device (TBGERAET) with a serial number no other test uses; returns its GUID.</summary>
    Public Function Device(name As String, markt As String) As Integer
        Dim serial = "T" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Scalar("INSERT INTO TBGERAET (BEZEICHNUNG, SERIENNR, MARKT, IP_ADRESSE, PAGE_COUNT) VALUES (@p0, @p1, @p2, '10.0.0.1', 1000)",
               name, serial, markt)
        Return CInt(Scalar("SELECT GUID FROM TBGERAET WHERE SERIENNR = @p0", serial))
    End Function

    ''' <summary>A current supply (TBSUPPLIES) of a device in the given status; returns its GUID.</summary>
    Public Function Supply(geraetId As Integer, name As String, level As Integer, statusId As Integer) As Integer
        Scalar("INSERT INTO TBSUPPLIES (GERAET_ID, BEZEICHNUNG, SERIENNR, PARTNUMBER, LEVEL, SCHWELLENWERT, STATUS_ID, ERFASSTWER) " &
               "VALUES (@p0, @p1, @p2, @p3, @p4, 10, @p5, 'TEST')", geraetId, name, "S-" & name, "P-" & name, level, statusId)
        Return CInt(Scalar("SELECT MAX(GUID) FROM TBSUPPLIES WHERE GERAET_ID = @p0 AND BEZEICHNUNG = @p1", geraetId, name))
    End Function
End Module
