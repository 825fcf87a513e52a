Imports System.Data.SqlClient

''' <summary>Rows the data-layer tests write first, through SqlClient to the stand-in database.</summary>
Friend Module DataRows

    Public Class Geraet
        Public U, Mandant, Kz, VertragsNr, Serial, Markt, Modell As String
        Public MandantId, VertragId, Id As Integer
    End Class

    ''' <summary>Runs one statement with @p0, @p1 … and returns the first value it selects.</summary>
    Public Function Sql(text As String, ParamArray values() As Object) As Object
        Using con As New SqlConnection(TestDb.ConnectionString), cmd As New SqlCommand(text, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Function NewId(insert As String, ParamArray values() As Object) As Integer
        Return CInt(Sql(insert & "; SELECT SCOPE_IDENTITY()", values))
    End Function

    Public Function Uid() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>A client, a contract and a device of both that reported today.</summary>
    Public Function NeuesGeraet(Optional aktiv As Boolean = True) As Geraet
        Dim g As New Geraet With {.U = Uid()}
        g.Mandant = "Kunde " & g.U : g.Kz = "K" & g.U : g.VertragsNr = "V" & g.U
        g.Serial = "SN" & g.U : g.Markt = "Markt " & g.U : g.Modell = "Modell " & g.U
        g.MandantId = NewId("INSERT INTO TBMANDANTEN (NAME, KENNZEICHEN, SUPPLYWATCH, ERSTELLLTWER) VALUES (@p0, @p1, 1, 'test')", g.Mandant, g.Kz)
        g.VertragId = NewId("INSERT INTO TBVERTRAEGE (VERTRAGSNR, ERFASSTWER) VALUES (@p0, 'test')", g.VertragsNr)
        g.Id = NeuesGeraetZu(g, g.Serial, aktiv)
        Return g
    End Function

    ''' <summary>Another device of the same client, contract, market and model.</summary>
    Public Function NeuesGeraetZu(g As Geraet, serial As String, aktiv As Boolean) As Integer
        Return NewId("INSERT INTO TBGERAET (BEZEICHNUNG, IP_ADRESSE, SERIENNR, MARKT, MODEL_NR, PAGE_COUNT, PPM, PC_INITIAL, MELDEDATUM, " &
                     "AKTIV_REFLISTE, MANDANT_ID, VERTRAG_ID) VALUES (@p0, '10.1.1.1', @p1, @p2, 'M1', 1000, 30, 900, GETDATE(), @p3, @p4, @p5)",
                     g.Modell, serial, g.Markt, aktiv, g.MandantId, g.VertragId)
    End Function

    ''' <summary>A supply of the device in TBSUPPLIES with the given status.</summary>
    Public Function NeuerSupply(g As Geraet, bez As String, level As Integer, status As Integer) As Integer
        Return NewId("INSERT INTO TBSUPPLIES (GERAET_ID, BEZEICHNUNG, SERIENNR, PARTNUMBER, LEVEL, SCHWELLENWERT, STATUS_ID, MELDEDATUM, ERFASSTWER) " &
                     "VALUES (@p0, @p1, @p2, 'P1', @p3, 20, @p4, GETDATE(), 'test')", g.Id, bez, "C" & Uid(), level, status)
    End Function

    Public Function Werte(t As DataTable, column As String) As List(Of Object)
        Return t.Rows.Cast(Of DataRow).Select(Function(r) r(column)).ToList()
    End Function

    Public Function Zeilen(t As DataTable, column As String, value As Object) As List(Of DataRow)
        Return t.Rows.Cast(Of DataRow).Where(Function(r) Object.Equals(r(column), value)).ToList()
    End Function
End Module
