Imports System.IO

''' <summary>frmServiceImportLog, today's imports and processed devices (FMMain ToolStripButton10).</summary>
<Collection("UI")>
Public Class ServiceImportLogTests

    ''' <summary>
    ''' Instance fields: xUnit builds a new class instance per test, so each test seeds its own
    ''' contract and serial in the constructor.
    ''' </summary>
    Private ReadOnly vertrag As String = "V-" & Uid()
    Private ReadOnly serial As String = "SN-" & Uid()

    ' Today's import of one file, and one device it reported.
    Public Sub New()
        ' Both rows share the contract and today's date written as dd.MM.yyyy text.
        Sql("INSERT INTO TBSERVICE_IMP_LOG (VERTRAG, MELDEDATUM, IMPORT_STATE, DATEI) VALUES (@p0, @p1, 'OK', 'report.xml')", vertrag, Today.ToString("dd.MM.yyyy"))
        Sql("INSERT INTO TBGERAETE_VERFOLGUNG (BEZEICHNUNG, SERIENNR, MARKT, VERTRAG, MELDEDATUM) VALUES ('Modell X', @p0, 'Markt 1', @p1, @p2)", serial, vertrag, Today.ToString("dd.MM.yyyy"))
    End Sub

    ' As FMMain opens it (ToolStripButton10: New and ShowDialog); the steps run while it is shown.
    Private Shared Sub Show(steps As Action(Of frmServiceImportLog))
        ' The Modal is created before the click because ShowDialog blocks until the window closes;
        ' both resources are disposed once the click returns.
        Using w = MainWindow.Open(), m As New Modal(Of frmServiceImportLog)(steps)
            w.Form.ToolStripButton10.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub Both_tabs_fill_and_refresh_and_layouts_are_saved_on_close()
        ' Deleted first, so the File.Exists check after the dialog closes proves this run's close
        ' wrote both layouts.
        Dim layouts = {"frmServiceImportLog_dgv1UserLayout.xml", "frmServiceImportLog_dgv2UserLayout.xml"}.Select(Function(n) Path.Combine(Application.UserAppDataPath, n)).ToList()
        layouts.ForEach(AddressOf File.Delete)
        Dim spaeter = "V-" & Uid()
        Using w = MainWindow.Open(), m As New Modal(Of frmServiceImportLog)(
                Sub(f)
                    ' A missing layout file on the first opening is no error.
                    Assert.Empty(MessageBoxes.Texts)
                    Assert.Contains(vertrag, Werte(f.GridView1, "VERTRAG"))
                    ' The device grid stays empty until ToolStripButton7 loads it on the second
                    ' tab.
                    Assert.Equal(0, f.GridView2.RowCount)
                    ' Inserted while the window is open; it can only appear through the
                    ' ToolStripButton1 refresh.
                    Sql("INSERT INTO TBSERVICE_IMP_LOG (VERTRAG, IMPORT_STATE) VALUES (@p0, 'OK')", spaeter)
                    f.ToolStripButton1.PerformClick()
                    Assert.Contains(spaeter, Werte(f.GridView1, "VERTRAG"))
                    f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                    f.ToolStripButton7.PerformClick()
                    Assert.Contains(serial, Werte(f.GridView2, "SERIENNR"))
                End Sub), b = MessageBoxes.Answer(DialogResult.OK)
            w.Form.ToolStripButton10.PerformClick()
        End Using
        Assert.All(layouts, Sub(l) Assert.True(File.Exists(l)))
    End Sub

    <Fact>
    Public Sub Both_tabs_export_to_Excel_files()
        Dim xlsx1 = Path.Combine(Path.GetTempPath(), "Importe-" & Uid() & ".xlsx")
        Dim xlsx2 = Path.Combine(Path.GetTempPath(), "Geraete-" & Uid() & ".xlsx")
        Show(Sub(f)
                 ' Cancelling the save prompt records only the prompt's text and no success
                 ' message.
                 Using MessageBoxes.Answer(DialogResult.Cancel)
                     f.ToolStripButton2.PerformClick()
                 End Using
                 Assert.Equal({"Excel-Speicherort wählen:"}, MessageBoxes.Texts)
                 ' The second argument is the file name the save prompt returns.
                 Using MessageBoxes.Answer(DialogResult.OK, xlsx1)
                     f.ToolStripButton2.PerformClick()
                 End Using
                 Assert.Contains("Export nach Excel erfolgreich abgeschlossen!", MessageBoxes.Texts)
                 ' Loads the device tab first, so its export has the serial to contain.
                 f.ToolStripButton7.PerformClick()
                 Using MessageBoxes.Answer(DialogResult.OK, xlsx2)
                     f.ToolStripButton8.PerformClick()
                 End Using
             End Sub)
        For Each export In {(xlsx1, vertrag), (xlsx2, serial)}
            Using book = NPOI.SS.UserModel.WorkbookFactory.Create(export.Item1)
                Dim sheet = book.GetSheetAt(0)
                ' LastRowNum is zero-based, hence the + 1; every cell of every row is flattened to
                ' text before the search.
                Dim cells = Enumerable.Range(0, sheet.LastRowNum + 1).SelectMany(Function(r) sheet.GetRow(r).Cells).Select(Function(c) c.ToString())
                Assert.Contains(export.Item2, cells)
            End Using
        Next
    End Sub
End Class
