Imports System.Data.SqlClient
Imports System.IO
Imports Supply_Supervisor

''' <summary>The jobs of 001's main window, driven through FMMain on the stand-in database.</summary>
<Collection("UI")>
Public Class FMMainTests

    ''' <summary>
    ''' Both layout files live beside the program, so tests set or delete them before Start to
    ''' control which layout is loaded.
    ''' </summary>
    Private Shared ReadOnly LayoutOrder As String = Path.Combine(Application.StartupPath, "VWGERAET_ORDERDG.xml")
    Private Shared ReadOnly LayoutSupplies As String = Path.Combine(Application.StartupPath, "VWSUPPLIES_DG.xml")

    <Fact>
    Public Sub Start_ShowsUserMachineConnectionAndClock_FillsTheGrids_AndLoadsTheLayouts()
        ' Seeded before Start, so the first fill of the order grid already lists the device.
        Dim device = Program.Device("Start-Drucker", "Markt Start")
        Program.Supply(device, "Toner Start", 5, 2)
        File.WriteAllText(LayoutOrder, "<Layout><Column Field=""DEVICE"" DisplayIndex=""0"" Width=""222"" Visible=""True"" /></Layout>")
        ' Entries are index/width pairs ended by $: "0/61$" gives column 0 a width of 61, so the
        ' seven entries expect widths 61 to 67 in column order.
        Settings("TBSTATUSDataGridView") = "0/61$1/62$2/63$3/64$4/65$5/66$6/67$"

        Using boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = Program.Start()
            Assert.Empty(MessageBoxes.Texts)
            Assert.Equal(Environment.UserName, f.StatusUser.Text)
            Assert.StartsWith(My.Computer.Name & " - IP: ", f.Status_Machine.Text)
            Assert.EndsWith(" mit ConnectionString: " & TestDb.ConnectionString, f.Status_Connection.Text)
            ' The clock label holds its designer text until the form updates it; messages are
            ' pumped for up to two seconds, and the parsed time must lie within the last three.
            Dim tick = Now.AddSeconds(2)
            Do While Now < tick AndAlso f.Status_Clock.Text = "ToolStripStatusLabel1"
                Application.DoEvents()
            Loop
            Assert.InRange(CDate(f.Status_Clock.Text), Now.AddSeconds(-3), Now)

            Assert.Contains("Start-Drucker", Column(f.VWGERAET_ORDERDG, "DEVICE"))
            ' The settings tab is selected and messages are pumped so its controls are loaded
            ' before being read.
            f.TCMain.SelectedTab = f.tpEinstellungen
            Application.DoEvents()
            Assert.Contains("Bestellung erforderlich", Column(f.TBSTATUSDataGridView, "statusBezeichnung"))
            ' Both settings controls show the configuration row with GUID 1.
            Assert.Equal(CInt(Sql("SELECT STATUS_BEST FROM TBKONFIGURATION WHERE GUID = 1")), f.ComboBox2.SelectedValue)
            Assert.Equal(CStr(Sql("SELECT DEF_SW FROM TBKONFIGURATION WHERE GUID = 1")), f.DEF_SWTextBox.Text)

            ' 222 comes from the layout file written above, the seven widths from the setting.
            Assert.Equal(222, f.VWGERAET_ORDERDG.Columns("DEVICE").Width)
            Assert.Equal({61, 62, 63, 64, 65, 66, 67}, f.TBSTATUSDataGridView.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Width))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Close_SavesTheGridLayouts()
        ' Layouts and the status setting are cleared, so every value checked at the end was
        ' written by this test.
        File.Delete(LayoutOrder)
        File.Delete(LayoutSupplies)
        Settings("TBSTATUSDataGridView") = ""
        Using boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = Program.Start()
            ' Column 1 set to 123 becomes the second $ entry, "1/123", whose part after the slash
            ' is checked at the end.
            f.TBSTATUSDataGridView.Columns(1).Width = 123
            f.VWGERAET_ORDERDG.Columns("SERIENNR").Width = 77
            ' TabPage2 is shown before LEVEL is resized, in contrast to the session below that
            ' never shows it and must keep 88.
            f.TCUebersicht.SelectedTab = f.TabPage2
            Application.DoEvents()
            f.VWSUPPLIES_DG.Columns("LEVEL").Width = 88
            f.Close()
            ' a session that never shows the supplies keeps their layout for the next
            Program.Start().Close()
            f = Program.Start()
            f.TCUebersicht.SelectedTab = f.TabPage2
            Application.DoEvents()
            Assert.Equal(88, f.VWSUPPLIES_DG.Columns("LEVEL").Width)
            f.Close()
            Assert.Empty(MessageBoxes.Texts)
        End Using

        ' SERIENNR keeps DisplayIndex 2 and the width 77 set above; Visible is written as True.
        Assert.Contains("<Column Field=""SERIENNR"" DisplayIndex=""2"" Width=""77"" Visible=""True"" />", File.ReadAllText(LayoutOrder))
        Assert.Equal("123", CStr(Settings("TBSTATUSDataGridView")).Split("$"c)(1).Split("/"c)(1))
        ' Split on $ leaves one empty piece after the trailing $, so Length - 1 counts entries: 14
        ' columns for the device supplies grid and 8 for the to-order grid, though neither was
        ' touched.
        Assert.Equal(14, CStr(Settings("VWSUPPLIES_GERAETDataGridView")).Split("$"c).Length - 1)
        Assert.Equal(8, CStr(Settings("VWSUPPLIES_TO_ORDERDataGridView")).Split("$"c).Length - 1)
    End Sub

    <Fact>
    Public Sub Connect_StoresTheConnectionWhenConfirmed_AndPointsTheAdaptersAtIt()
        ' Same port fallback as TestDb, so the connection typed in reaches the same server.
        Dim port = If(Environment.GetEnvironmentVariable("SQL_PORT"), "1433")
        ' Yes confirms the question whether to store the working connection.
        Using boxes = MessageBoxes.Answer(DialogResult.Yes)
            Dim f = Program.Start()
            f.TCMain.SelectedTab = f.tpEinstellungen
            Application.DoEvents()
            f.txtServer.Text = "127.0.0.1," & port
            f.txtDatenbank.Text = "MC2_SUPPLYWATCH"
            f.txtUser.Text = "sa"
            f.txtPasswort.Text = "standin"
            f.BtnConnect.PerformClick()

            Assert.Equal({"Die Verbindung wurde erfolgreich aufgebaut!" & vbNewLine & "Möchten Sie diese Verbindung nun in der Anwendung speichern?"}, MessageBoxes.Texts)
            Dim stored As New SqlConnectionStringBuilder(Settings.ConfigConnectionString)
            Assert.Equal("127.0.0.1," & port, stored.DataSource)
            ' User and password were typed, so the stored string uses a SQL login, not integrated
            ' security; the adapter then carries exactly the stored string.
            Assert.False(stored.IntegratedSecurity)
            Assert.Equal(Settings.ConfigConnectionString, f.VWGERAET_ORDERTableAdapter.Connection.ConnectionString)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Connect_ReportsAServerThatDoesNotAnswer_AndKeepsTheStoredConnection()
        Using boxes = MessageBoxes.Answer(DialogResult.Yes)
            Dim f = Program.Start()
            f.TCMain.SelectedTab = f.tpEinstellungen
            Application.DoEvents()
            ' Port 1 on the local address is the server that does not answer.
            f.txtServer.Text = "127.0.0.1,1"
            f.txtDatenbank.Text = "MC2_SUPPLYWATCH"
            f.BtnConnect.PerformClick()

            Assert.StartsWith("Fehler beim Verbindungsaufbau: " & vbNewLine, Assert.Single(MessageBoxes.Texts))
            ' The failed attempt leaves the stored connection at the test database even with Yes
            ' as the answer, and the wait cursor is reset.
            Assert.Equal(TestDb.ConnectionString, Settings.ConfigConnectionString)
            Assert.Equal(Cursors.Default, f.Cursor)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SaveKonfig_WritesTheChangedDefaults()
        Using boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = Program.Start()
            Try
                f.TCMain.SelectedTab = f.tpEinstellungen
                Application.DoEvents()
                ' Each control gets focus before its value is set and the button gets focus before
                ' the click, so focus leaves each edited control before the save, as it would for
                ' a user.
                f.ComboBox1.Focus()
                f.ComboBox1.SelectedValue = 5
                f.DEF_SWTextBox.Focus()
                f.DEF_SWTextBox.Text = "15"
                f.btnSaveKonfig.Focus()
                f.btnSaveKonfig.PerformClick()

                Assert.Empty(MessageBoxes.Texts)
                Assert.Equal(5, CInt(Sql("SELECT STATUS_OK FROM TBKONFIGURATION WHERE GUID = 1")))
                Assert.Equal(15, CInt(Sql("SELECT DEF_SW FROM TBKONFIGURATION WHERE GUID = 1")))
                ' The change stamp shows the current user name after saving.
                Assert.Equal(Environment.UserName, f.GEAENDERTWERTextBox.Text)
            Finally
                ' Restores 1 and 10 even when an assertion fails, so other tests read these
                ' defaults.
                Sql("UPDATE TBKONFIGURATION SET STATUS_OK = 1, DEF_SW = 10 WHERE GUID = 1")
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Status_SaveStoresANewStatus_AndRefreshReadsTheStoredOnes()
        Dim typed = "Neu " & Uid()
        Dim outside = "Extern " & Uid()
        Using boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = Program.Start()
            f.TCMain.SelectedTab = f.tpEinstellungen
            Application.DoEvents()
            ' the grid's new-row line: under Mono the grid has already added it to the binding source
            Dim row = DirectCast(f.TBSTATUSBindingSource(f.TBSTATUSBindingSource.Count - 1), DataRowView)
            Assert.True(row.IsNew)
            row("BEZEICHNUNG") = typed
            row("BESCHREIBUNG") = "im Raster erfasst"
            ' EndEdit commits the new row before the save button is clicked.
            f.TBSTATUSBindingSource.EndEdit()
            f.tsbStatus_Save.PerformClick()

            Assert.Equal({"Status-Daten wurden erfolgreich gespeichert!"}, MessageBoxes.Texts)
            ' Saving fills ERFASSTWER with the current user name.
            Assert.Equal(Environment.UserName, Sql("SELECT ERFASSTWER FROM TBSTATUS WHERE BEZEICHNUNG = @p0", typed))

            ' Inserted behind the form's back, so only the refresh can bring it in; the typed
            ' status must survive the refresh too.
            Sql("INSERT INTO TBSTATUS (BEZEICHNUNG, ERFASSTWER) VALUES (@p0, 'TEST')", outside)
            f.tsbStatus_Refresh.PerformClick()
            ' Mono's DataGridView loses the rows of a refilled list while its new-row line is open, so
            ' the refreshed statuses are read from the binding source the grid shows.
            Dim shown = f.TBSTATUSBindingSource.Cast(Of DataRowView)().Select(Function(r) r("BEZEICHNUNG")).ToList()
            Assert.Contains(outside, shown)
            Assert.Contains(typed, shown)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SuppliesRefresh_MakesACheckBoxPerStatus_AndShowsTheSuppliesOfTheChosenStatus()
        Dim device = Program.Device("Supply-Drucker", "Markt Supply")
        Dim ok = Program.Supply(device, "Toner voll", 80, 1)
        Dim low = Program.Supply(device, "Toner leer", 2, 2)
        Using boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = Program.Start()
            f.TCUebersicht.SelectedTab = f.TabPage2
            Application.DoEvents()
            f.tsbSupplies_Refresh.PerformClick()

            ' One check box per TBSTATUS row, named grb followed by the status name, as
            ' "grbBestellung erforderlich" shows.
            Dim boxesShown = f.grbStati.Controls.OfType(Of CheckBox)().Select(Function(c) c.Name).ToList()
            Assert.Equal(CInt(Sql("SELECT COUNT(*) FROM TBSTATUS")), boxesShown.Count)
            Assert.Contains("grbBestellung erforderlich", boxesShown)

            ' Moving the status filter to GUID 2 shows the supply seeded with last argument 2 and
            ' hides the one with 1; GUID 1 then shows the other.
            f.TBWH_STATUSFILTERBindingSource.Position = f.TBWH_STATUSFILTERBindingSource.Find("GUID", 2)
            Assert.Contains(low, Column(f.VWSUPPLIES_DG, "SUPPLY_ID"))
            Assert.DoesNotContain(ok, Column(f.VWSUPPLIES_DG, "SUPPLY_ID"))
            f.TBWH_STATUSFILTERBindingSource.Position = f.TBWH_STATUSFILTERBindingSource.Find("GUID", 1)
            Assert.Contains(ok, Column(f.VWSUPPLIES_DG, "SUPPLY_ID"))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub GeraeteAbrufen_ListsTheDevicesAndTheirSupplies()
        Using boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = Program.Start()
            ' Seeded after Start, so only the refresh button can bring the device and toner in.
            Dim device = Program.Device("Geräte-Drucker", "Markt Geräte")
            Dim toner = Program.Supply(device, "Toner Geräte", 50, 1)
            f.TCUebersicht.SelectedTab = f.tpGeraete
            Application.DoEvents()
            f.tsbGeraeteRefresh.PerformClick()

            Assert.Contains(device, Column(f.TBGERAET_DG, "GUID"))
            Assert.Contains("Geräte-Drucker", Column(f.TBGERAET_DG, "BEZEICHNUNG"))
            ' The device supplies grid holds the supply id in the column named
            ' DataGridViewTextBoxColumn2.
            Assert.Contains(toner, Column(f.VWSUPPLIES_GERAETDataGridView, "DataGridViewTextBoxColumn2"))
            Assert.Equal(Cursors.Default, f.Cursor)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Orders_ShowEachDeviceWithItsSuppliesToOrder_AndTheOrderReport()
        Using boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = Program.Start()
            Dim device = Program.Device("Order-Drucker", "Markt Order")
            Dim toner = Program.Supply(device, "Toner fast leer", 3, 2)
            ' Two supplies are seeded with 2 and one with 1 at 90; only the first two must be
            ' listed to order.
            Dim drum = Program.Supply(device, "Trommel fast leer", 4, 2)
            Program.Supply(device, "Toner voll", 90, 1)
            f.tsbGeraeteOrderRefresh.PerformClick()

            Assert.Contains("Order-Drucker", Column(f.VWGERAET_ORDERDG, "DEVICE"))
            f.VWGERAET_ORDERBindingSource.Position = f.VWGERAET_ORDERBindingSource.Find("GERAET_ID", device)
            ' Ids are sorted so the check does not depend on row order.
            Assert.Equal({toner, drum}, Column(f.VWSUPPLIES_TO_ORDERDataGridView, "Column1").Cast(Of Integer).OrderBy(Function(i) i))

            ' FMMain's own ToolStripButton10 switches to TabPage3 with the order report.
            f.ToolStripButton10.PerformClick()
            Assert.Same(f.TabPage3, f.TabControl1.SelectedTab)
            ' The report viewer's children hold group boxes titled after their data, each with one
            ' grid; ToDictionary throws if two titles repeat, and Single if a box holds other than
            ' one grid.
            Dim shown = f.ReportViewer1.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.OfType(Of GroupBox)()).ToDictionary(
                Function(b) b.Text, Function(b) b.Controls.OfType(Of DataGridView)().Single())
            ' The report head lists one row per device in the order list.
            Assert.Equal(f.VWGERAET_ORDERBindingSource.Count, shown("Order_Kopf").Rows.Count)
            Assert.Equal({"Toner fast leer", "Trommel fast leer"}, Column(shown("Order_Pos"), "SUPPLY_BEZ").Cast(Of String).OrderBy(Function(s) s))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub FolderButtons_StoreTheChosenFolders_AndCancelKeepsThem()
        Dim xml = Program.NewFolder("xml-neu")
        Dim archiv = Program.NewFolder("archiv-neu")
        ' Answers are taken in click order: xml for Button1, archiv for btnFolderArchiv, and
        ' Nothing for the second Button1, the cancelled choice that must leave xml in place.
        Using boxes = MessageBoxes.Answer(DialogResult.OK, xml, archiv, Nothing)
            Dim f = Program.Start()
            f.TCMain.SelectedTab = f.tpEinstellungen
            Application.DoEvents()
            f.Button1.PerformClick()
            f.btnFolderArchiv.PerformClick()
            f.Button1.PerformClick()

            Assert.Equal(xml, f.txtXML_Folder.Text)
            Assert.Equal(xml, Settings.XML_Folder)
            Assert.Equal(archiv, f.txtArchiv.Text)
            Assert.Equal(archiv, Settings.XMLArchiv)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Start_WithoutFolders_AsksForTheXmlAndTheArchiveFolder()
        Dim xml = Program.NewFolder("xml-start")
        Dim archiv = Program.NewFolder("archiv-start")
        ' Both folders are emptied and Start runs without its folder setup, so the form must ask
        ' for each in turn and open the settings tab.
        Settings.XML_Folder = ""
        Settings.XMLArchiv = ""
        Using boxes = MessageBoxes.Answer(DialogResult.OK, xml, archiv)
            Dim f = Program.Start(withFolders:=False)

            Assert.Equal({"Bitte geben Sie den zu überwachenden XML-Ordner an!",
                          "Bitte geben Sie den Archivordner für eingelesene XML-Files an!"}, MessageBoxes.Texts)
            Assert.Same(f.tpEinstellungen, f.TCMain.SelectedTab)
            Assert.Equal(xml, Settings.XML_Folder)
            Assert.Equal(archiv, Settings.XMLArchiv)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DateienVerarbeiten_RecordsTheDevicesAndTheirSupplies_AndArchivesTheFile()
        ' The name keeps the sample's pattern, with Uid so the archived file does not collide with
        ' one from an earlier run.
        Dim name = "K1 - 4711_ALLIN_15.03.2024_" & Uid() & ".xml"
        Dim serial1 = "X" & Uid()
        Dim serial2 = "Y" & Uid()
        ' Five levels up from the program folder reach the 003_BRAMEVIO folder with the sample
        ' report.
        Dim sample = Path.Combine(Application.StartupPath, "..", "..", "..", "..", "..", "003_BRAMEVIO", "Samples", "K1 - 4711_ALLIN_15.03.2024_Bericht.xml")
        Using boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = Program.Start()
            ' The sample's two serials are swapped for new ones, so the rows of this run are found
            ' by SERIENNR.
            File.WriteAllText(Path.Combine(Settings.XML_Folder, name), File.ReadAllText(sample).Replace("JPBCK12345", serial1).Replace("PHBBB67890", serial2))
            f.TCUebersicht.SelectedTab = f.TabPage2
            Application.DoEvents()
            f.ToolStripButton1.PerformClick()

            ' Processing without a box empties the watch folder and moves the file into the
            ' archive under its name.
            Assert.Empty(MessageBoxes.Texts)
            Assert.Empty(Directory.GetFiles(Settings.XML_Folder))
            Assert.True(File.Exists(Path.Combine(Settings.XMLArchiv, name)))
            Dim device1 = CInt(Sql("SELECT GERAETE_ID FROM TBGERAETE_VERFOLGUNG WHERE DATEINAME = @p0 AND SERIENNR = @p1", name, serial1))
            ' Four fields of the first device's TBGERAET row, with PAGE_COUNT read as text.
            Assert.Equal({"Color LaserJet M553", "Filiale 12", "B5L25A", "48211"},
                         {Sql("SELECT BEZEICHNUNG FROM TBGERAET WHERE GUID = @p0", device1), Sql("SELECT MARKT FROM TBGERAET WHERE GUID = @p0", device1),
                          Sql("SELECT MODEL_NR FROM TBGERAET WHERE GUID = @p0", device1), CStr(Sql("SELECT PAGE_COUNT FROM TBGERAET WHERE GUID = @p0", device1))})
            ' the supplies grid after the refresh: the yellow cartridge reports no level
            Dim shown = f.MyDataset.VWSUPPLIES.Select("GERAET_ID = " & device1).Select(Function(r) r("SUPPLY_BEZ") & " " & r("PARTNUMBER") & " " & r("SERIENNR") & " " & r("LEVEL")).OrderBy(Function(s) s)
            ' Sorted so the check does not depend on row order; each string is name, part number,
            ' serial and level.
            Assert.Equal({"SupplyBlackCartridge CF360A CB-0001 45", "SupplyCyanCartridge CF361A CC-0002 8", "SupplyMagentaCartridge CF363A CM-0003 62"}, shown)
            Dim device2 = CInt(Sql("SELECT GUID FROM TBGERAET WHERE SERIENNR = @p0", serial2))
            ' a product number stands for the missing part number; the fuser kit reports no serial
            Assert.Equal("SupplyBlackCartridge CF289X 17", Assert.Single(f.MyDataset.VWSUPPLIES.Select("GERAET_ID = " & device2).Select(Function(r) r("SUPPLY_BEZ") & " " & r("PARTNUMBER") & " " & r("LEVEL"))))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DateienVerarbeiten_ReportsAnUnreadableFile_KeepsIt_AndGoesOnWithTheNext()
        Using boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = Program.Start()
            ' One file breaks off inside an element, the other is well formed with no devices.
            File.WriteAllText(Path.Combine(Settings.XML_Folder, "AB-1-kaputt.xml"), "<Geraete><Geraet>")
            File.WriteAllText(Path.Combine(Settings.XML_Folder, "AB-2-leer.xml"), "<Geraete Markt=""M"" />")
            f.ToolStripButton1.PerformClick()

            ' The single box names the broken file, which stays in the watch folder, while the
            ' empty one is archived and the cursor is reset.
            Assert.StartsWith("Datei: AB-1-kaputt.xml" & vbNewLine, Assert.Single(MessageBoxes.Texts))
            Assert.True(File.Exists(Path.Combine(Settings.XML_Folder, "AB-1-kaputt.xml")))
            Assert.True(File.Exists(Path.Combine(Settings.XMLArchiv, "AB-2-leer.xml")))
            Assert.Equal(Cursors.Default, f.Cursor)
            f.Close()
        End Using
    End Sub
End Class
