Imports BRAMEVIO

''' <summary>The windows the main window opens from its tool bar: the results report and today's import log.</summary>
<Collection("UI")>
Public Class ToolWindowTests

    <Fact>
    Public Sub Results_report_and_service_import_log_open_from_the_main_window()
        Dim vertrag = "V" & Uid()
        ' One contract goes into both tables, so the same value identifies the rows in the report
        ' and in the import log.
        Sql("INSERT INTO TBVERTRAG_NOTEXIST (VERTRAGSNR, MARKT, DATEINAME) VALUES (@p0, 'Markt 1', 'report.xml')", vertrag)
        Sql("INSERT INTO TBSERVICE_IMP_LOG (VERTRAG, MELDEDATUM, IMPORT_STATE, DATEI) VALUES (@p0, @p1, 'OK', 'report.xml')", vertrag, Today.ToString("dd.MM.yyyy"))
        Using w = MainWindow.Open(), boxes = MessageBoxes.Answer(DialogResult.OK)
            w.Form.ToolStripButton30.PerformClick()
            ' The report opens without blocking, so it is found among OpenForms, while the import
            ' log needs Modal because it opens as a dialog.
            Dim report = Application.OpenForms.OfType(Of frmImport_Report)().Single()
            Assert.Contains(vertrag, Werte(report.DS_Reporting.TBVERTRAG_NOTEXIST, "VERTRAGSNR"))
            report.Close()

            Using New Modal(Of frmServiceImportLog)(Sub(log) Assert.Contains(vertrag, Werte(log.GridView1, "VERTRAG")))
                w.Form.ToolStripButton10.PerformClick()
            End Using
            ' Neither window showed a box.
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub
End Class
