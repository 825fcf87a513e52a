' Event handlers of the main form that reload typed-dataset tables through table adapters and keep
' date pickers, filters and splitter layouts in step with the user's choices. They also maintain
' supply definitions, device-to-supply assignments, client records and on-hold flags. Several
' selection handlers check the form-wide FormLoaded flag and the current binding-source counts, so
' selection events raised while the form is still building do not start reloads. Writes go to the
' database through adapter commands and are followed by a refill of the affected table, so the
' grids show the stored state. Most failures are caught inside the handler and shown in a message
' box.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.Environment
Imports System.Text.RegularExpressions
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors
Imports System.Net.Mail


Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads contracts first and then the product-contract rows. Both fills share one Try, so if
    ''' the first fill fails the second is skipped and only one message is shown.
    ''' </summary>
    Sub Refresh_Vertrag_Produkt()
        Try

            Me.TBVERTRAEGETableAdapter.Fill(Me.MyDataset.TBVERTRAEGE)
            Me.TBPRODUKT_VERTRAGTableAdapter.Fill(Me.MyDataset.TBPRODUKT_VERTRAG)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler bei Laden der Vertragsdaten:", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Exports the VWGERAETE_VERFOLGUNG table of the shared dataset through XLS_Mit_Filter and
    ''' shows the wait cursor while the export runs.
    ''' </summary>
    Private Sub tsbexcel_G_Verfolgung_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor
        XLS_Mit_Filter(MyDataset, "VWGERAETE_VERFOLGUNG", "Geräteverfolgung")
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The two order date pickers are editable only while the date filter is checked. Their
    ''' ValueChanged handlers use the same check, so an unchecked filter never starts a reload.
    ''' </summary>
    Private Sub chkbDatumfilterOrder_CheckedChanged(sender As Object, e As EventArgs) Handles chkbDatumfilterOrder.CheckedChanged
        If chkbDatumfilterOrder.Checked = True Then
            dtpOrder_von.Enabled = True
            dtpOrder_bis.Enabled = True
        Else
            dtpOrder_von.Enabled = False
            dtpOrder_bis.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' VB's And does not short-circuit, so all three conditions are evaluated every time. Orders
    ''' are reloaded only when the form is loaded, the market list has rows and the market filter is
    ''' on.
    ''' </summary>
    Private Sub DGTBWH_Markt_Bestellungen_SelectionChanged(sender As Object, e As EventArgs) Handles DGTBWH_Markt_Bestellungen.SelectionChanged
        If FormLoaded = True And TBWH_MARKTBindingSource.Count > 0 And _
            chbFilterMarkt_Bestellungen.Checked = True Then
            Refresh_Bestellungen()
        End If

    End Sub

    ''' <summary>
    ''' Each picker reloads on its own, so changing both dates causes two calls to
    ''' Refresh_Bestellungen.
    ''' </summary>
    Private Sub dtpOrder_bis_ValueChanged(sender As Object, e As EventArgs) Handles dtpOrder_bis.ValueChanged
        If chkbDatumfilterOrder.Checked = True Then
            Refresh_Bestellungen()
        End If
    End Sub

    Private Sub dtpOrder_von_ValueChanged(sender As Object, e As EventArgs) Handles dtpOrder_von.ValueChanged
        If chkbDatumfilterOrder.Checked = True Then
            Refresh_Bestellungen()
        End If

    End Sub

    ''' <summary>
    ''' Keeps the end date from falling before the start date, comparing dates only so that times of
    ''' day are ignored. For example, with a start of the 10th and an end of the 5th, the end is
    ''' moved to the 10th.
    ''' </summary>
    Private Sub dtpVerfolgung_von_ValueChanged(sender As Object, e As EventArgs) Handles dtpVerfolgung_von.ValueChanged
        If dtpVerfolgung_bis.Value.Date < dtpVerfolgung_von.Value.Date Then
            dtpVerfolgung_bis.Value = dtpVerfolgung_von.Value

        Else
            If TabControlNachverfolgung.SelectedIndex = 0 Then
            Else
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads the whole assignment view. btnaddgeraete_SupplyZO_Click instead reloads only the rows
    ''' of the selected model.
    ''' </summary>
    Sub Refresh_Geraete_Supply()

        Try
            Me.VWGeraet_Supply_ZuordnungTableAdapter.Fill(Me.MyDataset.VWGeraet_Supply_Zuordnung)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Laden der Geräte-Supply Zuordnung:")
        End Try
    End Sub

    Private Sub tsbn_refresh_Vertraege_Click(sender As Object, e As EventArgs) Handles tsbn_refresh_Vertraege.Click
        Refresh_Vertrag_Produkt()
    End Sub

    Private Sub tsbtn_showImport_Click(sender As Object, e As EventArgs) Handles tsbtn_showImport.Click
        frmImport_Produkte.ShowDialog()

    End Sub

    ''' <summary>
    ''' Saves the application settings every time the splitter moves, so any setting-bound layout
    ''' values are written at once.
    ''' </summary>
    Private Sub Splitter1_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles Splitter1.SplitterMoved
        My.Settings.Save()
    End Sub

    Private Sub spltC_Vertrag_Produkt_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles spltC_Vertrag_Produkt.SplitterMoved
        My.Settings.Save()
    End Sub

    Private Sub ToolStripButton21_Click(sender As Object, e As EventArgs) Handles ToolStripButton21.Click
        Refresh_Supply_Typen()
    End Sub

    Private Sub ToolStripButton22_Click(sender As Object, e As EventArgs) Handles ToolStripButton22.Click
        Save_Supply_Typen()
    End Sub

    ''' <summary>
    ''' Runs before the new row is created, so the new supply definition row takes the current
    ''' Windows user name as its default for ERFASSTWER.
    ''' </summary>
    Private Sub TBSUPPLY_DEFINITIONBindingSource_AddingNew(sender As Object, e As AddingNewEventArgs) Handles TBSUPPLY_DEFINITIONBindingSource.AddingNew
        Me.MyDataset.TBSUPPLY_DEFINITION.ERFASSTWERColumn.DefaultValue = Environment.UserName
    End Sub

    Private Sub ToolStripButton27_Click(sender As Object, e As EventArgs) Handles ToolStripButton27.Click
        Try
            ' AddNew raises AddingNew first, which sets the user-name default before the row
            ' exists.
            Me.TBSUPPLY_DEFINITIONBindingSource.AddNew()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei  TBSUPPLY_DEFINITIONBindingSource.AddNew()")
        End Try
    End Sub

    Private Sub ToolStripButton28_Click(sender As Object, e As EventArgs) Handles ToolStripButton28.Click
        Refresh_Geraete_Supply()
    End Sub

    Private Sub ToolStripButton29_Click(sender As Object, e As EventArgs) Handles ToolStripButton29.Click
        Try
            Dim SelectedRowID As Integer
            Dim schwellwert As Integer
            ' The focused row's GUID identifies the record to delete. After the delete the whole
            ' assignment view is reloaded, so the removed row disappears from the grid.
            SelectedRowID = GridViewSupplyZuordnung.GetFocusedRowCellValue(GridViewSupplyZuordnung.Columns("GUID"))
            schwellwert = GridViewSupplyZuordnung.GetFocusedRowCellValue(GridViewSupplyZuordnung.Columns("SCHWELLENWERT"))
            Me.TBGERAET_SUPPLY_ZUORDNUNGTableAdapter.Delete(SelectedRowID)
            Refresh_Geraete_Supply()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Löschen einer Geräte-Supply Zuordnung:")
        End Try
    End Sub

    Private Sub btnaddgeraete_SupplyZO_Click(sender As Object, e As EventArgs) Handles btnaddgeraete_SupplyZO.Click
        ' An assignment needs a part number. Without one the user is prompted, focus returns to
        ' the field and nothing is inserted.
        If txtPartnumber.Text = "" Then
            MsgBox("Bitte geben Sie eine Partnumber für das Supply ein!", MsgBoxStyle.Exclamation, "Achtung: Fehlender Parameter!")
            txtPartnumber.Focus()
            Exit Sub
        End If
        Try
            ' Inserts the selected model, the selected supply definition, the current user, the
            ' part number, the threshold text and the order part number. Any conversion of the
            ' text values happens in the adapter, and a failure is caught below.
            Me.TBGERAET_SUPPLY_ZUORDNUNGTableAdapter.Insert(cmbModelle_WH.SelectedValue, cmbSupplyDefinition.SelectedValue, _
                                                                System.Environment.UserName, txtPartnumber.Text, txtSchwellenwert.Text, txtPartnumerORDER.Text)

            ' Reloads only the rows of the chosen model so the new assignment shows up in context.
            Me.VWGeraet_Supply_ZuordnungTableAdapter.FillByGeraet(Me.MyDataset.VWGeraet_Supply_Zuordnung, cmbModelle_WH.SelectedValue)
            ' Clearing the part number fires its TextChanged handler, which leaves the order field
            ' alone when the text is empty. That is why the order field is cleared explicitly
            ' next. The threshold is kept for the next entry.
            txtPartnumber.Text = ""
            txtPartnumerORDER.Text = ""
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Anlegen einer Geräte-Supply Zuordnung:")
        End Try
    End Sub

    Private Sub cmbModelle_WH_GotFocus(sender As Object, e As EventArgs) Handles cmbModelle_WH.GotFocus
        ' Opens the list as soon as the combo gets focus, so the autocomplete matches are visible
        ' while typing.
        cmbModelle_WH.DroppedDown = True
    End Sub


    Private Sub cmbModelle_WH_KeyUp(sender As Object, e As KeyEventArgs) Handles cmbModelle_WH.KeyUp
        AutoCompleteCombo_KeyUp(cmbModelle_WH, e)
    End Sub

    ''' <summary>
    ''' Autocompletes a combo box in place. FindString performs a case-insensitive prefix search for
    ''' the first matching item. The missing tail is appended to what was typed and then selected,
    ''' so the next keystroke overwrites it. For example, typing "alm" with an item "Almond" gives
    ''' the text "almond" with "ond" selected, and the typed case is kept. Backspace, Delete and the
    ''' arrow keys are ignored, so the user can remove the suggestion without it being added back.
    ''' </summary>
    Sub AutoCompleteCombo_KeyUp(cbo As ComboBox, e As KeyEventArgs)
        ' Ignore special keys.
        Select Case e.KeyCode
            Case Keys.Back, Keys.Left, Keys.Right, Keys.Up, Keys.Down, Keys.Delete
                Exit Sub
        End Select

        ' Get the text that has currently been typed.
        Dim txt As String = cbo.Text

        ' Find a match.
        Dim i As Integer = cbo.FindString(txt)

        ' If we didn't find anything, stop.
        If i < 0 Then Exit Sub

        ' Get the result.
        Dim result As Object = cbo.Items(i)
        Dim result_txt = cbo.GetItemText(result)

        ' Append the added part.
        Dim added_part As String = result_txt.Substring(txt.Length)
        cbo.Text = txt & added_part

        ' Select the added part.
        cbo.SelectionStart = txt.Length
        cbo.SelectionLength = added_part.Length
    End Sub

    Private Sub TBWH_STATUSFILTERDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TBWH_STATUSFILTERDataGridView.SelectionChanged
        ' Supplies are reloaded from the status list only after loading, when the status list has
        ' rows and the status filter is on.
        If FormLoaded = True And TBWH_STATUSFILTERBindingSource.Count > 0 And chbFilterStatus.Checked = True Then
            Refresh_Supplies()
        End If
    End Sub

    Private Sub ToolStripButton30_Click(sender As Object, e As EventArgs) Handles ToolStripButton30.Click
        Me.Cursor = Cursors.WaitCursor
        ' Show returns at once, so the wait cursor covers only the opening of the report form.
        frmImport_Report.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmbSupplyDefinition_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSupplyDefinition.SelectedIndexChanged
        ' After a supply definition is chosen, focus jumps to the part number, the next required
        ' input for a new assignment.
        If FormLoaded = True Then
            txtPartnumber.Focus()
        End If
    End Sub

    Private Sub txtPartnumber_TextChanged(sender As Object, e As EventArgs) Handles txtPartnumber.TextChanged
        ' Copies the part number into the order part number while typing. An empty text leaves the
        ' order field unchanged, and any later edit of the part number overwrites a hand-edited
        ' order number.
        If txtPartnumber.Text <> "" Then
            txtPartnumerORDER.Text = txtPartnumber.Text
        End If

    End Sub

    Private Sub tsbGeraeteverfolgung_Geraet_Click(sender As Object, e As EventArgs) Handles tsbGeraeteverfolgung_Geraet.Click
        Try
            ' The focused device's GUID is stored in the shared CURRENT_GERAETE_ID and in the
            ' saved setting verf_id before the tracking form opens, so the form can find the
            ' device by either route.
            Dim verf_id As Integer = GridViewGeraete.GetFocusedRowCellValue(GridViewGeraete.Columns("GUID"))
            CURRENT_GERAETE_ID = verf_id

            My.Settings.verf_id = verf_id
            My.Settings.Save()
            open_Verfolgung()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnFolderBestellungen_Click(sender As Object, e As EventArgs) Handles btnFolderBestellungen.Click
        Bestellungen_Ordner()
    End Sub

    Private Sub btnImportBestellungen_Click(sender As Object, e As EventArgs) Handles btnImportBestellungen.Click
        Bestellungen_verarbeiten()
    End Sub

    Private Sub tsbtnONHOLD_Click(sender As Object, e As EventArgs) Handles tsbtnONHOLD.Click
        Try
            Dim verf_id As Integer = GridViewGeraete.GetFocusedRowCellValue(GridViewGeraete.Columns("GUID"))
            Dim onhold As Boolean = GridViewGeraete.GetFocusedRowCellValue(GridViewGeraete.Columns("ONHOLD"))
            Dim wert As Integer
            ' Toggles the flag: a device not on hold is set to 1, and one on hold is set to 0. The
            ' device list is then reloaded for the client name shown in cmbMandanten.
            If onhold = False Then
                wert = 1
            Else
                wert = 0
            End If
            TBGERAETTableAdapter.cmdupdateStateOnHold(wert, verf_id)
            Refresh_Geraete(cmbMandanten.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei ONHOLD-Setzen:")

        End Try

    End Sub

    Private Sub tsbtnAbbrechen_Click(sender As Object, e As EventArgs) Handles tsbtnAbbrechen.Click
        ' Only requests cancellation. The background worker must check CancellationPending itself,
        ' and CancelAsync throws if the worker does not support cancellation.
        Me.bwXMLverarbeiten.CancelAsync()
    End Sub


    Private Sub StarteMailExporterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StarteMailExporterToolStripMenuItem.Click
        Dim answer As Integer
        ' The export starts only on Yes. DialogResult.No and vbNo share the value 7, so the
        ' comparison holds.
        answer = MessageBox.Show("Wollen Sie den Durchlauf aller hinterlegten Profile starten?" & vbNewLine + _
                                 "Rückgängig machen nicht möglich!", "Bestätigung erforderlich:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If answer = vbNo Then
            Exit Sub
        End If
        Export_Send_Data()

    End Sub

    Private Sub ProfileMailExporterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProfileMailExporterToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim frm As New frmBGExportProfileigenschaften
        ' The form comes from its Instance property and is shown modally, so the wait cursor
        ' remains until the dialog closes.
        frm = frmBGExportProfileigenschaften.Instance
        frm.ShowDialog()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub TBVERTRAEGEBindingNavigator_RefreshItems(sender As Object, e As EventArgs) Handles TBVERTRAEGEBindingNavigator.RefreshItems

    End Sub


    Private Sub cmbDatenbank_Click(sender As Object, e As EventArgs) Handles cmbDatenbank.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Builds a SQL Server login connection string from the server, user and password
            ' boxes. No database is set, so the stored procedure sp_databases can list every
            ' database the login can see.
            Dim ConStr As System.Data.SqlClient.SqlConnectionStringBuilder = New System.Data.SqlClient.SqlConnectionStringBuilder
            ConStr.DataSource = txtServer.Text
            ConStr.IntegratedSecurity = False
            ConStr.UserID = txtUser.Text
            ConStr.Password = txtPasswort.Text

            Using Verbindung As New System.Data.SqlClient.SqlConnection(ConStr.ConnectionString)
                Verbindung.Open()

                Dim cmdDatenbankcheck As SqlClient.SqlCommand
                cmdDatenbankcheck = New SqlClient.SqlCommand("sp_databases", Verbindung)
                cmdDatenbankcheck.CommandType = CommandType.StoredProcedure

                Dim Datenbank_name As SqlClient.SqlDataReader = cmdDatenbankcheck.ExecuteReader()
                ' The list is cleared only when rows come back, so an empty result keeps the
                ' previous entries. The Using block closes the connection even when an exception
                ' occurs.
                If Datenbank_name.HasRows Then
                    cmbDatenbank.Items.Clear()
                    While Datenbank_name.Read
                        cmbDatenbank.Items.Add(Datenbank_name("Database_Name"))
                    End While
                    cmbDatenbank.DroppedDown = True
                End If
                Verbindung.Close()
            End Using
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Datenbank-Connect:")
        End Try
        ' Placed after the Try, so the cursor is restored on success and on error.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripLabel7_Click(sender As Object, e As EventArgs) Handles ToolStripLabel7.Click

    End Sub
    ''' <summary>
    ''' Runs a query whose SQL text is read from the selectATR setting and binds the result to the
    ''' ATR grid. The result is also kept in ATRDATATABLE for the Excel export.
    ''' </summary>
    Private Sub Refresh_Marktverfolgung(markt As String, datevon As Date, datebis As Date)

        Me.Cursor = Cursors.WaitCursor

        Try
            Using con As New SqlClient.SqlConnection(My.Settings.ConfigConnectionString)

                Dim cmdString As String = My.Settings.selectATR ' siehe projekteinstellungen 
                ' The stored text contains quoted placeholders. Stripping the quotes turns them
                ' into real parameters, for example MARKT = '@MARKT' becomes MARKT = @MARKT, so
                ' the values are bound rather than matched as literal strings.
                cmdString = cmdString.Replace("'@MARKT'", "@MARKT")
                cmdString = cmdString.Replace("'@DATE_VON'", "@DATE_VON")
                cmdString = cmdString.Replace("'@DATE_BIS'", "@DATE_BIS")
                Dim cmd As New SqlClient.SqlCommand(cmdString, con)
                ' A Nothing market is sent as DBNull.Value, because AddWithValue would otherwise
                ' supply no value for the parameter.
                cmd.Parameters.AddWithValue("@MARKT", If(CObj(markt), DBNull.Value))
                cmd.Parameters.AddWithValue("@DATE_VON", datevon)
                cmd.Parameters.AddWithValue("@DATE_BIS", datebis)

                ' The timeout comes from the text box through implicit conversion, so a
                ' non-numeric entry throws and is reported by the Catch below.
                cmd.CommandTimeout = txtTimeout.Text

                con.Open()
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da.SelectCommand = cmd
                da.Fill(ds, "DATA")
                ATRDATATABLE = ds.Tables(0)
                VWMarkt_VerfolgungBindingSource.DataSource = ds.Tables(0)
                GridControlATR.DataSource = VWMarkt_VerfolgungBindingSource
            End Using

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Refresh_Marktverfolgung:")
        End Try

        Me.Cursor = Cursors.Default
    End Sub
    Private Sub ToolStripButton35_Click(sender As Object, e As EventArgs) Handles ToolStripButton35.Click
        Try
            ' The current cell of the market grid supplies the market value. The picker texts are
            ' converted implicitly to Date using the current culture's date format.
            Dim marktID As String = DGVTBWH_MARKT_VF.CurrentCell.Value
            Refresh_Marktverfolgung(marktID, dtpVerfolgung_von.Text, dtpVerfolgung_bis.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ToolStripButton36_Click(sender As Object, e As EventArgs) Handles ToolStripButton36.Click
        Me.Cursor = Cursors.WaitCursor
        ' Exports whatever ATRDATATABLE holds, which is the result of the last
        ' Refresh_Marktverfolgung run.
        XLS_FILTER_TEMP_DT(ATRDATATABLE, "ATR Zeitraum")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub IMPORT_XMLTextBox_TextChanged(sender As Object, e As EventArgs) Handles IMPORT_XMLTextBox.TextChanged, IMPORT_XMLARCHIVTextBox.TextChanged, IMPORT_BESTELLUNGENTextBox.TextChanged
        ' Editing any of the three path boxes shows the save button. It is hidden again only when
        ' Konfiguration_save reports success, so after a failed save the button stays visible.
        btnsavePath.Visible = True
    End Sub

    Private Sub btnsavePath_Click(sender As Object, e As EventArgs) Handles btnsavePath.Click
        If Konfiguration_save() = True Then
            btnsavePath.Visible = False
        End If
    End Sub

    Private Sub VWSUPPLIES_DG_Click(sender As Object, e As EventArgs)


    End Sub


    Private Sub tsbtnNAchverfolgung_Click(sender As Object, e As EventArgs) Handles tsbtnNAchverfolgung.Click
        open_Verfolgung()
    End Sub

    Sub open_Verfolgung()
        Me.Cursor = Cursors.WaitCursor
        Dim frm As New frmNachverfolgung
        ' The form is taken from its Instance property and shown modelessly, so the main form
        ' stays usable while it is open.
        frm = frmNachverfolgung.Instance
        frm.Show()
        Me.Cursor = Cursors.Default


    End Sub


    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            ' EndEdit pushes pending grid edits into the table so that GetChanges sees them. When
            ' nothing changed, no update runs and no message is shown.
            Me.TBMANDANTENBindingSource.EndEdit()

            If Me.MyDataset.TBMANDANTEN.GetChanges IsNot Nothing Then
                ' The editor's user name is put in the bound text box and committed with a second
                ' EndEdit, so it is part of the row before Update writes it.
                GEAENDERTWERTextBox1.Text = Environment.UserName
                Me.TBMANDANTENBindingSource.EndEdit()
                Me.TBMANDANTENTableAdapter.Update(Me.MyDataset.TBMANDANTEN)
                MsgBox("Änderungen wurden erfolgreich gespeichert!", MsgBoxStyle.Information, "Erfolgsmeldung:")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Speichern Mandanten:")
        End Try
    End Sub

    Private Sub cmbMandanten_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMandanten.SelectedIndexChanged
        ' SelectedIndex is -1 while the list is cleared or empty, and then there is no client to
        ' look up.
        If cmbMandanten.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' A null result from the lookup becomes 0 through GetValueOrDefault. The ID is stored in
        ' the settings but not saved here.
        Dim mandID As Integer = Me.TBMANDANTENTableAdapter.cmdGetMandID(cmbMandanten.SelectedItem).GetValueOrDefault()

        My.Settings.Mandant_ID = mandID
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.TBMANDANTENBindingSource.AddNew()
        ' Moves to the new row, which AddNew appends at the end, so the bound editors show it.
        Me.TBMANDANTENBindingSource.Position = Me.TBMANDANTENBindingSource.Count - 1
    End Sub

    Private Sub TBMANDANTENBindingSource_AddingNew(sender As Object, e As AddingNewEventArgs) Handles TBMANDANTENBindingSource.AddingNew
        ' Set before the row is created, so each new client row takes the current user as its
        ' default for ERSTELLLTWER.
        Me.MyDataset.TBMANDANTEN.ERSTELLLTWERColumn.DefaultValue = Environment.UserName
    End Sub

    Private Sub tsbtnChangelog_Click(sender As Object, e As EventArgs) Handles tsbtnChangelog.Click
        Try
            ' The button caption doubles as the toggle state. Showing the panel reloads the log
            ' for the focused device each time, and hiding it only collapses the panel.
            If tsbtnChangelog.Text = "Zeige ChangeLog" Then
                tsbtnChangelog.Text = "Ausblenden ChangeLog"
                Dim verf_id As Integer = GridViewGeraete.GetFocusedRowCellValue(GridViewGeraete.Columns("GUID"))

                Refresh_ChangeLog(verf_id)
                SplitContainerGeraet.Collapsed = False

            Else
                tsbtnChangelog.Text = "Zeige ChangeLog"

                SplitContainerGeraet.Collapsed = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Anzeige Changelog:")

        End Try
    End Sub


    Private Sub Refresh_ChangeLog(GID As Integer)
        Me.Cursor = Cursors.WaitCursor

        Try
            ' Fills the change-log table with the entries of the given device ID only.
            Me.TBCHANGE_LOG_GERAETTableAdapter.Fill(Me.MyDataset.TBCHANGE_LOG_GERAET, GID)
        Catch ex As Exception
            MsgBox("Fehler bei Refresh ChangeLog:" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub tsbtnSuppliesSetStatusOnHold_Click(sender As Object, e As EventArgs) Handles tsbtnSuppliesSetStatusOnHold.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim ID_SEL As Integer
            Dim onhold As Boolean
            Dim zeile As Integer = VWSUPPLIES_AKTUELLDataGridView.CurrentRow.Index
            ' A missing current row throws here, and the outer Catch reports it.
            If VWSUPPLIES_AKTUELLDataGridView("VWSUPPLIES_AKTUELLDataGridViewSupplyID", zeile).Value IsNot Nothing Then

                SelSupplyID = VWSUPPLIES_AKTUELLDataGridView(0, zeile).Value
                onhold = VWSUPPLIES_AKTUELLDataGridView("VWSUPPLIES_AKTUELLDataGridViewOnHold", zeile).Value

                Dim wert As Integer
                ' Toggles the supply's on-hold flag in the same way as for devices and records the
                ' current user with the change.
                If onhold = False Then
                    wert = 1
                Else
                    wert = 0
                End If
                TBSUPPLIESTableAdapter.CmdUpdateOnHold(Environment.UserName, wert, SelSupplyID)
                Dim selID_GEr As Integer
                ' This reload has its own Try, so a failed refresh is reported separately and the
                ' on-hold update already written stays in place.
                Try
                    selID_GEr = GridViewGeraete.GetFocusedRowCellValue(GridViewGeraete.Columns("GUID"))

                    Me.VWSUPPLIES_GERAETTableAdapter.FillByGeraet(Me.MyDataset.VWSUPPLIES_AKTUELL, selID_GEr)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Fehler beim Laden der Supply-Daten nach Update OnHold:", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try


            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei ONHOLD-Setzen Supply:")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub VWSUPPLIES_AKTUELLDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles VWSUPPLIES_AKTUELLDataGridView.SelectionChanged
        Try
            ' Updates the shared SelSupplyID from the selected row, then loads that supply's
            ' status history.
            If FormLoaded = True And VWSUPPLIES_AKTUELLDataGridView.CurrentRow IsNot Nothing Then

                Dim zeile As Integer = VWSUPPLIES_AKTUELLDataGridView.CurrentRow.Index

                SelSupplyID = VWSUPPLIES_AKTUELLDataGridView("VWSUPPLIES_AKTUELLDataGridViewSupplyID", zeile).Value
                Me.ViewSUPPLY_STATUS_VERFOLGUNGTableAdapter.Fill(Me.MyDataset.ViewSUPPLY_STATUS_VERFOLGUNG, SelSupplyID)
                Dim hinweis As String = TBSUPPLIESTableAdapter.CMDGetMarker(SelSupplyID)
                ' The hint label appears only when the marker lookup returns a value, and it is
                ' hidden for supplies without one.
                If hinweis IsNot Nothing Then
                    tslbl_Hinweis.Text = hinweis
                    tslbl_Hinweis.Visible = True
                Else
                    tslbl_Hinweis.Visible = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "VWSUPPLIES_GERAETDataGridView.SelectionChanged:")

        End Try

    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        Dim frm As New frmServiceImportLog
        frm.ShowDialog()
    End Sub

    Private Sub SplitContainerSupplyBestellungen_SplitterMoved(sender As Object, e As SplitterEventArgs)
        ' Settings are saved only while the order detail panel is open.
        If SPCOrder.Panel2Collapsed = False Then
            My.Settings.Save()
        End If
    End Sub
    Private Sub SplitContainerSupplies_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles SplitContainerSupplies.SplitterMoved

        My.Settings.Save()
    End Sub



    Public Sub Load_Nachverfolgung_Supplies()
        Try

            ' Tracking data loads only after startup, with supplies in the list and the detail
            ' panel showing. The supply of the focused row drives the fill.
            If FormLoaded = True And VWSUPPLIES_2_ORDERBindingSource.Count > 0 And SPCOrder.Panel2Collapsed = False Then


                Dim supply_id = GridViewSupplies2Order.GetFocusedRowCellValue(GridViewSupplies2Order.Columns("SUPPLY_ID"))
                Me.Cursor = Cursors.WaitCursor
                Me.VWSUPPLY_VERFOLGUNGTableAdapter.FillBySUPPLYID(Me.MyDataset.VWSUPPLY_VERFOLGUNG, supply_id)
            End If

        Catch ex As Exception
            MsgBox("Fehler in VWSUPPLIES_GERAETDataGridView.SelectionChanged:" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Outside the Try, so the cursor is reset both after a load and when the check skipped the
        ' load.
        Me.Cursor = Cursors.Default

    End Sub


End Class
