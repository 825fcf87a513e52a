' Saves user edits and deletions from the main form's supply grids to the database. A row update
' is pushed from the grid into its binding source. If the dataset then holds changes, the handler
' writes them with a direct command, and the threshold handler also reloads its grid. Context-menu
' items delete temporary order rows for the focused device or supply, then reload the order list
' for the client chosen in cmbMandanten. Each handler that writes checks FormLoaded first, so grid
' events raised during loading never touch the database.
Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

    Private Sub GridViewSupplyZuordnung_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewSupplyZuordnung.RowUpdated
        If Not FormLoaded Then Exit Sub

        Try
            ' EndEdit moves the pending grid edit into the dataset row; without it GetChanges
            ' could still return Nothing and the threshold would not be saved.
            VWGeraet_Supply_ZuordnungBindingSource.EndEdit()

            If MyDataset.VWGeraet_Supply_Zuordnung.GetChanges IsNot Nothing Then
                Cursor = Cursors.WaitCursor

                ' Both values come from the focused row, which is the row just edited; only
                ' SCHWELLENWERT is written, keyed by the row's GUID.
                Dim GerätID As Integer = CInt(GridViewSupplyZuordnung.GetFocusedRowCellValue(GridViewSupplyZuordnung.Columns("GUID")))
                Dim SW As Integer = CInt(GridViewSupplyZuordnung.GetFocusedRowCellValue(GridViewSupplyZuordnung.Columns("SCHWELLENWERT")))
                VWGeraet_Supply_ZuordnungTableAdapter.CmdUpdateSW(SW, GerätID)
                Refresh_Geraete_Supply()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Update des Schwellenwertes:")
        End Try
        ' Placed outside the Try so the cursor is reset after success and after a caught error
        ' alike.
        Cursor = Cursors.Default
    End Sub

    Private Sub GerätebestellungLöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GerätebestellungLöschenToolStripMenuItem.Click
        Try
            If Not FormLoaded Then Exit Sub
            Dim I As Object = GridViewSupplies2Order.GetFocusedRowCellValue(GridViewSupplies2Order.Columns("GERAET_ID"))
            If I > 0 Then
                ' Removes every pending order whose supply belongs to the focused device, e.g.
                ' GERAET_ID 12 clears all order rows for supplies of device 12; an ID of zero or
                ' less deletes nothing.
                Dim SB As String = String.Format("DELETE FROM TBSUPPLIES_2_ORDER_TEMP WHERE SUPPLY_ID in (SELECT GUID FROM TBSUPPLIES WHERE GERAET_ID = {0})", I)
                ' The order grid is reloaded only when Execute_non_Query reports success.
                If ClassDatabase.Execute_non_Query(SB.ToString, True) Then
                    Refresh_Supplies2Order(cmbMandanten.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Löschen Supplybestellung für Gerät:")
        End Try
    End Sub

    Private Sub SupplybestellungLöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplybestellungLöschenToolStripMenuItem.Click
        Try
            If Not FormLoaded Then Exit Sub
            Cursor = Cursors.WaitCursor
            Dim I As Object = GridViewSupplies2Order.GetFocusedRowCellValue(GridViewSupplies2Order.Columns("SUPPLY_ID"))
            If I > 0 Then
                ' Unlike the device variant, this removes only the rows for the single focused
                ' supply.
                Dim SB As String = "DELETE FROM TBSUPPLIES_2_ORDER_TEMP WHERE SUPPLY_ID = " & I.ToString
                If ClassDatabase.Execute_non_Query(SB.ToString, True) Then
                    Refresh_Supplies2Order(cmbMandanten.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Löschen Supplybestellung:")
        End Try
        Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton38.Click
        ' Toggle the tracking panel; its data is loaded once the panel is shown.
        If Not SPCOrder.Panel2Collapsed Then
            SPCOrder.Panel2Collapsed = True
        Else
            SPCOrder.Panel2Collapsed = False
            Load_Nachverfolgung_Supplies()
        End If
    End Sub

    Private Sub GridViewSupplies2Order_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewSupplies2Order.FocusedRowChanged
        ' Runs on every focus change, even when the tracking panel is collapsed.
        Load_Nachverfolgung_Supplies()
    End Sub

    Private Sub GridViewSupplies2Order_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridViewSupplies2Order.CellValueChanged

    End Sub

    Private Sub GridViewSupplies2Order_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewSupplies2Order.RowUpdated
        If Not FormLoaded Then Exit Sub

        Try
            VWSUPPLIES_2_ORDERBindingSource.EndEdit()

            If MyDataset.VWSUPPLIES_2_ORDER.GetChanges IsNot Nothing Then

                Dim GUI_Selected As Object = GridViewSupplies2Order.GetFocusedRowCellValue(GridViewSupplies2Order.Columns("GUI_SELECTED"))
                Dim RowGuid As Object = GridViewSupplies2Order.GetFocusedRowCellValue(GridViewSupplies2Order.Columns("GUID"))
                ' The checkbox value becomes 1 or 0 for the SQL text, so a checked row with GUID
                ' 57 yields UPDATE TBSUPPLIES_2_ORDER_TEMP SET GUI_SELECTED = 1 WHERE GUID = 57.
                If GUI_Selected = True Then GUI_Selected = 1 Else GUI_Selected = 0

                Dim SQL As Object = "UPDATE TBSUPPLIES_2_ORDER_TEMP SET " &
                                    "GUI_SELECTED = " & GUI_Selected &
                                    " WHERE GUID = " & RowGuid

                ' No reload follows, because the grid already shows the new selection state.
                ClassDatabase.Execute_non_Query(SQL, False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Markieren für Bestellung:")
        End Try
    End Sub

    Private Sub TCUebersicht_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCUebersicht.SelectedIndexChanged
        ' The fourth tab reloads TBWH_MARKT each time it is selected, not just the first time.
        If TCUebersicht.SelectedIndex = 3 Then
            TBWH_MARKTTableAdapter.Fill(MyDataset.TBWH_MARKT)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
