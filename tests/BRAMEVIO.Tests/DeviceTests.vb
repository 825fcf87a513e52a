Imports System.Drawing
Imports BRAMEVIO

''' <summary>The devices of a client, the current supplies of a device and the supplies overview.</summary>
<Collection("UI")>
Public Class DeviceTests

    <Fact>
    Public Sub Devices_of_a_client_active_or_not_focus_loads_supplies_and_change_log_on_hold_and_tracking()
        ' Three devices of one client, two of them active and one not. Only the first device gets
        ' the two supplies.
        Dim g = NeuesGeraet()
        Dim zweites = NeuesGeraetZu(g, "SN" & Uid(), True)
        Dim inaktiv = NeuesGeraetZu(g, "SN" & Uid(), False)
        Dim toner = NeuerSupply(g, "Toner", 50, 1)
        Dim trommel = NeuerSupply(g, "Trommel", 60, 1)
        Sql("UPDATE TBGERAET SET MARKT = @p0 WHERE GUID = @p1", g.Markt & " Ost", g.Id)
        Using w = MainWindow.Open(), boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = w.Form
            Dim view = f.GridViewGeraete
            ' no client chosen
            f.cmbMandanten.SelectedIndex = 0
            f.tsbGeraeteRefresh.PerformClick()
            Assert.Equal({"Bitte einen Mandanten wählen!"}, MessageBoxes.Texts)
            MessageBoxes.Texts.Clear()

            Assert.Equal(Color.OrangeRed, f.cmbMandanten.BackColor)

            f.cmbMandanten.SelectedItem = g.Mandant
            ' With index 1 only the inactive device is listed, with index 0 both active ones, in
            ' the order they were created.
            f.tscmbaktiv.SelectedIndex = 1
            f.tsbGeraeteRefresh.PerformClick()
            Assert.Equal({inaktiv}, Ids(view, "GUID"))
            f.tscmbaktiv.SelectedIndex = 0
            f.tsbGeraeteRefresh.PerformClick()
            Assert.Equal({g.Id, zweites}, Ids(view, "GUID"))

            ' the focused device shows its supplies and its change log
            view.FocusedRowHandle = Handle(view, "GUID", zweites)
            ' The second device has no supplies, so moving the focus to it empties the supplies
            ' table instead of keeping the previous device's rows.
            Assert.Empty(f.MyDataset.VWSUPPLIES_AKTUELL.Rows)
            view.FocusedRowHandle = Handle(view, "GUID", g.Id)
            ' The supply ids are sorted because the test does not depend on the order the rows are
            ' loaded in.
            Assert.Equal({toner, trommel}, Werte(f.MyDataset.VWSUPPLIES_AKTUELL, "SUPPLY_ID").Cast(Of Integer).OrderBy(Function(i) i))
            Assert.Equal(2, f.VWSUPPLIES_AKTUELLDataGridView.RowCount)
            Assert.Contains(" Ost", CStr(f.MyDataset.TBCHANGE_LOG_GERAET.Rows.Cast(Of DataRow).Single()("BESCHREIBUNG")))

            ' The button toggles: the first click opens the split panel and relabels the button,
            ' the second closes it again.
            f.tsbtnChangelog.PerformClick()
            Assert.False(f.SplitContainerGeraet.Collapsed)
            Assert.Equal("Ausblenden ChangeLog", f.tsbtnChangelog.Text)
            Assert.Equal(1, f.TBCHANGE_LOG_GERAETDataGridView.RowCount)
            f.tsbtnChangelog.PerformClick()
            Assert.True(f.SplitContainerGeraet.Collapsed)
            Assert.Equal("Zeige ChangeLog", f.tsbtnChangelog.Text)

            ' on hold and back
            For Each expected In {True, False}
                view.FocusedRowHandle = Handle(view, "GUID", g.Id)
                f.tsbtnONHOLD.PerformClick()
                Assert.Equal(expected, Sql("SELECT ONHOLD FROM TBGERAET WHERE GUID = @p0", g.Id))
                Assert.Equal(expected, view.GetRowCellValue(Handle(view, "GUID", g.Id), "ONHOLD"))
            Next

            ' the tracking window for the focused device
            view.FocusedRowHandle = Handle(view, "GUID", zweites)
            f.tsbGeraeteverfolgung_Geraet.PerformClick()
            ' Single fails if the button opened no tracking window or more than one. The focused
            ' device's id is passed through the verf_id setting.
            Dim frm = Application.OpenForms.OfType(Of frmNachverfolgung)().Single()
            Assert.Equal(zweites, BRAMEVIO.My.MySettings.Default.verf_id)
            Assert.Equal({zweites}, Ids(frm.GridViewGeraet, "GUID"))
            frm.Close()

            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Supply_of_a_device_shows_history_and_marker_is_put_on_hold_and_set_to_ordered()
        Dim g = NeuesGeraet()
        Dim toner = NeuerSupply(g, "Toner", 50, 1)
        Dim trommel = NeuerSupply(g, "Trommel", 10, 2)
        ' Gives the drum a marker and status 5 before the window loads, so both show when it is
        ' selected.
        Sql("UPDATE TBSUPPLIES SET MARKER = 'Kartusche klemmt', STATUS_ID = 5 WHERE GUID = @p0", trommel)
        Using w = MainWindow.Open(), boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = w.Form
            f.cmbMandanten.SelectedItem = g.Mandant
            ' the device the list focuses shows its supplies
            f.tsbGeraeteRefresh.PerformClick()
            Dim grid = f.VWSUPPLIES_AKTUELLDataGridView
            ' Finds the grid row whose first cell holds the given supply id, so that rows can be
            ' found by id whatever their order.
            Dim row = Function(id As Integer) grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id).Index

            ' the selected supply: its status history and its marker
            grid.CurrentCell = grid(0, row(trommel))
            ' Selecting a supply loads its status history, and the marker appears in the status
            ' strip label.
            Assert.Equal({"Bestellung erforderlich", "Unklar"}, Werte(f.MyDataset.ViewSUPPLY_STATUS_VERFOLGUNG, "STATUS").Cast(Of String))
            Assert.True(f.tslbl_Hinweis.Visible)
            Assert.Equal("Kartusche klemmt", f.tslbl_Hinweis.Text)

            ' on hold and back
            For Each expected In {True, False}
                grid.CurrentCell = grid(0, row(toner))
                f.tsbtnSuppliesSetStatusOnHold.PerformClick()
                Assert.Equal(expected, Sql("SELECT ON_HOLD FROM TBSUPPLIES WHERE GUID = @p0", toner))
                Assert.Equal(expected, grid("VWSUPPLIES_AKTUELLDataGridViewOnHold", row(toner)).Value)
            Next
            ' The user who made the change is recorded as the current Windows user name.
            Assert.Equal(Environment.UserName, Sql("SELECT GEAENDERTWER FROM TBSUPPLIES WHERE GUID = @p0", toner))

            ' ordered by hand
            grid.CurrentCell = grid(0, row(trommel))
            f.tsbtnChangebestellt.PerformClick()
            ' Setting a supply to ordered by hand stores STATUS_ID 4 with a fixed marker, and the
            ' reloaded view shows that status as "Bestellt".
            Assert.Equal(4, Sql("SELECT STATUS_ID FROM TBSUPPLIES WHERE GUID = @p0", trommel))
            Assert.Equal("BESTELL_STATUS durch User per Oberfläche", Sql("SELECT MARKER FROM TBSUPPLIES WHERE GUID = @p0", trommel))
            Assert.Equal("Bestellt", Zeilen(f.MyDataset.VWSUPPLIES_AKTUELL, "SUPPLY_ID", trommel).Single()("STATUS"))
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Supplies_overview_with_status_filter_and_a_threshold_edited_in_the_grid()
        Dim g = NeuesGeraet()
        Dim ok = NeuerSupply(g, "Toner", 50, 1)
        Dim leer = NeuerSupply(g, "Trommel", 10, 2)
        Using w = MainWindow.Open(), boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = w.Form
            f.TCMain.SelectedIndex = 0              ' a start without import folders shows the settings
            f.TCUebersicht.SelectedIndex = 1
            f.tsbSupplies_Refresh.PerformClick()
            Dim view = f.GridViewVWSupplies
            ' Without a filter the overview lists every row of TBSUPPLIES, not only this test's
            ' supplies.
            Assert.Equal(Sql("SELECT COUNT(*) FROM TBSUPPLIES"), view.RowCount)

            f.chbFilterStatus.Checked = True
            Assert.True(f.TBWH_STATUSFILTERDataGridView.Visible)
            Dim filter = f.TBWH_STATUSFILTERDataGridView
            ' a click on any cell of a status filters by its name
            For Each cell As DataGridViewCell In filter.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = "Bestellung erforderlich").Cells
                Klicken(cell)
                Assert.Contains(leer, Ids(view, "SUPPLY_ID"))
                Assert.DoesNotContain(ok, Ids(view, "SUPPLY_ID"))
            Next
            ' The filter applies to the data loaded into the dataset, not only to the grid's
            ' display.
            Assert.All(Werte(f.MyDataset.VWSUPPLIES, "STATUS"), Sub(s) Assert.Equal("Bestellung erforderlich", s))
            f.chbFilterStatus.Checked = False
            Assert.False(filter.Visible)
            Assert.Contains(ok, Ids(view, "SUPPLY_ID"))

            ' a threshold edited in the grid is written when the row is left
            Dim h = Handle(view, "SUPPLY_ID", ok)
            view.FocusedRowHandle = h
            Zelle(f.GridControlVWSupplies, h, "SCHWELLENWERT").Value = 33
            Klicken(Zelle(f.GridControlVWSupplies, If(h = 0, 1, 0), "SCHWELLENWERT"))
            Assert.Equal(33, Sql("SELECT SCHWELLENWERT FROM TBSUPPLIES WHERE GUID = @p0", ok))
            Assert.Equal(Environment.UserName, Sql("SELECT GEAENDERTWER FROM TBSUPPLIES WHERE GUID = @p0", ok))
            ' GetChanges returns Nothing once the dataset holds no unsaved rows, so the edit was
            ' saved and accepted.
            Assert.Null(f.MyDataset.VWSUPPLIES.GetChanges())
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub
End Class
