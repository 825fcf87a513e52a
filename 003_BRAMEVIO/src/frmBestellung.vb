''' <summary>
''' Lets a user place manual supply orders for a store and review them. Loading fills the store
''' list; choosing a store loads its devices and its orders, and the current device row then loads
''' its current supplies, so the lists cascade from store to device to supply. An order uses the
''' current device and supply rows, the quantity and an optional order number. A change of store,
''' date filter or date, and each order attempt that passes the duplicate check, reloads the order
''' grid through Refresh_Bestellungen.
''' </summary>
Public Class frmBestellung

    Private Sub frmBestellung_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The connection strings must be set before any Fill, because the store fill below
            ' starts the cascade that uses the other adapters.
            Me.TBWH_MARKTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBGERAETByMarktTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.VWSUPPLIES_AKTUELLTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBSUPPLY_BESTELLUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            ' The first store is selected by the binding and loads its devices and orders.
            Me.TBWH_MARKTTableAdapter.Fill(Me.MyDataset.TBWH_MARKT)
        Catch ex As Exception
            MsgBox("Fehlerbeschreibung: " & ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden des Formulares:")
        End Try
    End Sub

    Private Sub cmbMarkt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMarkt.SelectedIndexChanged
        ' -1 means no store is selected, for example while the list is empty, so there is nothing
        ' to load.
        If Me.cmbMarkt.SelectedIndex = -1 Then Exit Sub
        Try
            Me.TBGERAETByMarktTableAdapter.FillByMarkt(Me.MyDataset.TBGERAETByMarkt, CStr(Me.cmbMarkt.SelectedValue))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Geräte:")
        End Try
        ' Runs even when the device fill failed, so the order grid still follows the selected
        ' store.
        Refresh_Bestellungen()
    End Sub

    Private Sub TBGERAETByMarktBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles TBGERAETByMarktBindingSource.CurrentChanged
        Try
            ' Current is Nothing when the store has no devices; the previous device's supplies are
            ' then cleared rather than left on screen.
            If Me.TBGERAETByMarktBindingSource.Current Is Nothing Then
                Me.MyDataset.VWSUPPLIES_AKTUELL.Clear()
            Else
                Me.VWSUPPLIES_AKTUELLTableAdapter.FillByGeraet(Me.MyDataset.VWSUPPLIES_AKTUELL, Me.TBGERAETByMarktBindingSource.Current("GUID"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Supplies:")
        End Try
    End Sub

    Private Sub chkbDatumfilter_CheckedChanged(sender As Object, e As EventArgs) Handles chkbDatumfilter.CheckedChanged
        Me.dtpBestelldatum.Enabled = Me.chkbDatumfilter.Checked
        Refresh_Bestellungen()
    End Sub

    Private Sub dtpBestelldatum_ValueChanged(sender As Object, e As EventArgs) Handles dtpBestelldatum.ValueChanged
        ' Without the filter the date plays no part, so changing it needs no reload.
        If Me.chkbDatumfilter.Checked Then Refresh_Bestellungen()
    End Sub

    ''' <summary>
    ''' The manual orders of the store: all of them, or with the date filter those of one order date.
    ''' </summary>
    Private Sub Refresh_Bestellungen()
        If Me.cmbMarkt.SelectedIndex = -1 Then Exit Sub
        Try
            If Me.chkbDatumfilter.Checked Then
                ' The date goes to the query as text: two-digit day and month and a four-digit
                ' year, separated by dots.
                Me.TBSUPPLY_BESTELLUNGTableAdapter.FillByMarktManuell(Me.MyDataset.TBSUPPLY_BESTELLUNG, CStr(Me.cmbMarkt.SelectedValue), Me.dtpBestelldatum.Value.ToString("dd.MM.yyyy"))
                ' The grid is re-pointed because the two modes fill different sources: the
                ' filtered order table here and the front-end view in the other branch.
                Me.TBSUPPLY_BESTELLUNGDataGridView.DataSource = Me.TBSUPPLY_BESTELLUNGBindingSource
            Else
                Me.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter.FillByManuellMArkt(Me.MyDataset.VWSUPPLY_BESTELLUNG_FRONTEND, CStr(Me.cmbMarkt.SelectedValue))
                Me.TBSUPPLY_BESTELLUNGDataGridView.DataSource = Me.VWSUPPLY_BESTELLUNG_FRONTENDBindingSource
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Bestellungen:")
        End Try
    End Sub

    ''' <summary>
    ''' Orders the selected supply of the selected device manually. With an order number the order
    ''' is entered as already placed; without one it waits on the order list of the main window.
    ''' </summary>
    Private Sub btnBestellen_Click(sender As Object, e As EventArgs) Handles btnBestellen.Click
        Dim geraet As DataRowView = Me.TBGERAETByMarktBindingSource.Current
        Dim supply As DataRowView = Me.VWSUPPLIES_AKTUELLBindingSource.Current
        ' Both rows are needed, because the insert takes the device's name, serial and GUID and
        ' the supply's name and ID.
        If geraet Is Nothing OrElse supply Is Nothing Then
            MsgBox("Bitte zuerst ein Gerät und eines seiner Supplies wählen!", MsgBoxStyle.Exclamation, "Manuelle Bestellung:")
            Exit Sub
        End If
        Dim markt As String = CStr(Me.cmbMarkt.SelectedValue)
        Try
            ' A positive result means the store already has an order for this supply name with no
            ' order number, as the message says; answering No also skips the refresh below.
            If Me.TBSUPPLY_BESTELLUNGTableAdapter.cmdGetOrderID(supply("SUPPLY_BEZ").ToString, markt) > 0 Then
                If MessageBox.Show("Für dieses Supply gibt es im Markt bereits eine Bestellung ohne Bestellnummer! Trotzdem bestellen?", "Bestätigung erforderlich:", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
            End If
            ' An empty order-number box selects the open-order insert; the other branch also
            ' stores the current time and a note naming the user.
            If Me.txtBestellnr.Text = String.Empty Then
                Me.TBSUPPLY_BESTELLUNGTableAdapter.CmdInsert_Manuell_Serial(supply("SUPPLY_BEZ").ToString, Me.nudMenge.Value, markt, Environment.UserName, _
                                                                           geraet("BEZEICHNUNG").ToString, geraet("SERIENNR").ToString, geraet("GUID"), supply("SUPPLY_ID"))
            Else
                Me.TBSUPPLY_BESTELLUNGTableAdapter.cmdInsertManuell_MBestellnr(supply("SUPPLY_BEZ").ToString, Me.nudMenge.Value, markt, Environment.UserName, _
                                                                              geraet("BEZEICHNUNG").ToString, geraet("SERIENNR").ToString, Me.txtBestellnr.Text, _
                                                                              geraet("GUID"), supply("SUPPLY_ID"), Now, "Manuell bestellt durch: " & Environment.UserName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Anlegen der Bestellung:")
        End Try
        ' Reached after a successful insert and after a failed one, so the grid shows the store's
        ' orders either way.
        Refresh_Bestellungen()
    End Sub

    Private Sub btnAlsBestellt_Click(sender As Object, e As EventArgs) Handles btnAlsBestellt.Click
        Dim geraet As DataRowView = Me.TBGERAETByMarktBindingSource.Current
        If geraet Is Nothing Then
            MsgBox("Bitte zuerst ein Gerät wählen!", MsgBoxStyle.Exclamation, "Manuelle Bestellung:")
            Exit Sub
        End If
        Try
            ' Acts on all open manual orders of the device, found by its GUID, and not only on the
            ' selected supply.
            Me.TBSUPPLY_BESTELLUNGTableAdapter.cmdSET_MANUELL_ALS_BESTELLT(geraet("GUID"))
            MsgBox("Die offenen manuellen Bestellungen des Geräts sind als bestellt markiert.", MsgBoxStyle.Information, "Manuelle Bestellung:")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Markieren der Bestellungen:")
        End Try
    End Sub
End Class
