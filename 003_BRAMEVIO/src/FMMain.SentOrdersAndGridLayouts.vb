' Drives the main form's supply and order screens. It marks supplies as ordered, loads the list of
' sent orders, and either reverts a sent order or confirms it by hand. It also saves and restores
' the DevExpress grid layouts as XML files, exports the sent-orders grid to Excel, and reloads a
' device's supplies when focus moves in the device grid. Each Load_GridLayout_* and
' Save_GridLayout_* pair gets its file name from ClassHelper.GetSelectionGridName using the same
' view-name key. The sent-order actions read the focused row, run SQL through
' ClassDatabase.Execute_non_Query, and then call Load_Bestellung_Gesendet to refresh the grid.
' Several handlers return early until FormLoaded is set.
Imports System.Xml.Serialization
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports DevExpress.LookAndFeel


Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the focused supply to ordered through cmdUpdateBestelltManuell, then refills
    ''' VWSUPPLIES_AKTUELL for the device focused in GridViewGeraete so the supply grid shows the
    ''' new state. If no row is current, CurrentRow is Nothing and reading it throws, which lands in
    ''' the outer Catch.
    ''' </summary>
    Private Sub tsbtnChangebestellt_Click(sender As Object, e As EventArgs) Handles tsbtnChangebestellt.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim idx As Integer = VWSUPPLIES_AKTUELLDataGridView.CurrentRow.Index
            If Not VWSUPPLIES_AKTUELLDataGridView("VWSUPPLIES_AKTUELLDataGridViewSupplyID", idx).Value Is Nothing Then
                SelSupplyID = VWSUPPLIES_AKTUELLDataGridView(0, idx).Value
                TBSUPPLIESTableAdapter.cmdUpdateBestelltManuell(System.Environment.UserName, "BESTELL_STATUS durch User per Oberfläche", SelSupplyID)
                ' A separate Try keeps a reload failure from being reported as a failed update,
                ' because the database update has already run at this point.
                Try
                    ' The device id comes from the device grid, not the supply grid, so the reload
                    ' follows whichever device is selected there.
                    Dim idGerät As Integer = GridViewGeraete.GetFocusedRowCellValue(GridViewGeraete.Columns("GUID"))
                    Me.VWSUPPLIES_GERAETTableAdapter.FillByGeraet(MyDataset.VWSUPPLIES_AKTUELL, idGerät)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Fehler beim Laden der Supply-Daten nach Update Bestellt:", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei BESTELLT-Setzen Supply:")
        End Try
        ' This sits outside the Try. Neither Catch rethrows, so the wait cursor is reset on every
        ' path.
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills the sent-orders table for the client named in cmbMandanten. Its text is passed as the
    ''' Fill parameter, so an empty selection sends an empty string.
    ''' </summary>
    Public Sub Load_Bestellung_Gesendet()
        Try
            Cursor = Cursors.WaitCursor
            ' The connection string is reassigned from settings before every Fill, so a changed
            ' setting takes effect on the next refresh.
            Me.VWSUPPLIES_BESTELLUNG_GESENDETTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            VWSUPPLIES_BESTELLUNG_GESENDETTableAdapter.Fill(Me.MyDataset.VWSUPPLIES_BESTELLUNG_GESENDET, cmbMandanten.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in Load_Bestellung_Gesendet:")
        End Try
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Restores the sent-orders grid layout only if its file exists; otherwise the designer layout
    ''' stays. It then clears saved column filters and selection and turns preview off, so a stored
    ''' filter cannot hide rows on load. Any error, such as an unreadable XML file, is swallowed and
    ''' the current layout is kept.
    ''' </summary>
    Public Sub Load_GridLayout_BestGesendet()
        Try
            Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewBestellungen_Gesendet")
            If File.Exists(sFILENAME) Then
                Me.GridControlBestellungen_gesendet.MainView.RestoreLayoutFromXml(sFILENAME)
                GridViewBestellungen_Gesendet.ClearColumnsFilter()
                GridViewBestellungen_Gesendet.ClearSelection()
                GridViewBestellungen_Gesendet.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same restore pattern for the device grid, keyed "GridViewGeraete" to match
    ''' Save_GridLayout_Geraete.
    ''' </summary>
    Public Sub Load_GridLayout_Geraete()
        Try
            Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewGeraete")
            If File.Exists(sFILENAME) Then
                Me.GridControlGeraete.MainView.RestoreLayoutFromXml(sFILENAME)
                GridViewGeraete.ClearColumnsFilter()
                GridViewGeraete.ClearSelection()
                GridViewGeraete.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same restore pattern for the supplies grid, keyed "GridViewVWSupplies" to match
    ''' Save_GridLayout_Supplies.
    ''' </summary>
    Public Sub Load_GridLayoutSupplies()
        Try
            Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewVWSupplies")
            If File.Exists(sFILENAME) Then
                Me.GridControlVWSupplies.MainView.RestoreLayoutFromXml(sFILENAME)
                GridViewVWSupplies.ClearColumnsFilter()
                GridViewVWSupplies.ClearSelection()
                GridViewVWSupplies.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Restores the supplies-to-order layout. Unlike the other loaders it does not call
    ''' ClearColumnsFilter, so column filters stored in the file stay active after loading.
    ''' </summary>
    Public Sub Load_GridLayout_Supllies2Order()
        Try
            Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewSupplies2order")
            If File.Exists(sFILENAME) Then
                Me.GridControlSupplies2Order.MainView.RestoreLayoutFromXml(sFILENAME)
                GridViewSupplies2Order.ClearSelection()
                GridViewSupplies2Order.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Restores the order-overview layout into GridControlBestellungen and resets filters,
    ''' selection and preview on GridViewBestellUebersicht.
    ''' </summary>
    Public Sub Load_GridLayout_Bestuebersicht()
        Try
            Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewBestellungen_Uebersicht")
            If File.Exists(sFILENAME) Then
                Me.GridControlBestellungen.MainView.RestoreLayoutFromXml(sFILENAME)
                GridViewBestellUebersicht.ClearColumnsFilter()
                GridViewBestellUebersicht.ClearSelection()
                GridViewBestellUebersicht.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same restore pattern for the supply-assignment grid.
    ''' </summary>
    Public Sub Load_GridLayout_SupplyZuordnung()
        Try
            Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewSupplyZuordnung")
            If File.Exists(sFILENAME) Then
                Me.GridControlSupplyZuordnung.MainView.RestoreLayoutFromXml(sFILENAME)
                GridViewSupplyZuordnung.ClearColumnsFilter()
                GridViewSupplyZuordnung.ClearSelection()
                GridViewSupplyZuordnung.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same restore pattern for the product-contract grid.
    ''' </summary>
    Public Sub Load_GridLayout_ProduktVertrag()
        Try
            Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewProduktVertrag")
            If File.Exists(sFILENAME) Then
                Me.GridControlProduktVertrag.MainView.RestoreLayoutFromXml(sFILENAME)
                GridViewProduktVertrag.ClearColumnsFilter()
                GridViewProduktVertrag.ClearSelection()
                GridViewProduktVertrag.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each Save_GridLayout_* writes the current layout to the file the matching loader reads,
    ''' overwriting it. These methods have no Try, so file errors reach the caller.
    ''' </summary>
    Public Sub Save_GridLayout_Supplies()
        Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewVWSupplies")
        Me.GridControlVWSupplies.MainView.SaveLayoutToXml(sFILENAME)
    End Sub
    Public Sub Save_GridLayout_Geraete()
        Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewGeraete")
        Me.GridControlGeraete.MainView.SaveLayoutToXml(sFILENAME)
    End Sub
    Public Sub Save_GridLayout_Supplies2Order()
        Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewSupplies2order")
        Me.GridControlSupplies2Order.MainView.SaveLayoutToXml(sFILENAME)
    End Sub
    Public Sub Save_GridLayout_Bestuebersicht()
        Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewBestellungen_Uebersicht")
        Me.GridControlBestellungen.MainView.SaveLayoutToXml(sFILENAME)
    End Sub
    Public Sub Save_GridLayout_BestGesendet()
        Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewBestellungen_Gesendet")
        Me.GridControlBestellungen_gesendet.MainView.SaveLayoutToXml(sFILENAME)
    End Sub
    Public Sub Save_GridLayout_SupplyZuordnung()
        Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewSupplyZuordnung")
        Me.GridControlSupplyZuordnung.MainView.SaveLayoutToXml(sFILENAME)
    End Sub
    Public Sub Save_GridLayout_ProduktVertrag()
        Dim sFILENAME = ClassHelper.GetSelectionGridName("GridViewProduktVertrag")
        Me.GridControlProduktVertrag.MainView.SaveLayoutToXml(sFILENAME)
    End Sub
    ''' <summary>
    ''' Manual refresh of the sent-orders grid.
    ''' </summary>
    Private Sub ToolStripButton16_Click(sender As Object, e As EventArgs) Handles ToolStripButton16.Click
        Load_Bestellung_Gesendet()
    End Sub

    ''' <summary>
    ''' Reverts the focused sent order. An automatic order (MANUELL False) moves its supply from
    ''' status 10 back to 2 and deletes the order row. A manual order is reinserted into
    ''' TBSUPPLIES_2_ORDER_TEMP and the order row is marked as undone.
    ''' </summary>
    Private Sub tsbtn_setBack2Besterford_Click(sender As Object, e As EventArgs) Handles tsbtn_setBack2Besterford.Click
        Try
            If GridViewBestellungen_Gesendet.RowCount > 0 Then
                Dim sSQL As String
                ' Columns(0) and Columns(1) are read by position, so the order id and supply id
                ' depend on the column order of GridViewBestellungen_Gesendet.
                Dim idBestellung = GridViewBestellungen_Gesendet.GetFocusedRowCellValue(GridViewBestellungen_Gesendet.Columns(0))
                Dim idSupply = GridViewBestellungen_Gesendet.GetFocusedRowCellValue(GridViewBestellungen_Gesendet.Columns(1))
                Dim isManuell = GridViewBestellungen_Gesendet.GetFocusedRowCellValue(GridViewBestellungen_Gesendet.Columns("MANUELL"))
                Dim User = GridViewBestellungen_Gesendet.GetFocusedRowCellValue(GridViewBestellungen_Gesendet.Columns("BESTELLT_WER"))
                ' The VB And evaluates both operands, which is harmless here since both are plain
                ' null checks.
                If Not idBestellung Is Nothing And Not IsNothing(idSupply) Then
                    'Hier erfolgt keine Differenzierung während die Daten zurück in TBSUPPLIES übergehen
                    If isManuell = False Then
                        ' The WHERE clause requires STATUS_ID = 10, so a supply already moved to
                        ' another status is left unchanged. The user name has its quotes doubled,
                        ' while the numeric ids are formatted directly into the SQL.
                        sSQL = String.Format("UPDATE TBSUPPLIES SET STATUS_ID = 2, GEAENDERTWER = '{0}', MARKER = 'Frontend' " & _
                                             "WHERE GUID = {1} AND STATUS_ID = 10", System.Environment.UserName.Replace("'", "''"), idSupply)
                        ' The order row is deleted only when the status update reports True, so
                        ' the supply and its order do not get out of step after a failed update.
                        If ClassDatabase.Execute_non_Query(sSQL, True) = True Then
                            sSQL = String.Format("DELETE FROM TBSUPPLY_BESTELLUNG WHERE (GUID = {0})", idBestellung)
                            ClassDatabase.Execute_non_Query(sSQL, True)
                        End If
                    Else
                        'MANUELL Suppies 2 Order EINFÜGEN
                        Dim stmp = ""
                        ' The marker text depends on who ordered. For example, BESTELLT_WER
                        ' "FW_xyz" selects the first text and any other name selects the second.
                        ' If BESTELLT_WER is Nothing, ToString throws and the outer Catch reports
                        ' it.
                        If User.ToString.StartsWith("FW_") Then
                            stmp = "MANUELLE BESTELLUNG PER FLEETWATCH"
                        Else
                            stmp = "MANUELLE BESTELLUNG PER SUPPLYWATCH"
                        End If
                        sSQL = String.Format("INSERT INTO TBSUPPLIES_2_ORDER_TEMP (SUPPLY_ID,MARKER,ERFASSTWER,MANUALLY,BESTELL_ID) " & _
                                             "VALUES ({0},'{1}','{2}',1,{3})", idSupply, stmp, User.ToString.Replace("'", "''"), idBestellung)
                        ' The order row is updated to clear MANUELL_BESTELLT only after the temp
                        ' insert succeeds, so a failed insert leaves the order as it was.
                        If ClassDatabase.Execute_non_Query(sSQL, True) = True Then
                            sSQL = String.Format("UPDATE TBSUPPLY_BESTELLUNG SET MARKER = 'Rückgängig Bestellung gesendet',MANUELL_BESTELLT = 0 WHERE GUID = {0}", idBestellung)
                            ClassDatabase.Execute_non_Query(sSQL, True)
                        End If
                    End If
                    ' The grid is refreshed and the hint label is set even when Execute_non_Query
                    ' returned False on either path.
                    Load_Bestellung_Gesendet()
                    tslbl_Hinweis.Text = "Bestellung gelöscht/Supply Status auf 'Bestell. erforderlich' - " & Now()
                    tslbl_Hinweis.Visible = True
                Else
                    tslbl_Hinweis.Visible = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in Set Back 2 'Bestellung erforderlich':")
            tslbl_Hinweis.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' Opens the per-user application data folder in the shell.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Process.Start(Application.UserAppDataPath)
    End Sub

    ''' <summary>
    ''' Confirms a sent order as ordered by hand after a yes/no prompt. DialogResult.No and
    ''' MsgBoxResult.No share the value 7, so the comparison with MsgBoxResult works.
    ''' </summary>
    Private Sub tsbtnSet2BestelltManually_Click(sender As Object, e As EventArgs) Handles tsbtnSet2BestelltManually.Click
        Dim res As MsgBoxResult = MessageBox.Show("Wirklich manuell auf BESTELLT setzen?", "Bestätigung::", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If res = MsgBoxResult.No Then Return
        Try
            If GridViewBestellungen_Gesendet.RowCount > 0 Then
                Dim sSQL As String
                Dim idBestellung = GridViewBestellungen_Gesendet.GetFocusedRowCellValue(GridViewBestellungen_Gesendet.Columns(0))
                Dim idSupply = GridViewBestellungen_Gesendet.GetFocusedRowCellValue(GridViewBestellungen_Gesendet.Columns(1))
                Dim isManuell = GridViewBestellungen_Gesendet.GetFocusedRowCellValue(GridViewBestellungen_Gesendet.Columns("MANUELL"))
                Dim User = GridViewBestellungen_Gesendet.GetFocusedRowCellValue(GridViewBestellungen_Gesendet.Columns("BESTELLT_WER"))
                If Not idBestellung Is Nothing And Not IsNothing(idSupply) Then
                    'Hier erfolgt keine Differenzierung während die Daten zurück in TBSUPPLIES übergehen
                    If isManuell = False Then
                        sSQL = String.Format("UPDATE TBSUPPLIES SET STATUS_ID = 4, STATUS_WER = '{0}', " & _
                                              "MARKER = 'MANUALLY FROM BESTELLUNG GESENDET' WHERE (STATUS_ID = 10) AND (GUID = {1})", System.Environment.UserName.Replace("'", "''"), idSupply)
                        If ClassDatabase.Execute_non_Query(sSQL, True) = True Then
                            sSQL = String.Format("UPDATE TBSUPPLY_BESTELLUNG SET BESTELLT_WANN = GETDATE(), MARKER = 'Status Bestellt manuell gesetzt durch: {0}' WHERE GUID = {1}", System.Environment.UserName.Replace("'", "''"), idBestellung)
                            ClassDatabase.Execute_non_Query(sSQL, True)
                        End If
                    Else
                        ' A manual order has no status-10 supply to change, so only the order row
                        ' is stamped with the time and the user.
                        sSQL = String.Format("UPDATE TBSUPPLY_BESTELLUNG SET BESTELLT_WANN = GETDATE(), MARKER = 'Status Bestellt manuell gesetzt durch: {0}' WHERE GUID = {1}", System.Environment.UserName.Replace("'", "''"), idBestellung)
                        ClassDatabase.Execute_non_Query(sSQL, True)
                    End If
                    Load_Bestellung_Gesendet()
                    tslbl_Hinweis.Text = "Bestell-ID '" & idBestellung.ToString & "' - manuell auf 'Bestellt' gesetzt - " & Now()
                    tslbl_Hinweis.Visible = True
                Else
                    tslbl_Hinweis.Visible = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in Set Back 2 'Bestellung erforderlich':")
            tslbl_Hinweis.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' Saves an edited order number and quantity from the overview grid through cmdUpdate_BestNr,
    ''' then reloads the orders via Refresh_Bestellungen. The FormLoaded check keeps rows populated
    ''' during startup from triggering writes.
    ''' </summary>
    Private Sub GridViewBestellUebersicht_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewBestellUebersicht.RowUpdated
        Try
            If Not FormLoaded Then Return
            If GridViewBestellUebersicht.RowCount > 0 Then
                Dim rowIndes = GridViewBestellUebersicht.FocusedValue
                Dim BestellNR = GridViewBestellUebersicht.GetFocusedRowCellValue(GridViewBestellUebersicht.Columns("BESTELLNR"))
                Dim idBestellung = GridViewBestellUebersicht.GetFocusedRowCellValue(GridViewBestellUebersicht.Columns("GUID"))
                Dim idmenge = GridViewBestellUebersicht.GetFocusedRowCellValue(GridViewBestellUebersicht.Columns("MENGE"))
                ' Both the order number and the order GUID must be present. Otherwise nothing is
                ' written and the hint is hidden.
                If Not IsNothing(BestellNR) And Not IsNothing(idBestellung) Then
                    tslbl_Hinweis.Text = "Bestell-Nr./Menge eingepflegt/geändert' - " & Now()
                    tslbl_Hinweis.Visible = True
                    Me.TBSUPPLY_BESTELLUNGViewTableAdapter.cmdUpdate_BestNr(BestellNR, System.Environment.UserName, idmenge, idBestellung)
                    Refresh_Bestellungen()
                Else
                    tslbl_Hinweis.Visible = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Aktualisieren der BestellNr:")
            tslbl_Hinweis.Visible = False
        End Try

    End Sub

    ''' <summary>
    ''' Exports the sent-orders grid. If the dialog is cancelled, FileName stays "" and the method
    ''' returns before the Try.
    ''' </summary>
    Private Sub ToolStripButton37_Click(sender As Object, e As EventArgs) Handles ToolStripButton37.Click
        Dim SDSaveFileDialog As New SaveFileDialog()
        SDSaveFileDialog.Filter = "Excel (*.xls)|*.xls|Excel (*.xlsx)|*.xlsx"
        SDSaveFileDialog.Title = "Export to Excel:"
        SDSaveFileDialog.ShowDialog()
        If SDSaveFileDialog.FileName = "" Then Return
        Try
            Cursor = Cursors.WaitCursor
            ' The format follows the chosen name. For example, "a.xlsx" goes to ExportToXlsx,
            ' while "a.xls" or any other ending goes to ExportToXls.
            If SDSaveFileDialog.FileName.EndsWith("xlsx") = True Then
                Me.GridViewBestellungen_Gesendet.ExportToXlsx(SDSaveFileDialog.FileName)
            Else
                GridViewBestellungen_Gesendet.ExportToXls(SDSaveFileDialog.FileName)
            End If
            Dim res As MsgBoxResult = MessageBox.Show("Datei wurde erstellt! Wollen Sie diese nun öffnen?", "Erfolgsmeldung:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If res = MsgBoxResult.Yes Then
                Process.Start(SDSaveFileDialog.FileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Export:")
        Finally
            ' Finally resets the cursor whether the export or the open succeeds or fails.
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Column and row focus changes both go through ROWCOL_Change_Geraet, which filters out moves
    ''' within the same device.
    ''' </summary>
    Private Sub GridViewGeraete_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridViewGeraete.FocusedColumnChanged
        ROWCOL_Change_Geraet()
    End Sub

    Private Sub GridViewGeraete_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewGeraete.FocusedRowChanged
        ROWCOL_Change_Geraet()
    End Sub

    ''' <summary>
    ''' Id of the device whose supplies were last loaded. It starts at 0, so the first focused
    ''' device with a non-zero GUID triggers a load.
    ''' </summary>
    Dim CURRENT_GERAETE_ID As Integer

    ''' <summary>
    ''' Reloads the supplies and change log only when the focused device id differs from
    ''' CURRENT_GERAETE_ID. For example, moving from GUID 5 to another column of the same row does
    ''' nothing, while moving to GUID 7 fills VWSUPPLIES_AKTUELL and calls Refresh_ChangeLog(7). The
    ''' id is stored before the fill, so a failed fill is not retried until focus moves to another
    ''' device and back. The outer bare Catch silently swallows errors such as a failed GUID
    ''' conversion.
    ''' </summary>
    Public Sub ROWCOL_Change_Geraet()
        If Not FormLoaded Then Return
        Try
            ' An empty device list would leave no focused row to read, so the method returns
            ' first.
            If TBGERAETBindingSource.Count = 0 Then Return
            Dim idGerät As Integer = GridViewGeraete.GetFocusedRowCellValue(GridViewGeraete.Columns("GUID"))
            If CURRENT_GERAETE_ID <> idGerät Then
                CURRENT_GERAETE_ID = idGerät
                'Load AKTUELL
                Try
                    Me.VWSUPPLIES_GERAETTableAdapter.FillByGeraet(MyDataset.VWSUPPLIES_AKTUELL, idGerät)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Fehler beim Laden der Supply-Daten:", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                'Load NEW INFO
                Refresh_ChangeLog(idGerät)
            End If
        Catch

        End Try

    End Sub

    Private Sub tsbtnManaulOrders_Click(sender As Object, e As EventArgs) Handles tsbtnManaulOrders.Click
        Load_Bestellungen_Manuell()
    End Sub

    ''' <summary>
    ''' Persists an edited threshold for the focused supply. EndEdit first commits the pending grid
    ''' edit into MyDataset. If GetChanges then returns Nothing, nothing changed and no database
    ''' call is made.
    ''' </summary>
    Private Sub GridViewVWSupplies_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewVWSupplies.RowUpdated
        If Not FormLoaded Then Return
        Try
            Me.VWSUPPLIESBindingSource.EndEdit()
            If Me.MyDataset.VWSUPPLIES.GetChanges Is Nothing Then Return
            Dim newSchwellwert = GridViewVWSupplies.GetFocusedRowCellValue(GridViewVWSupplies.Columns("SCHWELLENWERT"))
            Dim idSupply = GridViewVWSupplies.GetFocusedRowCellValue(GridViewVWSupplies.Columns("SUPPLY_ID"))

            ' Only SCHWELLENWERT is written, keyed by SUPPLY_ID, together with the current Windows
            ' user name. Any other edited cell in the row is not saved here.
            TBSUPPLIESTableAdapter.cmdUpdateSchwellenwert(newSchwellwert, System.Environment.UserName, idSupply)

            ' Refresh_Supplies is called after the write so the grid shows the stored threshold.
            Refresh_Supplies()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Markieren für Bestellung:")
        End Try
    End Sub

End Class
