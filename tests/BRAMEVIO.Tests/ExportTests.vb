Imports System.IO
Imports BRAMEVIO
Imports NPOI.SS.UserModel

''' <summary>The main window's Excel exports and the store tracking report with its export.</summary>
<Collection("UI")>
Public Class ExportTests

    ''' <summary>
    ''' Reads the first sheet of an .xls or .xlsx file, which WorkbookFactory tells apart by
    ''' content, and lists every cell as text so a test can look for a value.
    ''' </summary>
    Private Shared Function Texte(file As String) As List(Of String)
        Using book = WorkbookFactory.Create(file)
            Return book.GetSheetAt(0).Cast(Of IRow).SelectMany(Function(r) r.Cells).Select(Function(c) c.ToString()).ToList()
        End Using
    End Function

    <Fact>
    Public Sub Each_grid_export_writes_the_xls_or_xlsx_file_chosen()
        Dim g = NeuesGeraet()
        Dim supply = NeuerSupply(g, "Toner " & g.U, 10, 2)
        ' Status 10 is written on the supply before the window opens, so it is in place when the
        ' grids below load it.
        Sql("UPDATE TBSUPPLIES SET STATUS_ID = 10, GEAENDERTWER = 'test' WHERE GUID = @p0", supply)
        Using w = MainWindow.Open()
            Dim f = w.Form
            ' Every tab is visited and refreshed first, so each grid that is exported below holds
            ' this test's device or supply.
            Using MessageBoxes.Answer(DialogResult.OK)
                f.cmbMandanten.SelectedItem = g.Mandant
                f.tsbGeraeteRefresh.PerformClick()
                f.TCUebersicht.SelectedIndex = 1
                f.tsbSupplies_Refresh.PerformClick()
                f.TCUebersicht.SelectedIndex = 2
                f.TCGeraeteOrder.SelectedIndex = 2
                f.TCGeraeteOrder.SelectedIndex = 3
                f.tsbRefresh_Bestellungen.PerformClick()
            End Using
            Assert.Empty(MessageBoxes.Texts)

            ' Each entry pairs an export button with the file extension chosen and a text the
            ' written sheet must contain.
            For Each export In {(f.tsbexcel_geraete, ".xls", g.Serial), (f.tsbExcel_Supplies, ".xlsx", "Toner " & g.U),
                                (f.tsbExel_bestellungen, ".xls", "Toner " & g.U), (f.ToolStripButton37, ".xlsx", "Toner " & g.U)}
                Dim file = Path.Combine(Path.GetTempPath(), Uid() & export.Item2)
                ' The file path is handed to the export, and No declines the offer to open the
                ' file once it is written.
                Using MessageBoxes.Answer(DialogResult.No, file)
                    export.Item1.PerformClick()
                End Using
                Assert.Equal({"Export to Excel:", "Datei wurde erstellt! Wollen Sie diese nun öffnen?"}, MessageBoxes.Texts)
                ' The first four bytes, read as a little-endian Int32, must match the format of
                ' the chosen extension, so an .xls request cannot quietly produce .xlsx or the
                ' other way round.
                Assert.Equal(If(export.Item2 = ".xls", &HE011CFD0, &H4034B50), BitConverter.ToInt32(IO.File.ReadAllBytes(file), 0))
                Assert.Contains(export.Item3, Texte(file))
            Next

            ' a cancelled dialog writes nothing
            Using MessageBoxes.Answer(DialogResult.Cancel)
                ' Cancelling the dialog ends the export after the first message, and no success
                ' question follows.
                f.tsbexcel_geraete.PerformClick()
            End Using
            Assert.Equal({"Export to Excel:"}, MessageBoxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Store_tracking_by_store_and_dates_and_its_export_to_Excel()
        Dim g = NeuesGeraet()
        ' Three reports, 40, 10 and 2 days ago, with page counts 500, 1000 and 1500. MELDEDATUM is
        ' written as dd.MM.yyyy text.
        For Each report In {(40, 500), (10, 1000), (2, 1500)}
            Sql("INSERT INTO TBGERAETE_VERFOLGUNG (GERAETE_ID, BEZEICHNUNG, SERIENNR, MARKT, PAGE_COUNT, MELDEDATUM, A4MONOTotalImpressions) " &
                "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p4)", g.Id, g.Modell, g.Serial, g.Markt, report.Item2, Today.AddDays(-report.Item1).ToString("dd.MM.yyyy"))
        Next
        Using w = MainWindow.Open(), boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = w.Form
            f.TCMain.SelectedIndex = 0              ' a start without import folders shows the settings
            f.TCUebersicht.SelectedIndex = 3

            ' the export before any query shows only the placeholder, and says that it failed
            Microsoft.Office.Interop.Excel.Application.LastFile = Nothing
            f.ToolStripButton36.PerformClick()
            Assert.Equal({"Exportiere Daten aus Datenbank...."}, File.ReadAllLines(Microsoft.Office.Interop.Excel.Application.LastFile).Where(Function(l) l <> ""))
            Assert.Single(MessageBoxes.Texts)
            MessageBoxes.Texts.Clear()

            ' The store filter appears when checked, and selecting the device's market in it
            ' restricts the report to that store.
            f.chbFilterMarktNV.Checked = True
            Assert.True(f.DGVTBWH_MARKT_VF.Visible)
            f.DGVTBWH_MARKT_VF.CurrentCell = f.DGVTBWH_MARKT_VF.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = g.Markt).Cells(0)
            f.chkbDatumfilter.Checked = True
            Assert.True(f.dtpVerfolgung_von.Enabled)
            ' Over the last 20 days only the reports 10 and 2 days old count. The page count is
            ' their difference, 1500 − 1000 = 500, and the first report date is the one 10 days
            ' ago.
            f.dtpVerfolgung_von.Value = Today.AddDays(-20)
            f.dtpVerfolgung_bis.Value = Today
            f.ToolStripButton35.PerformClick()
            Dim view = f.GridViewATR
            Assert.Equal(1, view.RowCount)
            Assert.Equal(g.Id, view.GetRowCellValue(0, "GERAETE_ID"))
            Assert.Equal(500, CInt(view.GetRowCellValue(0, "PAGECOUNT_ALL")))
            Assert.Equal(500, CInt(view.GetRowCellValue(0, "PAGECOUNT_A4MONO")))
            Assert.Equal(Today.AddDays(-10), CDate(view.GetRowCellValue(0, "ERSTES_MELDEDATUM")))

            ' a start date after the end date moves the end date
            f.dtpVerfolgung_von.Value = Today.AddDays(3)
            Assert.Equal(Today.AddDays(3), f.dtpVerfolgung_bis.Value.Date)
            f.dtpVerfolgung_von.Value = Today.AddDays(-20)
            f.dtpVerfolgung_bis.Value = Today

            f.ToolStripButton36.PerformClick()
            Dim csv = File.ReadAllLines(Microsoft.Office.Interop.Excel.Application.LastFile).Where(Function(l) l <> "").ToList()
            Assert.StartsWith("ATR Zeitraum", Path.GetFileName(Microsoft.Office.Interop.Excel.Application.LastFile))
            ' The export holds one header line and one data line for the single device.
            Assert.Equal(2, csv.Count)
            Assert.Contains("PAGECOUNT_ALL", csv(0))
            Assert.Contains(g.Serial, csv(1))
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub
End Class
