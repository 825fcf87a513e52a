Imports BRAMEVIO

''' <summary>
''' Orders in the main window: supplies to order, the order report, orders sent and the orders overview.
''' The database's triggers keep the to-order list and the sent orders.
''' </summary>
<Collection("UI")>
Public Class OrderTests

    ''' <summary>Ticks the check box of a row as the user does and leaves the row, so the grid posts it.</summary>
    Private Shared Sub Ankreuzen(f As FMMain, supplyId As Integer, Optional bestellId As Object = Nothing)
        Dim view = f.GridViewSupplies2Order
        ' Single fails when no row or more than one row matches; rows without a manual order have
        ' DBNull in BESTELL_ID, so a missing bestellId is compared as DBNull.
        Dim h = Enumerable.Range(0, view.RowCount).Single(Function(x) supplyId.Equals(view.GetRowCellValue(x, "SUPPLY_ID")) AndAlso
                                                               Object.Equals(If(bestellId, DBNull.Value), view.GetRowCellValue(x, "BESTELL_ID")))
        view.FocusedRowHandle = h
        ' The value is set through the cell, as the user's tick would set it.
        Zelle(f.GridControlSupplies2Order, h, "GUI_SELECTED").Value = True
        ' Focus moves to another row (row 1 when h is 0, otherwise row 0) so that the grid posts
        ' the edit; this needs at least two rows.
        view.FocusedRowHandle = If(h = 0, 1, 0)
    End Sub

    ''' <summary>A manual order of a supply; open ones go on the to-order list.</summary>
    Private Shared Function Bestellung(g As Geraet, supply As Integer, Optional gesendet As Boolean = False, Optional wer As String = "test") As Integer
        ' MANUELL is fixed at 1; MANUELL_BESTELLT and MARKER follow gesendet, so a sent order is
        ' marked as already sent.
        Return NewId("INSERT INTO TBSUPPLY_BESTELLUNG (SUPPLY_BEZEICHNUNG, MENGE, MARKT, MANUELL, MANUELL_BESTELLT, BESTELLT_WER, GERAET, SERIEN_NR, GERAET_ID, SUPPLY_ID, MARKER) " &
                     "VALUES ('Kit', 2, @p0, 1, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                     g.Markt, gesendet, wer, g.Modell, g.Serial, g.Id, supply, If(gesendet, "STATUS GESENDET MANUELL", "MANUELLE BESTELLUNG"))
    End Function

    ''' <summary>A supply that needs ordering, moved on to "Bestellung gesendet": the database writes its order.</summary>
    Private Shared Function Gesendet(g As Geraet, bez As String) As Integer
        Dim supply = NeuerSupply(g, bez, 5, 2)
        ' Status 10 makes the database write the order row, as the summary describes, and the test
        ' reads that row back instead of inserting one.
        Sql("UPDATE TBSUPPLIES SET STATUS_ID = 10, GEAENDERTWER = 'test' WHERE GUID = @p0", supply)
        ' MAX(GUID) picks the newest order of the supply, which is the one just written.
        Return CInt(Sql("SELECT MAX(GUID) FROM TBSUPPLY_BESTELLUNG WHERE SUPPLY_ID = @p0", supply))
    End Function

    <Fact>
    Public Sub Supplies_to_order_selected_sent_ordered_deleted_and_tracked()
        Dim g = NeuesGeraet()
        ' A second device of the same client; it holds z1 and z2, so deleting the orders of one
        ' device can be told apart.
        Dim zweites As New Geraet With {.Id = NeuesGeraetZu(g, "SN" & Uid(), True)}
        Dim toner = NeuerSupply(g, "Toner", 10, 2)
        Dim trommel = NeuerSupply(g, "Trommel", 10, 2)
        Dim fixierer = NeuerSupply(g, "Fixierer", 10, 2)
        Dim kit = NeuerSupply(g, "Kit", 80, 1)
        ' Two manual orders of the same kit put it twice on the to-order list, and Ankreuzen tells
        ' them apart by BESTELL_ID.
        Dim kitGesendet = Bestellung(g, kit)
        Dim kitBestellt = Bestellung(g, kit)
        Dim z1 = NeuerSupply(zweites, "Toner", 5, 2)
        Dim z2 = NeuerSupply(zweites, "Trommel", 5, 2)
        ' This report of Fixierer at level 9 is what the tracking panel must show later.
        Sql("INSERT INTO TBSUPPLY_VERFOLGUNG (BEZEICHNUNG, SERIENNR, GERAET_ID, LEVEL, PARTNUMBER, MELDEDATUM, ERFASSTWER) VALUES ('Fixierer', 'F1', @p0, 9, 'P1', @p1, 'test')",
            g.Id, Today.ToString("dd.MM.yyyy"))
        ' Every message box in this test is answered OK, and the check at the end requires that
        ' none appeared.
        Using w = MainWindow.Open(), boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = w.Form
            Dim view = f.GridViewSupplies2Order
            Dim rows = f.MyDataset.VWSUPPLIES_2_ORDER
            f.cmbMandanten.SelectedItem = g.Mandant
            f.TCUebersicht.SelectedIndex = 2
            f.tsbGeraeteOrderRefresh.PerformClick()
            ' Both lists are sorted before comparing; kit appears twice, once for each manual
            ' order.
            Assert.Equal({toner, trommel, fixierer, kit, kit, z1, z2}.OrderBy(Function(i) i), Ids(view, "SUPPLY_ID"))
            Assert.False(f.colGUID.Visible)

            f.AlleMarkierenToolStripMenuItem.PerformClick()
            Assert.All(Werte(rows, "GUI_SELECTED"), Sub(v) Assert.Equal(True, v))
            f.MarkierungAufhebenToolStripMenuItem.PerformClick()
            Assert.All(Werte(rows, "GUI_SELECTED"), Sub(v) Assert.Equal(False, v))

            ' a ticked row is saved when it is left
            Ankreuzen(f, toner)
            Ankreuzen(f, kit, kitGesendet)
            ' The tick is checked in the temporary table, which shows that leaving the row saved
            ' it.
            Assert.Equal(True, Sql("SELECT GUI_SELECTED FROM TBSUPPLIES_2_ORDER_TEMP WHERE SUPPLY_ID = @p0", toner))
            Assert.Equal(True, Sql("SELECT GUI_SELECTED FROM TBSUPPLIES_2_ORDER_TEMP WHERE BESTELL_ID = @p0", kitGesendet))

            ' sent: the automatic row's supply goes to status 10 (its order is written), the manual order is stamped
            f.tsbSetBest_gesendet.PerformClick()
            Assert.Equal(10, Sql("SELECT STATUS_ID FROM TBSUPPLIES WHERE GUID = @p0", toner))
            Assert.Equal(1, Sql("SELECT COUNT(*) FROM TBSUPPLY_BESTELLUNG WHERE SUPPLY_ID = @p0 AND MANUELL = 0", toner))
            Assert.Equal("STATUS GESENDET MANUELL", Sql("SELECT MARKER FROM TBSUPPLY_BESTELLUNG WHERE GUID = @p0", kitGesendet))
            ' toner and the sent kit order leave the list; the second kit order stays.
            Assert.Equal({trommel, fixierer, kit, z1, z2}.OrderBy(Function(i) i), Ids(view, "SUPPLY_ID"))

            ' ordered
            Ankreuzen(f, trommel)
            Ankreuzen(f, kit, kitBestellt)
            f.btnsetBestellt.PerformClick()
            Assert.Equal(4, Sql("SELECT STATUS_ID FROM TBSUPPLIES WHERE GUID = @p0", trommel))
            Assert.Equal("STATUS BESTELLT MANUELL", Sql("SELECT MARKER FROM TBSUPPLY_BESTELLUNG WHERE GUID = @p0", kitBestellt))
            Assert.Equal(True, Sql("SELECT MANUELL_BESTELLT FROM TBSUPPLY_BESTELLUNG WHERE GUID = @p0", kitBestellt))
            ' This is compared in grid order without sorting, unlike the earlier checks.
            Assert.Equal({fixierer, z1, z2}, Ids(view, "SUPPLY_ID"))

            ' the order lines of a device, then of a supply, are deleted
            view.FocusedRowHandle = Handle(view, "SUPPLY_ID", z2)
            f.GerätebestellungLöschenToolStripMenuItem.PerformClick()
            Assert.Equal({fixierer}, Ids(view, "SUPPLY_ID"))

            ' the tracking panel shows the reports of the focused supply
            f.ToolStripButton38.PerformClick()
            Assert.False(f.SPCOrder.Panel2Collapsed)
            Assert.Equal({9}, Werte(f.MyDataset.VWSUPPLY_VERFOLGUNG, "SUPPLY_LEVEL").Cast(Of Integer))
            f.ToolStripButton38.PerformClick()
            Assert.True(f.SPCOrder.Panel2Collapsed)

            ' Deleting the supply order of the last row, fixierer, empties the grid.
            f.SupplybestellungLöschenToolStripMenuItem.PerformClick()
            Assert.Equal(0, view.RowCount)
            ' The temporary table must lose the rows too, not only the grid.
            Assert.Equal(0, Sql("SELECT COUNT(*) FROM TBSUPPLIES_2_ORDER_TEMP WHERE SUPPLY_ID IN (@p0, @p1, @p2)", fixierer, z1, z2))

            ' with no row there is nothing to send or delete
            f.tsbSetBest_gesendet.PerformClick()
            f.SupplybestellungLöschenToolStripMenuItem.PerformClick()
            f.GerätebestellungLöschenToolStripMenuItem.PerformClick()
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Order_report_shows_the_supplies_to_order_of_the_client()
        Dim g = NeuesGeraet()
        NeuerSupply(g, "Toner", 10, 2)
        NeuerSupply(g, "Trommel", 10, 2)
        Using w = MainWindow.Open(), boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = w.Form
            f.cmbMandanten.SelectedItem = g.Mandant
            f.TCUebersicht.SelectedIndex = 2
            ' Selecting the report tab loads the report for the chosen client; its two supplies
            ' give two rows with that client.
            f.TCGeraeteOrder.SelectedIndex = 1
            Assert.Equal({g.Mandant, g.Mandant}, Werte(f.MyDataset.VWRPT_SUPPLIES_TOORDER, "MANDANT"))
            ' The report is built at runtime inside a group box nested two levels down in the tab
            ' page, so it is found by type.
            Dim box = f.tpGeraeteOrderReport.Controls(0).Controls(0).Controls.OfType(Of GroupBox)().Single()
            Assert.Equal("VWRPT_SUPPLIES_TOORDER", box.Text)
            Dim report = box.Controls.OfType(Of DataGridView)().Single()
            Assert.Equal({"Toner", "Trommel"}, report.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("SUPPLY_BEZEICHNUNG").Value)).OrderBy(Function(s) s))

            ' no client chosen: an empty report
            f.cmbMandanten.SelectedIndex = 0
            ' Switching away and back makes the report load again for the changed selection.
            f.TCGeraeteOrder.SelectedIndex = 0
            f.TCGeraeteOrder.SelectedIndex = 1
            Assert.Equal(0, f.tpGeraeteOrderReport.Controls(0).Controls(0).Controls.OfType(Of GroupBox)().Single().Controls.OfType(Of DataGridView)().Single().RowCount)
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Orders_sent_are_refreshed_undone_and_set_to_ordered()
        Dim g = NeuesGeraet()
        Dim a = Gesendet(g, "Toner")
        Dim b = Gesendet(g, "Trommel")
        Dim kit = NeuerSupply(g, "Kit", 80, 1)
        Dim m = Bestellung(g, kit, gesendet:=True, wer:="FW_Filiale")
        Using w = MainWindow.Open()
            Dim f = w.Form
            ' The box answers are disposed and renewed by hand below, because the manual ordered
            ' step needs No and Yes answers.
            Dim boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim view = f.GridViewBestellungen_Gesendet
            f.cmbMandanten.SelectedItem = g.Mandant
            f.TCUebersicht.SelectedIndex = 2
            f.TCGeraeteOrder.SelectedIndex = 2
            ' m is a manual order created as already sent, so it is listed with the two automatic
            ' ones.
            Assert.Equal({a, b, m}, Ids(view, "BESTELL_ID"))
            ' This order is written after the list was loaded, so it appears only after
            ' ToolStripButton16 refreshes.
            Dim d = Gesendet(g, "Fixierer")
            f.ToolStripButton16.PerformClick()
            Assert.Equal({a, b, m, d}, Ids(view, "BESTELL_ID"))

            ' undo "sent": the automatic order is deleted and its supply needs ordering again
            view.FocusedRowHandle = Handle(view, "BESTELL_ID", a)
            ' The supply id is read before the row leaves the grid.
            Dim supplyA = view.GetFocusedRowCellValue("SUPPLY_ID")
            f.tsbtn_setBack2Besterford.PerformClick()
            Assert.Equal(2, Sql("SELECT STATUS_ID FROM TBSUPPLIES WHERE GUID = @p0", supplyA))
            Assert.Equal(0, Sql("SELECT COUNT(*) FROM TBSUPPLY_BESTELLUNG WHERE GUID = @p0", a))
            ' The supply is back in the temporary to-order table.
            Assert.Equal(1, Sql("SELECT COUNT(*) FROM TBSUPPLIES_2_ORDER_TEMP WHERE SUPPLY_ID = @p0", supplyA))
            Assert.StartsWith("Bestellung gelöscht/Supply Status auf 'Bestell. erforderlich'", f.tslbl_Hinweis.Text)
            ' ... the manual order goes back on the to-order list
            view.FocusedRowHandle = Handle(view, "BESTELL_ID", m)
            f.tsbtn_setBack2Besterford.PerformClick()
            ' The manual order comes back under its original orderer, with a new marker on the
            ' to-order row.
            Assert.Equal("MANUELLE BESTELLUNG PER FLEETWATCH", Sql("SELECT MARKER FROM TBSUPPLIES_2_ORDER_TEMP WHERE BESTELL_ID = @p0 AND ERFASSTWER = 'FW_Filiale'", m))
            Assert.Equal("Rückgängig Bestellung gesendet", Sql("SELECT MARKER FROM TBSUPPLY_BESTELLUNG WHERE GUID = @p0", m))
            ' a and m have left the sent list.
            Assert.Equal({b, d}, Ids(view, "BESTELL_ID"))

            ' set to ordered by hand, after asking
            view.FocusedRowHandle = Handle(view, "BESTELL_ID", b)
            Dim supplyB = view.GetFocusedRowCellValue("SUPPLY_ID")
            Assert.Empty(MessageBoxes.Texts)
            ' The OK answers end here, so the confirmation can be answered No and then Yes.
            boxes.Dispose()
            Using MessageBoxes.Answer(DialogResult.No)
                f.tsbtnSet2BestelltManually.PerformClick()
            End Using
            Assert.Equal({"Wirklich manuell auf BESTELLT setzen?"}, MessageBoxes.Texts)
            ' Answering No leaves the supply at status 10.
            Assert.Equal(10, Sql("SELECT STATUS_ID FROM TBSUPPLIES WHERE GUID = @p0", supplyB))
            Using MessageBoxes.Answer(DialogResult.Yes)
                f.tsbtnSet2BestelltManually.PerformClick()
            End Using
            Assert.Equal(4, Sql("SELECT STATUS_ID FROM TBSUPPLIES WHERE GUID = @p0", supplyB))
            ' The marker names the Windows user who set the status.
            Assert.Equal("Status Bestellt manuell gesetzt durch: " & Environment.UserName, Sql("SELECT MARKER FROM TBSUPPLY_BESTELLUNG WHERE GUID = @p0", b))
            Assert.Equal({d}, Ids(view, "BESTELL_ID"))
            boxes = MessageBoxes.Answer(DialogResult.OK)

            ' another client without sent orders: nothing to undo
            f.cmbMandanten.SelectedIndex = 0
            f.ToolStripButton16.PerformClick()
            f.tsbtn_setBack2Besterford.PerformClick()
            Assert.Equal(0, view.RowCount)
            Assert.Empty(MessageBoxes.Texts)
            boxes.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub Orders_overview_by_client_store_and_date_and_an_order_number_edited()
        Dim g = NeuesGeraet()
        Dim heute = Gesendet(g, "Toner")
        Dim alt = Gesendet(g, "Trommel")
        ' Backdating this order by 40 days puts it outside the five-day date range used below.
        Sql("UPDATE TBSUPPLY_BESTELLUNG SET BESTELLT_WANN = @p0 WHERE GUID = @p1", Today.AddDays(-40), alt)
        Dim anderer = NeuesGeraetZu(g, "SN" & Uid(), True)
        ' The second device is moved to another store, so the store filter can drop its order.
        Sql("UPDATE TBGERAET SET MARKT = @p0 WHERE GUID = @p1", g.Markt & " Ost", anderer)
        Dim ost = Gesendet(New Geraet With {.Id = anderer}, "Toner")
        Using w = MainWindow.Open(), boxes = MessageBoxes.Answer(DialogResult.OK)
            Dim f = w.Form
            Dim view = f.GridViewBestellUebersicht
            f.cmbMandanten.SelectedItem = g.Mandant
            f.TCMain.SelectedIndex = 0              ' a start without import folders shows the settings
            f.TCUebersicht.SelectedIndex = 3        ' loads the store list
            f.TCUebersicht.SelectedIndex = 2
            f.TCGeraeteOrder.SelectedIndex = 3
            f.tsbRefresh_Bestellungen.PerformClick()
            Assert.Contains(heute, Ids(view, "GUID"))
            Assert.Contains(ost, Ids(view, "GUID"))

            f.chkbDatumfilterOrder.Checked = True
            Assert.True(f.dtpOrder_von.Enabled)
            ' The range from five days back to tomorrow keeps today's orders and excludes the one
            ' from 40 days back.
            f.dtpOrder_bis.Value = Today.AddDays(1)
            f.dtpOrder_von.Value = Today.AddDays(-5)
            ' Changing the dates filters the list without a refresh click.
            Assert.Equal({heute, ost}, Ids(view, "GUID"))

            f.chbFilterMarkt_Bestellungen.Checked = True
            Assert.True(f.DGTBWH_Markt_Bestellungen.Visible)
            Dim markets = f.DGTBWH_Markt_Bestellungen
            ' Making g's store row current filters out the order of the other store.
            markets.CurrentCell = markets.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = g.Markt).Cells(0)
            Assert.Equal({heute}, Ids(view, "GUID"))
            f.chkbDatumfilterOrder.Checked = False
            Assert.False(f.dtpOrder_von.Enabled)
            f.tsbRefresh_Bestellungen.PerformClick()
            ' Without the date filter the backdated order returns after refresh, while the store
            ' filter still excludes ost.
            Assert.Equal({heute, alt}, Ids(view, "GUID"))

            ' an order number typed into the grid is saved when the row is left
            Dim h = Handle(view, "GUID", heute)
            view.FocusedRowHandle = h
            Zelle(f.GridControlBestellungen, h, "BESTELLNR").Value = "B-4711"
            ' Clicking a cell in another row leaves the edited row, which saves it.
            Klicken(Zelle(f.GridControlBestellungen, Handle(view, "GUID", alt), "BESTELLNR"))
            Assert.Equal("B-4711", Sql("SELECT BESTELLNR FROM TBSUPPLY_BESTELLUNG WHERE GUID = @p0", heute))
            ' Saving the order number also records the current Windows user as BESTELLT_WER.
            Assert.Equal(Environment.UserName, Sql("SELECT BESTELLT_WER FROM TBSUPPLY_BESTELLUNG WHERE GUID = @p0", heute))
            Assert.Equal("B-4711", view.GetRowCellValue(Handle(view, "GUID", heute), "BESTELLNR"))
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub
End Class
