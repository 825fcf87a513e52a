Imports System.IO

''' <summary>frmNachverfolgung, device and supply tracking (FMMain.open_Verfolgung).</summary>
<Collection("UI")>
Public Class NachverfolgungTests

    Private ReadOnly mandantName As String = "Mandant-" & Uid()
    ''' <summary>
    ''' Only geraet1 gets tracking rows, so the list for one device has one row and the client-wide
    ''' list has two devices.
    ''' </summary>
    Private ReadOnly geraet1, geraet2 As Integer
    ''' <summary>
    ''' This is the serial of geraet1, written into its tracking rows and looked up later among the
    ''' exported cells.
    ''' </summary>
    Private ReadOnly serial As String = "SN-" & Uid()

    ' A client with two devices; the first reported ten days and one day ago, with a supply each time.
    Public Sub New()
        Dim mandant = NewId("INSERT INTO TBMANDANTEN (NAME) VALUES (@p0)", mandantName)
        geraet1 = NewId("INSERT INTO TBGERAET (BEZEICHNUNG, SERIENNR, MARKT, MANDANT_ID) VALUES ('Modell X', @p0, 'Markt 1', @p1)", serial, mandant)
        geraet2 = NewId("INSERT INTO TBGERAET (BEZEICHNUNG, SERIENNR, MARKT, MANDANT_ID) VALUES ('Modell X', @p0, 'Markt 1', @p1)", "SN-" & Uid(), mandant)
        ' There are two reports: tage 10 and tage 1 give dates ten days and one day back, and
        ' supply levels 50-10=40 and 50-1=49; the date-filter test keeps only the second.
        For Each tage In {10, 1}
            ' MELDEDATUM is written as text in day.month.year form, not as a date value.
            Dim datum = Today.AddDays(-tage).ToString("dd.MM.yyyy")
            Sql("INSERT INTO TBGERAETE_VERFOLGUNG (GERAETE_ID, BEZEICHNUNG, SERIENNR, MARKT, PAGE_COUNT, MELDEDATUM) VALUES (@p0, 'Modell X', @p1, 'Markt 1', 100, @p2)", geraet1, serial, datum)
            Sql("INSERT INTO TBSUPPLY_VERFOLGUNG (BEZEICHNUNG, SERIENNR, GERAET_ID, LEVEL, PARTNUMBER, MELDEDATUM, ERFASSTWER) VALUES ('Toner', 'TS1', @p0, @p1, 'TN-X', @p2, 'test')", geraet1, 50 - tage, datum)
        Next
    End Sub

    ' As FMMain opens it for the client chosen there: for all its devices (tsbtnNAchverfolgung), or for
    ' the device focused in its device list (tsbGeraeteverfolgung_Geraet).
    Private Function Open(w As MainWindow, Optional geraet As Integer = 0) As frmNachverfolgung
        w.Form.cmbMandanten.SelectedItem = mandantName
        If geraet = 0 Then
            w.Form.tsbtnNAchverfolgung.PerformClick()
        Else
            ' Refreshing the device list could raise a message box; it is answered OK, and the
            ' assertion after the block demands that none was shown.
            Using MessageBoxes.Answer(DialogResult.OK)
                w.Form.tsbGeraeteRefresh.PerformClick()
            End Using
            Assert.Empty(MessageBoxes.Texts)
            Dim view = w.Form.GridViewGeraete
            ' The device tracking button works on the focused row, so the row whose GUID is the
            ' requested device is focused first.
            view.FocusedRowHandle = Handle(view, "GUID", geraet)
            w.Form.tsbGeraeteverfolgung_Geraet.PerformClick()
        End If
        ' The clicks return nothing, so the opened form is read from its shared Instance.
        Return frmNachverfolgung.Instance
    End Function

    <Fact>
    Public Sub Device_list_of_one_device_or_of_the_client()
        Using w = MainWindow.Open()
            Dim frm = Open(w, geraet1)
            Assert.Equal(1, frm.GridViewGeraet.RowCount)
            ' The single row must be the requested device, not merely some device of the client.
            Assert.Equal(geraet1, frm.GridViewGeraet.GetRowCellValue(0, "GUID"))
            frm.Close()
            ' After a single-device view is closed, the setting verf_id is expected back at 0.
            Assert.Equal(0, Global.BRAMEVIO.My.MySettings.Default.verf_id)

            frm = Open(w)
            Assert.Equal(2, frm.GridViewGeraet.RowCount)
            ' Index 1 of the activity filter matches neither device, which the refresh below turns
            ' into an empty list.
            frm.tscmbaktiv.SelectedIndex = 1
            frm.tsbGeraeteRefresh.PerformClick()
            Assert.Equal(0, frm.GridViewGeraet.RowCount)
            frm.Close()

            ' Without a chosen client the device list stays empty and says why.
            Using MessageBoxes.Answer(DialogResult.OK)
                ' Both the combo and the stored Mandant_ID are cleared, so no client is left to
                ' fall back on.
                w.Form.cmbMandanten.SelectedIndex = -1
                Global.BRAMEVIO.My.MySettings.Default.Mandant_ID = ""
                w.Form.tsbtnNAchverfolgung.PerformClick()
                frm = frmNachverfolgung.Instance
                frm.Close()
                ' Exactly one message is expected: the one that explains the empty list.
                Assert.Single(MessageBoxes.Texts)
            End Using
            Assert.Equal(0, frm.GridViewGeraet.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub Device_and_supply_tracking_with_and_without_date_filter_and_layouts_saved_on_close()
        ' Saved layout files are deleted first, so the File.Exists checks at the end show that
        ' they were written on close.
        For Each name In {"GridControlGeraetVerfolgung", "GridControlGeraeteVerfolgung", "GridControlSupplyVerfolgung"}
            File.Delete(ClassHelper.GetSelectionGridName(name))
        Next
        Using w = MainWindow.Open()
            Dim frm = Open(w, geraet1)
            Try
                ' ToolStripButton5 loads device tracking; without a filter both reports of geraet1
                ' appear.
                frm.ToolStripButton5.PerformClick()
                Assert.Equal(2, frm.GridViewGeraeteVerfolgung.RowCount)
                Assert.Equal("Geräteverfolgung für Geräte-ID: " & geraet1, frm.GridViewGeraeteVerfolgung.ViewCaption)
                ' Switching to the second tab brings up the supply tracking of the same device.
                frm.TabControl1.SelectedIndex = 1
                Assert.Equal(2, frm.GridViewSupplyverfolgung.RowCount)

                frm.chkbDatumfilter.Checked = True
                Assert.True(frm.dtpVerfolgung_von.Enabled)
                ' A range from three days ago to today keeps the report from one day ago and drops
                ' the one from ten days ago.
                frm.dtpVerfolgung_von.Value = Today.AddDays(-3)
                frm.dtpVerfolgung_bis.Value = Today
                frm.ToolStripButton5.PerformClick()
                Assert.Equal(1, frm.GridViewGeraeteVerfolgung.RowCount)
                ' ToolStripButton10 reloads supply tracking under the same date filter.
                frm.ToolStripButton10.PerformClick()
                Assert.Equal(1, frm.GridViewSupplyverfolgung.RowCount)
                ' 49 is 50 - 1, the level of the only report left in the range.
                Assert.Equal(49, frm.GridViewSupplyverfolgung.GetRowCellValue(0, "SUPPLY_LEVEL"))
            Finally
                ' Closing in Finally still saves the layouts when an assertion fails.
                frm.Close()
            End Try
        End Using
        For Each name In {"GridControlGeraetVerfolgung", "GridControlGeraeteVerfolgung", "GridControlSupplyVerfolgung"}
            Assert.True(File.Exists(ClassHelper.GetSelectionGridName(name)), name)
        Next
    End Sub

    <Fact>
    Public Sub Device_grid_keeps_its_layout_when_the_result_reports_were_open_meanwhile()
        Using w = MainWindow.Open()
            Dim frm = Open(w, geraet1)
            ' A column is moved so that the saved layout can be recognized after reopening.
            frm.colMARKT.VisibleIndex = 0
            frm.Close()
            ' ToolStripButton30 opens the result reports form between the two openings of the
            ' tracking form.
            w.Form.ToolStripButton30.PerformClick()
            Global.BRAMEVIO.My.MyProject.Forms.frmImport_Report.Close()
            frm = Open(w, geraet1)
            frm.Close()
            ' The check runs after Close: the reopened form must have reloaded the layout with
            ' MARKT still first.
            Assert.Equal(0, frm.colMARKT.VisibleIndex)
        End Using
    End Sub

    <Fact>
    Public Sub Device_tracking_exports_to_a_file_and_supply_tracking_to_Excel()
        ' A unique temporary path is given as the answer to the save dialog, so runs do not
        ' collide.
        Dim xlsx = Path.Combine(Path.GetTempPath(), "Verfolgung-" & Uid() & ".xlsx")
        Using w = MainWindow.Open()
            Dim frm = Open(w, geraet1)
            Try
                frm.ToolStripButton5.PerformClick()
                ' The answer carries both OK and the file path, for the dialogs the export raises.
                Using MessageBoxes.Answer(DialogResult.OK, xlsx)
                    frm.ToolStripButton11.PerformClick()
                End Using
                Assert.Contains("Datei wurde erstellt! Wollen Sie diese nun öffnen?", MessageBoxes.Texts)
                Using book = NPOI.SS.UserModel.WorkbookFactory.Create(xlsx)
                    ' Row 1 is read as the first data row under the header, and one of its cells
                    ' must hold the serial.
                    Assert.Equal(serial, book.GetSheetAt(0).GetRow(1).Cells.Select(Function(c) c.ToString()).First(Function(s) s = serial))
                End Using

                frm.TabControl1.SelectedIndex = 1
                frm.ToolStripButton12.PerformClick()
                ' The supply export is checked through the file recorded as LastFile.
                Dim csv = Microsoft.Office.Interop.Excel.Application.LastFile
                Assert.StartsWith("Suppl.-Verfolgung", Path.GetFileName(csv))
                ' Three non-empty lines are expected: a header and the two supply reports.
                Assert.Equal(3, File.ReadAllLines(csv).Count(Function(l) l <> ""))
                Assert.Contains("TS1", File.ReadAllText(csv))
            Finally
                frm.Close()
            End Try
        End Using
    End Sub
End Class
