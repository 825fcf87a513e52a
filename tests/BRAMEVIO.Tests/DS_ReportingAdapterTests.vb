Imports BRAMEVIO.DS_ReportingTableAdapters

''' <summary>The table adapters of DS_Reporting (002) against the stand-in database, on rows the test writes first.</summary>
<Collection("UI")>
Public Class DS_ReportingAdapterTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test fills its own copy of this DataSet.
    ''' </summary>
    Private ReadOnly ds As New BRAMEVIO.DS_Reporting

    <Fact>
    Public Sub VWNotInList_lists_reported_devices_missing_from_the_reference_list()
        ' Every adapter is pointed at TestDb.ConnectionString before Fill. Otherwise it would use
        ' the connection string it was generated with.
        Dim ta As New VWNotInListTableAdapter : ta.Connection.ConnectionString = TestDb.ConnectionString
        ' NeuesGeraet(False) stores the device with AKTIV_REFLISTE = 0. The row then written to
        ' TBGERAETE_NOTINLIST carries only contract, model and market, yet the view is expected to
        ' return the device's serial number.
        Dim g = NeuesGeraet(False)
        Sql("INSERT INTO TBGERAETE_NOTINLIST (VERTRAG_ID, MODELL_NAME, MARKT, ERFASSTWER) VALUES (@p0, @p1, @p2, 'import')", g.VertragId, g.Modell, g.Markt)
        ta.Fill(ds.VWNotInList)
        Dim r = Zeilen(ds.VWNotInList, "VERTRAGSNR", g.VertragsNr).Single()
        Assert.Equal(g.Serial, r("SERIENNR")) : Assert.Equal(g.Modell, r("MODELL_NAME")) : Assert.Equal("import", r("ERFASSTWER"))
    End Sub

    <Fact>
    Public Sub TBVERTRAG_NOTEXIST_records_lists_and_clears_unknown_contracts()
        Dim ta As New TBVERTRAG_NOTEXISTTableAdapter : ta.Connection.ConnectionString = TestDb.ConnectionString
        Dim u = Uid()
        ' The insert passes no ERFASSTWANN value, and the assertion expects it back as a Date.
        ' That means the database has to fill the value in.
        ta.Insert("V" & u, "Markt " & u, "datei_" & u & ".xml")
        ta.Fill(ds.TBVERTRAG_NOTEXIST)
        Dim r = Zeilen(ds.TBVERTRAG_NOTEXIST, "VERTRAGSNR", "V" & u).Single()
        Assert.Equal("datei_" & u & ".xml", r("DATEINAME")) : Assert.IsType(Of Date)(r("ERFASSTWANN"))
        ' Delete takes no arguments. Because Fill clears the table first, the zero-row assertion
        ' requires the whole table to be empty, so other tests' rows in this table are removed
        ' too.
        ta.Delete()
        ta.Fill(ds.TBVERTRAG_NOTEXIST)
        Assert.Equal(0, ds.TBVERTRAG_NOTEXIST.Rows.Count)
    End Sub

    <Fact>
    Public Sub VWGERAET_MELDUNG_FEHLT_lists_devices_without_a_report_today()
        Dim ta As New VWGERAET_MELDUNG_FEHLTTableAdapter : ta.Connection.ConnectionString = TestDb.ConnectionString
        ' Two devices share the same market. The first one reported today through GETDATE. The
        ' second one's MELDEDATUM is moved two days back, so it is the only row expected. The view
        ' returns MELDEDATUM as text in dd.MM.yyyy form.
        Dim g = NeuesGeraet(), still = NeuesGeraetZu(g, "S" & g.Serial, True)
        Sql("UPDATE TBGERAET SET MELDEDATUM = @p0 WHERE GUID = @p1", Date.Today.AddDays(-2), still)
        ta.Fill(ds.VWGERAET_MELDUNG_FEHLT)
        Dim r = Zeilen(ds.VWGERAET_MELDUNG_FEHLT, "MARKT", g.Markt).Single()
        Assert.Equal("S" & g.Serial, r("SERIENNR")) : Assert.Equal(g.Mandant, r("MANDANT"))
        Assert.Equal(Date.Today.AddDays(-2).ToString("dd.MM.yyyy"), r("MELDEDATUM"))
    End Sub

    <Fact>
    Public Sub VWSUPPLY_OHNE_ZO_lists_todays_supply_reports_without_assignment()
        Dim ta As New VWSUPPLY_OHNE_ZOTableAdapter : ta.Connection.ConnectionString = TestDb.ConnectionString
        Dim g = NeuesGeraet()
        ' Only part Q1 is assigned to the device's model. Both Q1 and Q9 are then tracked for the
        ' device, so the single expected row is Q9 with KEINE_ZUORDNUNG set. Its MELDEDATUM text
        ' comes back as a Date.
        Sql("INSERT INTO TBGERAET_SUPPLY_ZUORDNUNG (GERAET_BEZ, SUPPLY_ID, PARTNUMBER, PARTNUMBER_ORDER, ERFASSTWER) VALUES (@p0, 1, 'Q1', 'Q1', 'test')", g.Modell)
        For Each part In {"Q1", "Q9"}
            Sql("INSERT INTO TBSUPPLY_VERFOLGUNG (BEZEICHNUNG, SERIENNR, LEVEL, PARTNUMBER, ERFASSTWER, GERAET_ID, MELDEDATUM) VALUES (@p0, 'C', 40, @p0, 'test', @p1, '01.03.2026')", part, g.Id)
        Next
        ta.Fill(ds.VWSUPPLY_OHNE_ZO)
        Dim r = Zeilen(ds.VWSUPPLY_OHNE_ZO, "SERIENNR", g.Serial).Single()
        Assert.Equal("Q9", r("PARTNUMBER")) : Assert.Equal(#3/1/2026#, r("MELDEDATUM")) : Assert.Equal(True, r("KEINE_ZUORDNUNG"))
    End Sub

    <Fact>
    Public Sub VWSILENT_SUPPLIES_lists_supplies_silent_for_three_days()
        Dim ta As New VWSILENT_SUPPLIESTableAdapter : ta.Connection.ConnectionString = TestDb.ConnectionString
        Dim g = NeuesGeraet()
        ' Both supplies are reported today by NeuerSupply. Moving one to four days back makes it
        ' the only row expected in the view.
        Dim still = NeuerSupply(g, "TonerBlack", 30, 1)
        NeuerSupply(g, "TonerCyan", 30, 1)
        Sql("UPDATE TBSUPPLIES SET MELDEDATUM = @p0 WHERE GUID = @p1", Date.Today.AddDays(-4), still)
        ta.Fill(ds.VWSILENT_SUPPLIES)
        Dim r = Zeilen(ds.VWSILENT_SUPPLIES, "SERIENNR", g.Serial).Single()
        Assert.Equal("TonerBlack", r("SUPPLY_BEZ")) : Assert.Equal(Date.Today.AddDays(-4), r("MELDEDATUM"))
    End Sub

    <Fact>
    Public Sub VWSUPPLIES_NICHT_DEF_lists_supplies_whose_part_number_is_not_assigned()
        Dim ta As New VWSUPPLIES_NICHT_DEFTableAdapter : ta.Connection.ConnectionString = TestDb.ConnectionString
        Dim g = NeuesGeraet()
        ' The model's assignment lists part P1, and NeuerSupply gives every supply that part.
        ' Changing one supply to P9 makes it the only supply reported as not defined.
        Sql("INSERT INTO TBGERAET_SUPPLY_ZUORDNUNG (GERAET_BEZ, SUPPLY_ID, PARTNUMBER, PARTNUMBER_ORDER, ERFASSTWER) VALUES (@p0, 1, 'P1', 'P1', 'test')", g.Modell)
        NeuerSupply(g, "TonerBlack", 30, 1)
        Dim ohne = NeuerSupply(g, "TonerCyan", 30, 1)
        Sql("UPDATE TBSUPPLIES SET PARTNUMBER = 'P9' WHERE GUID = @p0", ohne)
        ta.Fill(ds.VWSUPPLIES_NICHT_DEF)
        Dim r = Zeilen(ds.VWSUPPLIES_NICHT_DEF, "SERIENNR", g.Serial).Single()
        Assert.Equal("TonerCyan", r("SUPPLY_BEZ")) : Assert.Equal("P9", r("PARTNUMBER"))
    End Sub

    <Fact>
    Public Sub VWSILENT_GERAET_lists_reference_list_devices_without_a_recent_report()
        Dim ta As New VWSILENT_GERAETTableAdapter : ta.Connection.ConnectionString = TestDb.ConnectionString
        Dim g = NeuesGeraet()
        ' The contract's reference list gets two entries. One is the device's own serial, which
        ' reported today; the other has no device at all. Only the second is expected to be listed
        ' as silent.
        For Each serial In {g.Serial, "NIE" & g.U}
            Sql("INSERT INTO TBPRODUKT_VERTRAG (VERTRAG_ID, SERIEN_NR, PRODUKT_NR, MODELL_NAME, ERFASSTWER) VALUES (@p0, @p1, 'P1', @p2, 'test')", g.VertragId, serial, g.Modell)
        Next
        ta.Fill(ds.VWSILENT_GERAET)
        Dim r = Zeilen(ds.VWSILENT_GERAET, "VERTRAGSNR", g.VertragsNr).Single()
        Assert.Equal("NIE" & g.U, r("SERIEN_NR")) : Assert.Equal(g.Modell, r("MODELL_NAME"))
    End Sub
End Class
