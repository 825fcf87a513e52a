Imports System.IO

''' <summary>frmImport_Report, the seven result reports (FMMain ToolStripButton30).</summary>
<Collection("UI")>
Public Class ImportReportTests

    ''' <summary>
    ''' These values mark the rows the constructor writes, so each report can be checked for this
    ''' test's data.
    ''' </summary>
    Private ReadOnly vertrag As String = "V-" & Uid()
    Private ReadOnly serial As String = "SN-" & Uid()

    ' One device of the active reference list, silent for five days, with one supply that has no
    ' assignment, a device of its contract not in the list and a contract that is not kept.
    Public Sub New()
        ' NewId returns the id of the contract just inserted, so the product, device and
        ' not-in-list rows below can refer to it.
        Dim vid = NewId("INSERT INTO TBVERTRAEGE (VERTRAGSNR, ERFASSTWER) VALUES (@p0, 'test')", vertrag)
        Sql("INSERT INTO TBPRODUKT_VERTRAG (VERTRAG_ID, SERIEN_NR, PRODUKT_NR, MODELL_NAME, ERFASSTWER) VALUES (@p0, @p1, 'P1', 'Modell X', 'test')", vid, serial)
        ' The report date lies five days back, so the device counts as silent in the report of
        ' that name.
        Dim gid = NewId("INSERT INTO TBGERAET (BEZEICHNUNG, SERIENNR, MARKT, VERTRAG_ID, MELDEDATUM) VALUES ('Modell X', @p0, 'Markt 1', @p1, @p2)", serial, vid, Today.AddDays(-5))
        ' The supply report date is written as dd.MM.yyyy text, while the device's date above is
        ' passed as a Date.
        Sql("INSERT INTO TBSUPPLY_VERFOLGUNG (BEZEICHNUNG, SERIENNR, GERAET_ID, LEVEL, PARTNUMBER, MELDEDATUM, ERFASSTWER) VALUES ('Toner', 'TS1', @p0, 50, 'TN-X', @p1, 'test')", gid, Today.AddDays(-5).ToString("dd.MM.yyyy"))
        Sql("INSERT INTO TBGERAETE_NOTINLIST (VERTRAG_ID, MODELL_NAME, MARKT, ERFASSTWER) VALUES (@p0, 'Modell Y', 'Markt 1', 'test')", vid)
        Sql("INSERT INTO TBVERTRAG_NOTEXIST (VERTRAGSNR, MARKT, DATEINAME) VALUES (@p0, 'Markt 1', 'report.xml')", vertrag)
    End Sub

    ' As FMMain opens it: its button ToolStripButton30.
    Private Shared Function Open(w As MainWindow) As frmImport_Report
        w.Form.ToolStripButton30.PerformClick()
        ' The form is taken from the program's default instances, the one the button opened.
        Return Global.BRAMEVIO.My.MyProject.Forms.frmImport_Report
    End Function

    ' The texts the grid shows (a DevExpress grid of the stand-in hosts a DataGridView).
    Private Shared Function Shown(grid As Control) As List(Of String)
        ' Takes a DataGridView directly, or else the single DataGridView the control contains.
        ' Every cell is read as text, and Nothing becomes an empty string.
        Dim dgv = If(TryCast(grid, DataGridView), grid.Controls.OfType(Of DataGridView)().Single())
        Return dgv.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)).Select(Function(c) Convert.ToString(c.Value)).ToList()
    End Function

    <Fact>
    Public Sub Seven_tabs_show_their_reports_and_closing_saves_the_layouts()
        ' The saved layout file is deleted and the setting cleared first, so the checks at the end
        ' show that closing the form wrote both of them again.
        Dim layout = ClassHelper.GetSelectionGridName("GridControlSilentDevices")
        File.Delete(layout)
        Global.BRAMEVIO.My.MySettings.Default.VWNotInListDataGridView = ""
        Using w = MainWindow.Open()
            Dim frm = Open(w)
            Try
                Assert.Contains(serial, Shown(frm.GridControlSilentDevices))
                Assert.Contains(vertrag, Shown(frm.VWNotInListDataGridView))
                Assert.Contains(vertrag, Shown(frm.TBVERTRAG_NOTEXISTDataGridView))
                Assert.Contains(serial, Shown(frm.GridControl1))
                Assert.Contains(serial, Shown(frm.GridControl2))
                Assert.Contains(serial, Shown(frm.GridControl3))
                Assert.Contains(serial, Shown(frm.GridControl4))
            Finally
                ' The form is closed in Finally, so the layouts are also written, and the window
                ' goes away, when an assertion fails.
                frm.Close()
            End Try
        End Using
        ' Both the file layout of the DevExpress grid and the setting of the plain grid must exist
        ' once the form has closed.
        Assert.True(File.Exists(layout))
        Assert.NotEqual("", Global.BRAMEVIO.My.MySettings.Default.VWNotInListDataGridView)
    End Sub

    <Fact>
    Public Sub Each_tab_exports_its_report_to_Excel()
        Using w = MainWindow.Open()
            Dim frm = Open(w)
            Try
                For Each export In {(frm.ToolStripButton24, "SilentDevices", serial),
                                    (frm.tsbExcel_GeraeteNotinList, "Geräte nicht in Liste", vertrag),
                                    (frm.ToolStripButton5, "Vertrag nicht gepflegt", vertrag),
                                    (frm.tsbExcel_Geraetemeldung, "Gerätemeldung fehlt", serial),
                                    (frm.ToolStripButton19, "Supplies ohne ZO", serial),
                                    (frm.ToolStripButton34, "Nicht definierte Supplies", serial),
                                    (frm.ToolStripButton29, "Silent Supplies", serial)}
                    ' Clearing LastFile keeps a file from an earlier export from passing for this
                    ' one.
                    Microsoft.Office.Interop.Excel.Application.LastFile = Nothing
                    export.Item1.PerformClick()
                    Dim csv = Microsoft.Office.Interop.Excel.Application.LastFile
                    Assert.StartsWith(export.Item2, Path.GetFileName(csv))
                    ' Splitting on semicolons and line breaks gives whole cell values, so the
                    ' expected value must be one complete cell.
                    Assert.Contains(export.Item3, File.ReadAllText(csv).Split(";"c, ControlChars.Cr, ControlChars.Lf))
                Next
            Finally
                frm.Close()
            End Try
        End Using
    End Sub
End Class
