Imports System.IO
Imports System.Reflection
Imports System.Xml.Linq

''' <summary>FMMain's imports: device reports (XML, tsbImport/tsbImport1/tsbImport2) and order confirmations (.xls).</summary>
<Collection("UI")>
Public Class ImportTests

    ''' <summary>
    ''' Each test class instance gets its own temp folder, named with a fresh Guid, so files one
    ''' test writes never reach another test's import run; the constructor points all three
    ''' configured folders beneath it.
    ''' </summary>
    Private ReadOnly _ordner As String = Path.Combine(Path.GetTempPath(), "bramevio_xml_" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Today as dd.MM.yyyy serves as both the date part of every report name Bericht builds and the
    ''' MELDEDATUM the assertions look for in the tracking tables.
    ''' </summary>
    Private ReadOnly _datum As String = Date.Today.ToString("dd.MM.yyyy")
    ''' <summary>
    ''' Client code that the constructor inserts with SUPPLYWATCH = 1. Bericht puts it at the start
    ''' of each file name, e.g. "K&lt;uid&gt; - &lt;contract&gt;_ALLIN_&lt;date&gt;_1.xml".
    ''' </summary>
    Private ReadOnly _kz As String = "K" & Uid()
    Private ReadOnly _vertrag As String = Uid()
    Private ReadOnly _markt As String = "Markt " & Uid()
    ''' <summary>
    ''' Key of the contract row made in the constructor; ReadOnly, so only New can set it. Tests use
    ''' it as VERTRAG_ID for reference-list serials and to query TBGERAETE_NOTINLIST.
    ''' </summary>
    Private ReadOnly _vertragId As Integer

    ' A client with SupplyWatch, a contract whose reference list holds one serial, the import folder
    ' with its archive.
    Public Sub New()
        ' The connection setting is set first, before any FMMain or configuration query runs
        ' against the database.
        Global.BRAMEVIO.My.MySettings.Default.ConfigConnectionString = TestDb.ConnectionString
        ' Only the archive is created here. The Fehler folder is expected to appear beneath
        ' _ordner once a file is rejected, and the sample test deletes Archiv again.
        Directory.CreateDirectory(Path.Combine(_ordner, "Archiv"))
        ' Configuration row GUID = 1 points at this instance's folders: XML input, its Archiv
        ' subfolder, and a Bestellungen folder that only the order-confirmation test creates on
        ' disk.
        Sql("UPDATE TBKONFIGURATION SET IMPORT_XML = @p0, IMPORT_XMLARCHIV = @p1, IMPORT_BESTELLUNGEN = @p2 WHERE GUID = 1",
                _ordner, _ordner & "\Archiv", Path.Combine(_ordner, "Bestellungen"))
        Sql("INSERT INTO TBMANDANTEN (NAME, KENNZEICHEN, SUPPLYWATCH) VALUES (@p0, @p1, 1)", "Mandant " & _kz, _kz)
        ' The value kept here is later used as VERTRAG_ID when reference-list rows are added for
        ' this contract.
        _vertragId = NewId("INSERT INTO TBVERTRAEGE (VERTRAGSNR, ERFASSTWER) VALUES (@p0, 'test')", _vertrag)
    End Sub

    ''' <summary>A report as the README describes it: devices (name, serial) with three supplies each.</summary>
    Private Function Bericht(vertrag As String, nr As Integer, ParamArray geraete As String()) As String
        ' Short form with the default client _kz, duplex count "10" and display name "Modell
        ' <serial>".
        Return Bericht(_kz, vertrag, nr, geraete)
    End Function

    ''' <summary>
    ''' Writes one report into the watched folder and returns only the file name, not the path,
    ''' because tests compare it with DATEINAME and look for it under Archiv or Fehler. a4duplex is
    ''' written unchanged, so a non-number such as "viele" makes the device insert fail. modell
    ''' replaces every device's display name, so several devices can share one model.
    ''' </summary>
    Private Function Bericht(kz As String, vertrag As String, nr As Integer, geraete As String(), Optional a4duplex As String = "10", Optional modell As String = Nothing) As String
        ' With kz "K1", vertrag "4711" and nr 2 the name is "K1 - 4711_ALLIN_<date>_2.xml"; nr
        ' keeps several reports of one contract and day apart.
        Dim name = kz & " - " & vertrag & "_ALLIN_" & _datum & "_" & nr & ".xml"
        ' The root carries the market as an attribute. Each serial becomes one Geraet with fixed
        ' address, model number and page count. For each of Black, Cyan and Magenta it gets part
        ' number P-<colour>, cartridge serial S-<colour><device serial> and level 40. So one
        ' device yields three supplies, and two devices yield the six counted in the first test.
        Dim xml = New XElement("Geraete", New XAttribute("Markt", _markt),
            geraete.Select(Function(g) New XElement("Geraet",
                New XElement("displayname", If(modell, "Modell " & g)), New XElement("ipv4address", "10.0.0.1"),
                New XElement("serialnumber", g), New XElement("devicemodelnumber", "M1"), New XElement("pagecount", "1200"), New XElement("printsheetusage.isoandjisa4.duplexsheets", a4duplex),
                {"Black", "Cyan", "Magenta"}.SelectMany(Function(f) {
                    New XElement("Supply" & f & "Cartridge.PartNumber", "P-" & f),
                    New XElement("Supply" & f & "Cartridge.SerialNumber", "S-" & f & g),
                    New XElement("Supply" & f & "Cartridge.Level", "40")}))))
        xml.Save(Path.Combine(_ordner, name))
        Return name
    End Function

    ''' <summary>Runs an import button and waits until the worker has ended; the message boxes are answered.</summary>
    Private Shared Sub Importieren(main As FMMain, button As ToolStripButton, Optional abbrechen As Boolean = False)
        ' All three toolbar import buttons are followed through the same worker field,
        ' bwXMLverarbeiten.
        Importieren(main, AddressOf button.PerformClick, "bwXMLverarbeiten", abbrechen)
    End Sub

    Private Shared Sub Importieren(main As FMMain, klick As Action, workerName As String, Optional abbrechen As Boolean = False)
        ' The worker is read from FMMain's non-public field by reflection before the click so its
        ' IsBusy can be polled. GetField returns Nothing for an unknown name, and GetValue then
        ' throws.
        Dim worker = CType(GetType(FMMain).GetField(workerName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main), ComponentModel.BackgroundWorker)
        klick()
        ' Cancel is clicked straight after the start, while the run is under way, so the import
        ' sees the cancellation.
        If abbrechen Then main.tsbtnAbbrechen.PerformClick()
        ' The wait lasts until both the worker and the progress bar are gone, up to 60 s.
        ' WaitUntil pumps the message loop, so the completion handler and its answered message
        ' boxes run here. Its result is ignored; the next line asserts instead.
        MainWindow.WaitUntil(Function() Not worker.IsBusy AndAlso Not main.tsProgressBar.Available, 60000)
        Assert.False(worker.IsBusy, "import did not end")
    End Sub

    ''' <summary>
    ''' Converts a scalar query result with CInt; the queries here are COUNT(*).
    ''' </summary>
    Private Shared Function Zahl(sql As String, ParamArray werte As Object()) As Integer
        Return CInt(TestDb.Sql(sql, werte))
    End Function

    <Fact>
    Public Sub Two_reports_one_for_an_unknown_contract_are_imported_archived_and_rejected()
        ' Serial a is put into the contract's reference list and b is not. The second report uses
        ' a contract number that has no TBVERTRAEGE row.
        Dim a = "SN" & Uid()
        Dim b = "SN" & Uid()
        Dim fremd = Uid()
        Sql("INSERT INTO TBPRODUKT_VERTRAG (VERTRAG_ID, SERIEN_NR, MODELL_NAME, ERFASSTWER) VALUES (@p0, @p1, @p2, 'test')", _vertragId, a, "Modell " & a)
        Dim gut = Bericht(_vertrag, 1, a, b)
        Dim schlecht = Bericht(fremd, 2, "SN" & Uid(), "SN" & Uid())

        ' Every message box is answered OK. Disposing the Using ends both the answering and the
        ' form.
        Using boxen = MessageBoxes.Answer(DialogResult.OK), main As New FMMain()
            main.Show()
            Importieren(main, main.tsbImport)
            ' Of the two files, only the report of the existing contract counts as processed.
            Assert.Contains("Es wurden 1 Dateien erfolgreich verarbeitet!", MessageBoxes.Texts)

            main.Close()
        End Using

        ' device and supply tracking rows of the known contract's report, none of the other
        Assert.Equal(2, Zahl("SELECT COUNT(*) FROM TBGERAETE_VERFOLGUNG WHERE DATEINAME = @p0 AND MELDEDATUM = @p1 AND MARKT = @p2 AND VERTRAG = @p3 AND KD_KZ = @p4", gut, _datum, _markt, _vertrag, _kz))
        ' Two devices times three colours gives 6 supply rows, each with the level 40 that Bericht
        ' writes.
        Assert.Equal(6, Zahl("SELECT COUNT(*) FROM TBSUPPLY_VERFOLGUNG S INNER JOIN TBGERAET G ON G.GUID = S.GERAET_ID WHERE G.SERIENNR IN (@p0, @p1) AND S.LEVEL = 40 AND S.MELDEDATUM = @p2", a, b, _datum))
        ' Device a's current supplies appear as supply name plus cartridge serial, sorted by name
        ' so the order is fixed.
        Assert.Equal({"SupplyBlackCartridge S-Black" & a, "SupplyCyanCartridge S-Cyan" & a, "SupplyMagentaCartridge S-Magenta" & a},
                     Liste("SELECT CONCAT(SUPPLY_BEZ, ' ', SERIENNR) FROM VWSUPPLIES_AKTUELL WHERE GERAET_ID = (SELECT GUID FROM TBGERAET WHERE SERIENNR = @p0) ORDER BY SUPPLY_BEZ", a))
        ' The rejected report leaves no device tracking rows.
        Assert.Equal(0, Zahl("SELECT COUNT(*) FROM TBGERAETE_VERFOLGUNG WHERE DATEINAME = @p0", schlecht))
        ' device b is not in the reference list, the other report's contract does not exist
        Assert.Equal({"Modell " & b}, Liste("SELECT MODELL_NAME FROM TBGERAETE_NOTINLIST WHERE VERTRAG_ID = @p0 AND MARKT = @p1", _vertragId, _markt))
        ' The unknown contract number is stored together with the rejected file's name and the
        ' market.
        Assert.Equal({schlecht}, Liste("SELECT DATEINAME FROM TBVERTRAG_NOTEXIST WHERE VERTRAGSNR = @p0 AND MARKT = @p1", fremd, _markt))
        ' Both reports carry the same market and date, yet exactly one date row is expected.
        Assert.Equal(1, Zahl("SELECT COUNT(*) FROM TBMELDEDATUM WHERE MELDEDATUM = @p0 AND MARKT = @p1", _datum, _markt))
        ' the files: one archived, one rejected
        Assert.True(File.Exists(Path.Combine(_ordner, "Archiv", gut)))
        Assert.True(File.Exists(Path.Combine(_ordner, "Fehler", schlecht)))
        ' GetFiles without a search option lists only the top folder, so this proves neither
        ' report was left behind; the Archiv and Fehler subfolders are not counted.
        Assert.Empty(Directory.GetFiles(_ordner))
    End Sub

    <Fact>
    Public Sub Two_devices_of_one_model_not_in_the_list_are_reported_once_each()
        Dim a = "SN" & Uid()
        Dim b = "SN" & Uid()
        ' Both devices get the display name "Modell Z", and neither serial is in the reference
        ' list.
        Bericht(_kz, _vertrag, 1, {a, b}, modell:="Modell Z")
        Using boxen = MessageBoxes.Answer(DialogResult.OK), main As New FMMain()
            main.Show()
            Importieren(main, main.tsbImport)
            main.ToolStripButton30.PerformClick()
            ' After ToolStripButton30 is clicked, the not-in-list grid of the default
            ' frmImport_Report instance is read.
            Dim grid = Global.BRAMEVIO.My.MyProject.Forms.frmImport_Report.VWNotInListDataGridView
            ' Rows are filtered on a first cell equal to this contract number, so rows left by
            ' other contracts are ignored. Both serials must be listed once, compared in sorted
            ' order.
            Assert.Equal({a, b}.OrderBy(Function(s) s), grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) _vertrag.Equals(r.Cells(0).Value)).
                                                         Select(Function(r) CStr(r.Cells("SERIENNR").Value)).OrderBy(Function(s) s))
            grid.FindForm().Close()
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub The_sample_report_imports()
        Dim beispiel = "K1 - 4711_ALLIN_15.03.2024_Bericht.xml"
        ' The sample lies five folder levels above the test binaries, in 003_BRAMEVIO\Samples. Its
        ' name fixes client K1, contract 4711 and the report date.
        File.Copy(Path.GetFullPath(Path.Combine(My.Application.Info.DirectoryPath, "..", "..", "..", "..", "..", "003_BRAMEVIO", "Samples", beispiel)), Path.Combine(_ordner, beispiel))
        ' Client K1 and contract 4711 are inserted only when missing, since the sample names fixed
        ' codes that may remain from earlier runs.
        Sql("INSERT INTO TBMANDANTEN (NAME, KENNZEICHEN, SUPPLYWATCH) SELECT 'Mandant K1', 'K1', 1 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM TBMANDANTEN WHERE KENNZEICHEN = 'K1')")
        Sql("INSERT INTO TBVERTRAEGE (VERTRAGSNR, ERFASSTWER) SELECT '4711', 'test' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM TBVERTRAEGE WHERE VERTRAGSNR = '4711')")
        ' Rows of these cartridge serials may remain from earlier runs, so the count before the
        ' import is taken and only the difference is compared with 6.
        Dim zeilen = "SELECT COUNT(*) FROM TBSUPPLY_VERFOLGUNG WHERE SERIENNR IN ('CB-0001', 'CC-0002', 'CM-0003', 'CY-0004', 'CB-0101', '4711Serial') AND MELDEDATUM = '15.03.2024'"
        Dim vorher = Zahl(zeilen)
        Directory.Delete(Path.Combine(_ordner, "Archiv"))    ' a first import: the archive folder is made then

        Using boxen = MessageBoxes.Answer(DialogResult.OK), main As New FMMain()
            main.Show()
            Importieren(main, main.tsbImport)
            main.Close()
        End Using

        ' MessageBoxes.Texts is still read after the Using has ended.
        Assert.Contains("Es wurden 1 Dateien erfolgreich verarbeitet!", MessageBoxes.Texts)
        Assert.True(File.Exists(Path.Combine(_ordner, "Archiv", beispiel)))
        Assert.Equal(6, Zahl(zeilen) - vorher)
    End Sub

    <Fact>
    Public Sub Empty_folder_gives_the_message_and_cancel_leaves_the_files()
        Using boxen = MessageBoxes.Answer(DialogResult.OK), main As New FMMain()
            main.Show()
            Importieren(main, main.tsbImport1)
            ' With the folder still empty, tsbImport1 only reports that nothing is there, naming
            ' the watched folder.
            Assert.Contains("Keine Dateien zum Verarbeiten vorhanden!" & vbNewLine & "Überwachter Ordner: " & vbNewLine & _ordner, MessageBoxes.Texts)

            Dim name = Bericht(_vertrag, 1, "SN" & Uid())
            ' Cleared so the next assertion sees only the texts of the cancelled run.
            MessageBoxes.Texts.Clear()
            Importieren(main, main.tsbImport2, abbrechen:=True)
            Assert.Equal({"Der Importvorgang wurde abgebrochen."}, MessageBoxes.Texts)
            ' After cancelling, the report is still in the input folder; it was neither archived
            ' nor rejected.
            Assert.True(File.Exists(Path.Combine(_ordner, name)))
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Unreadable_file_and_failing_device_go_to_Fehler_and_without_SupplyWatch_no_supplies_are_tracked()
        Dim ohneSW = "K" & Uid()
        ' A client without SupplyWatch (SUPPLYWATCH = 0); name and code are the same value.
        Sql("INSERT INTO TBMANDANTEN (NAME, KENNZEICHEN, SUPPLYWATCH) VALUES (@p0, @p0, 0)", ohneSW)
        Dim kaputt = _kz & " - " & _vertrag & "_ALLIN_" & _datum & "_1.xml"
        ' A truncated document that cannot be parsed, named like a report with number 1.
        File.WriteAllText(Path.Combine(_ordner, kaputt), "<Geraete><Geraet>")
        ' A duplex count of "viele" makes the device insert fail for this file.
        Dim falsch = Bericht(_kz, _vertrag, 2, {"SN" & Uid()}, a4duplex:="viele")
        Dim c = "SN" & Uid()
        ' This report belongs to the client without SupplyWatch: its device is tracked, but its
        ' supplies are not.
        Dim ohne = Bericht(ohneSW, _vertrag, 3, {c})

        Using boxen = MessageBoxes.Answer(DialogResult.OK), main As New FMMain()
            main.Show()
            Importieren(main, main.tsbImport)
            main.Close()
        End Using

        Assert.Contains(MessageBoxes.Texts, Function(t) t.StartsWith("Fehler beim Lesen der XML-Datei:" & vbNewLine & "Datei: " & kaputt))
        Assert.Contains(MessageBoxes.Texts, Function(t) t.StartsWith("Fehler bei Insert des Gerätedatensatzes:" & vbNewLine & "Datei: " & falsch))
        ' Of the three files, only the report of the client without SupplyWatch counts as
        ' processed.
        Assert.Contains("Es wurden 1 Dateien erfolgreich verarbeitet!", MessageBoxes.Texts)
        Assert.True(File.Exists(Path.Combine(_ordner, "Fehler", kaputt)))
        Assert.True(File.Exists(Path.Combine(_ordner, "Fehler", falsch)))
        Assert.True(File.Exists(Path.Combine(_ordner, "Archiv", ohne)))
        Assert.Equal(1, Zahl("SELECT COUNT(*) FROM TBGERAETE_VERFOLGUNG WHERE DATEINAME = @p0", ohne))
        ' No supply tracking rows are joined to device c.
        Assert.Equal(0, Zahl("SELECT COUNT(*) FROM TBSUPPLY_VERFOLGUNG S INNER JOIN TBGERAET G ON G.GUID = S.GERAET_ID WHERE G.SERIENNR = @p0", c))
    End Sub

    ' Reading .xls needs the Jet OLE DB provider, a Windows DLL: under Mono the file stays (README).
    <Fact>
    Public Sub Order_confirmations_are_counted_on_the_tab_and_without_the_Jet_provider_stay_in_the_folder()
        Dim ordner = Path.Combine(_ordner, "Bestellungen")
        Directory.CreateDirectory(ordner)
        File.WriteAllBytes(Path.Combine(ordner, "Bestellung_1.xls"), {0})

        Using boxen = MessageBoxes.Answer(DialogResult.OK), main As New FMMain()
            main.Show()
            main.TCMain.SelectedIndex = 0
            main.TCUebersicht.SelectedTab = main.tpGeraet_Order
            main.TCGeraeteOrder.SelectedTab = main.TabPageBestell_Import
            Assert.Equal("Import Bestellungen" & vbNewLine & "Unverarbeitet: 1 Files", main.btnImportBestellungen.Text)
            Importieren(main, AddressOf main.btnImportBestellungen.PerformClick, "bwBestellungen_verarbeiten")
            main.Close()
        End Using

        Assert.Contains("Datei: " & vbNewLine & Path.Combine(ordner, "Bestellung_1.xls") & vbNewLine & " wurde nicht verarbeitet!", MessageBoxes.Texts)
        Assert.Contains(MessageBoxes.Texts, Function(t) t.StartsWith("Keine Dateien zum Verarbeiten vorhanden oder"))
        Assert.True(File.Exists(Path.Combine(ordner, "Bestellung_1.xls")))
    End Sub

    Private Shared Function Liste(sql As String, ParamArray werte As Object()) As List(Of String)
        Dim werteListe As New List(Of String)
        Using con As New SqlClient.SqlConnection(TestDb.ConnectionString), cmd = con.CreateCommand()
            cmd.CommandText = sql
            For i = 0 To werte.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, werte(i))
            Next
            con.Open()
            Using r = cmd.ExecuteReader()
                While r.Read()
                    werteListe.Add(r.GetString(0))
                End While
            End Using
        End Using
        Return werteListe
    End Function
End Class
