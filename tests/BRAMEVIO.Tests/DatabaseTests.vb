Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' 003's database access (ClassDatabase, the generated adapters' SqlClient commands) against the
''' SQL Server stand-in and MariaDB that scripts/services.sh started, with the SQL the program sends.
''' </summary>
<Collection("UI")>
Public Class DatabaseTests

    ''' <summary>
    ''' Each test runs on a new instance, so each test calls Uid() once. The orders it writes carry
    ''' this value in SERIEN_NR (and in MARKT) and are read back by it.
    ''' </summary>
    Private ReadOnly _tag As String = Uid()

    Public Sub New()
        ' Points the program's configured connection string at the test database before any
        ' ClassDatabase call in the test, so calls without an explicit connection string reach it
        ' too.
        Global.BRAMEVIO.My.Settings.ConfigConnectionString = TestDb.ConnectionString
    End Sub

    ' A manual order row as the order import writes it; returns its GUID.
    Private Function NewOrder(Optional supplyId As Integer = 0) As Integer
        ' SQL is built by String.Format with literal values. A supplyId of 0 writes NULL into
        ' SUPPLY_ID instead of a number, so NewOrder() leaves the order without a supply.
        Assert.True(ClassDatabase.Execute_non_Query(String.Format(
            "INSERT INTO TBSUPPLY_BESTELLUNG (SUPPLY_BEZEICHNUNG, MENGE, MARKT, BESTELLT_WER, BESTELLT_WANN, SERIEN_NR, SUPPLY_ID) " &
            "VALUES ('Toner schwarz', 2, 'Markt {0}', 'tester', '2014-12-24 10:11:12', '{0}', {1})", _tag, If(supplyId = 0, "NULL", CStr(supplyId)))))
        Return ClassDatabase.Execute_Scalar(String.Format("SELECT MAX(GUID) FROM TBSUPPLY_BESTELLUNG WHERE SERIEN_NR = '{0}'", _tag))
    End Function

    Private Function Order(guid As Integer) As DataRow
        ' Rows(0) throws when no order has that GUID, so a missing row fails the test here.
        Return ClassDatabase.Return_Datatable("SELECT * FROM TBSUPPLY_BESTELLUNG WHERE GUID = " & guid).Rows(0)
    End Function

    <Fact>
    Public Sub Return_Datatable_and_Return_Datatable_CS_return_rows_written_before()
        Dim guid = NewOrder()
        Dim sql = String.Format("SELECT GUID, MENGE, MANUELL, BESTELLT_WANN, SERIEN_NR, BESTELLNR, TIMESTAMP1 FROM TBSUPPLY_BESTELLUNG WHERE SERIEN_NR = '{0}'", _tag)
        ' The same assertions run once through the configured connection string and once through
        ' the one passed explicitly.
        For Each table As DataTable In {ClassDatabase.Return_Datatable(sql), ClassDatabase.Return_Datatable_CS(sql, TestDb.ConnectionString)}
            Assert.Equal(1, table.Rows.Count)
            Dim row = table.Rows(0)
            Assert.Equal(guid, row("GUID"))
            Assert.Equal(2, row("MENGE"))
            ' MANUELL and BESTELLNR are not written by NewOrder, so these two checks test the
            ' column defaults: False and NULL.
            Assert.Equal(False, row("MANUELL"))
            Assert.Equal(New Date(2014, 12, 24, 10, 11, 12), row("BESTELLT_WANN"))
            Assert.Equal(_tag, row("SERIEN_NR"))
            Assert.Equal(DBNull.Value, row("BESTELLNR"))
            Assert.Equal(8, DirectCast(row("TIMESTAMP1"), Byte()).Length)
        Next
    End Sub

    <Fact>
    Public Sub Execute_non_Query_changes_the_row_and_returns_False_on_a_bad_statement()
        Dim guid = NewOrder()
        ' the order import's order-number update (FMMain.ImportRuns), values quoted as it quotes them
        Dim bestellNr = "2014\0815 O'Neil", datei = "Bestätigung 0815.pdf"
        ' Apostrophes are doubled, as the import does, because the values go into the SQL text.
        ' "O'Neil" is sent as 'O''Neil' and must come back with a single apostrophe. The backslash
        ' and the umlaut must arrive unchanged.
        Dim sql = String.Format("UPDATE TBSUPPLY_BESTELLUNG SET BESTELLNR = '{0}', FILE_ORDER_CONFIRM = '{1}' WHERE GUID = {2}", bestellNr.Replace("'", "''"), datei.Replace("'", "''"), guid)
        Assert.True(ClassDatabase.Execute_non_Query(sql, True))
        Assert.Equal(bestellNr, Order(guid)("BESTELLNR"))
        Assert.Equal(datei, Order(guid)("FILE_ORDER_CONFIRM"))

        ' A folder per test, named after _tag, so the log file read below holds only this test's
        ' entries.
        Dim folder = Path.Combine(Path.GetTempPath(), "bramevio_db_" & _tag)
        Directory.CreateDirectory(folder)
        ' The logger is redirected before the failing statement, so its error ends up in a file
        ' the test can read.
        ClassLogger.Init(folder, "Db_", False)
        Assert.False(ClassDatabase.Execute_non_Query("UPDATE TBGIBTESNICHT SET BESTELLNR = 'x'"))
        ' The file name is the prefix given to Init plus today's date in yyyy_MM_dd form, for
        ' example Db_2015_01_02.txt.
        Dim log = File.ReadAllText(Path.Combine(folder, "Db_" & Date.Now.ToString("yyyy_MM_dd") & ".txt"))
        Assert.Contains("Fehler bei Execute_non_Query: ", log)
        ' The server's own error text, which names the missing table, must be copied into the log
        ' after the method's prefix.
        Assert.Contains("TBGIBTESNICHT' doesn't exist", log)
    End Sub

    <Fact>
    Public Sub Execute_Scalar_returns_the_last_order_of_a_supply_or_0_and_Nothing_on_error()
        ' A random supply id between 100000 and 899999, so the MAX over SUPPLY_ID sees only the
        ' two orders written next.
        Dim supplyId = New Random().Next(100000, 900000)
        NewOrder(supplyId)
        Dim last = NewOrder(supplyId)
        ' the order import's query (FMMain.ImportRuns)
        Dim sql = "SELECT ISNULL(MAX(GUID), 0) FROM TBSUPPLY_BESTELLUNG WHERE (SUPPLY_ID = {0})"
        Assert.Equal(CObj(last), ClassDatabase.Execute_Scalar(String.Format(sql, supplyId)))
        ' No order has supplyId + 1, so MAX gives NULL and ISNULL turns it into 0. The test
        ' expects that 0 as an Integer, not DBNull.
        Assert.Equal(CObj(0), ClassDatabase.Execute_Scalar(String.Format(sql, supplyId + 1)))
        ' On an error the test expects Nothing, which differs from the 0 of an empty result.
        Assert.Null(ClassDatabase.Execute_Scalar("SELECT ISNULL(MAX(GUID), 0) FROM TBGIBTESNICHT"))
    End Sub

    <Fact>
    Public Sub FMMain_order_status_updates_set_the_order_time_to_now()
        Dim guid = NewOrder()
        ' FMMain.OrdersAndExports: order sent manually
        Assert.True(ClassDatabase.Execute_non_Query(String.Format("UPDATE TBSUPPLY_BESTELLUNG SET BESTELLT_WANN = GETDATE(), MARKER = 'STATUS GESENDET MANUELL', MANUELL_BESTELLT = 1 WHERE (GUID ={0})", guid), True))
        Dim row = Order(guid)
        ' GETDATE() is the server's clock, so the check allows two minutes either way for clock
        ' drift and run time.
        Assert.InRange(CDate(row("BESTELLT_WANN")), Date.Now.AddMinutes(-2), Date.Now.AddMinutes(2))
        Assert.Equal("STATUS GESENDET MANUELL", row("MARKER"))
        Assert.Equal(True, row("MANUELL_BESTELLT"))
        ' FMMain.SentOrdersAndGridLayouts: sending undone, then set to ordered by hand
        Assert.True(ClassDatabase.Execute_non_Query(String.Format("UPDATE TBSUPPLY_BESTELLUNG SET MARKER = 'Rückgängig Bestellung gesendet',MANUELL_BESTELLT = 0 WHERE GUID = {0}", guid), True))
        Assert.Equal("Rückgängig Bestellung gesendet", Order(guid)("MARKER"))
        ' Puts a fixed past date back, so the next GETDATE() update shows as a real change in
        ' BESTELLT_WANN.
        Assert.True(ClassDatabase.Execute_non_Query("UPDATE TBSUPPLY_BESTELLUNG SET BESTELLT_WANN = '2014-12-24' WHERE GUID = " & guid))
        Assert.True(ClassDatabase.Execute_non_Query(String.Format("UPDATE TBSUPPLY_BESTELLUNG SET BESTELLT_WANN = GETDATE(), MARKER = 'Status Bestellt manuell gesetzt durch: {0}' WHERE GUID = {1}", "tester", guid), True))
        row = Order(guid)
        Assert.InRange(CDate(row("BESTELLT_WANN")), Date.Now.AddMinutes(-2), Date.Now.AddMinutes(2))
        Assert.Equal("Status Bestellt manuell gesetzt durch: tester", row("MARKER"))
    End Sub

    <Fact>
    Public Sub Order_adapter_inserts_fills_and_updates_against_the_row_version()
        Dim adapter As New MyDatasetTableAdapters.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter
        adapter.Connection = New SqlConnection(TestDb.ConnectionString)
        Dim markt = "Markt " & _tag, wann = New Date(2015, 1, 2, 8, 30, 0)
        Assert.Equal(1, adapter.Insert("Toner cyan", 1, markt, True, "tester", wann, Nothing, _tag, Nothing))

        Dim table As New MyDataset.VWSUPPLY_BESTELLUNG_FRONTENDDataTable
        ' The market is passed with its spaces removed, for example "Markt A1" as "MarktA1". The
        ' test expects the fill to still find exactly the one row inserted above.
        Assert.Equal(1, adapter.FillByManuellMArkt(table, markt.Replace(" ", "")))
        Dim guid = CInt(table.Rows(0)("GUID"))
        Assert.Equal(wann, table.Rows(0)("BESTELLT_WANN"))
        Assert.Equal(True, table.Rows(0)("MANUELL"))
        Assert.Equal(DBNull.Value, table.Rows(0)("GERAET"))

        ' The row version is read straight from the table, as the adapter would have read it with
        ' the row.
        Dim version = DirectCast(Order(guid)("TIMESTAMP1"), Byte())
        ' The version matches the one stored, so exactly one row is updated. Because the update
        ' changes the row, the server gives the row a new rowversion, and the version variable is
        ' now out of date.
        Assert.Equal(1, adapter.Update("Toner cyan", 3, markt, True, "tester", wann, "MX-4", _tag, "B-1", guid, version, guid))
        Assert.Equal(3, Order(guid)("MENGE"))
        ' the row has changed since it was read: the old row version no longer matches
        Assert.Equal(0, adapter.Update("Toner cyan", 5, markt, True, "tester", wann, "MX-4", _tag, "B-2", guid, version, guid))
        ' The rejected update leaves the values written by the first update in place.
        Assert.Equal("B-1", Order(guid)("BESTELLNR"))
    End Sub

    <Fact>
    Public Sub Command_parameters_of_every_type_arrive_as_their_values()
        Using con As New SqlConnection(TestDb.ConnectionString)
            con.Open()
            ' typed as the generated adapters type them
            Dim cmd As New SqlCommand("SELECT @VarChar AS vVarChar, @VarChar1024 AS vVarChar1024, @NVarChar AS vNVarChar, @Int AS vInt, " &
                                      "@BigInt AS vBigInt, @Decimal AS vDec, @Float AS vFloat, @DateTime AS vDateTime, @Date AS vDate, " &
                                      "@Bit AS vBit, @Timestamp AS vTs, @NullInt AS vNullInt, @NullVarChar AS vNullVarChar", con)
            cmd.Parameters.Add("@VarChar", SqlDbType.VarChar).Value = "Größe 'A4'"
            cmd.Parameters.Add("@VarChar1024", SqlDbType.VarChar, 1024).Value = "Markt 1"
            ' AddWithValue with a String sends NVARCHAR. That keeps the symbol, which a VARCHAR
            ' parameter need not keep. The VARCHAR parameter above carries only umlauts and an
            ' apostrophe.
            cmd.Parameters.AddWithValue("@NVarChar", "Zürich ☺")
            cmd.Parameters.Add("@Int", SqlDbType.Int, 4).Value = 42
            cmd.Parameters.Add("@BigInt", SqlDbType.BigInt).Value = 1L << 40
            ' Precision 10 and scale 2 hold 12.34 exactly, so the decimal comes back equal.
            cmd.Parameters.Add(New SqlParameter("@Decimal", SqlDbType.Decimal) With {.Precision = 10, .Scale = 2, .Value = 12.34D})
            ' 0.375 is exact in binary floating point, so a strict equality check is sound here.
            cmd.Parameters.Add("@Float", SqlDbType.Float).Value = 0.375
            ' The value has whole seconds, so the datetime type's rounding of milliseconds cannot
            ' change it.
            cmd.Parameters.Add("@DateTime", SqlDbType.DateTime, 8).Value = New Date(2014, 12, 24, 10, 11, 12)
            cmd.Parameters.Add("@Date", SqlDbType.Date).Value = New Date(2015, 1, 2)
            cmd.Parameters.Add("@Bit", SqlDbType.Bit, 1).Value = True
            cmd.Parameters.Add("@Timestamp", SqlDbType.Timestamp).Value = New Byte() {0, 0, 0, 0, 0, 0, 7, 208}
            cmd.Parameters.Add("@NullInt", SqlDbType.Int).Value = DBNull.Value
            cmd.Parameters.Add("@NullVarChar", SqlDbType.VarChar, 50).Value = DBNull.Value
            Using r = cmd.ExecuteReader()
                Assert.True(r.Read())
                Assert.Equal("Größe 'A4'", r("vVarChar"))
                Assert.Equal("Markt 1", r("vVarChar1024"))
                Assert.Equal("Zürich ☺", r("vNVarChar"))
                Assert.Equal(42, r("vInt"))
                Assert.Equal(1L << 40, r("vBigInt"))
                Assert.Equal(12.34D, r("vDec"))
                Assert.Equal(0.375, r("vFloat"))
                Assert.Equal(New Date(2014, 12, 24, 10, 11, 12), r("vDateTime"))
                Assert.Equal(New Date(2015, 1, 2), r("vDate"))
                Assert.True(CBool(r("vBit")))
                Assert.Equal(New Byte() {0, 0, 0, 0, 0, 0, 7, 208}, r("vTs"))
                Assert.True(r.IsDBNull(r.GetOrdinal("vNullInt")))
                Assert.True(r.IsDBNull(r.GetOrdinal("vNullVarChar")))
            End Using

            ' an update that leaves the row as it is still counts it, as SQL Server does: the adapters'
            ' optimistic-concurrency checks read 0 as "changed by someone else"
            Dim update As New SqlCommand("UPDATE TBSTATUS SET BEZEICHNUNG = @BEZEICHNUNG WHERE (GUID = @Original_GUID)", con)
            update.Parameters.Add("@BEZEICHNUNG", SqlDbType.VarChar).Value = "OK"
            ' Expects a TBSTATUS row with GUID 1. Whether or not BEZEICHNUNG is already "OK", one
            ' row must be reported.
            update.Parameters.Add("@Original_GUID", SqlDbType.Int, 4).Value = 1
            Assert.Equal(1, update.ExecuteNonQuery())
        End Using
    End Sub

End Class
