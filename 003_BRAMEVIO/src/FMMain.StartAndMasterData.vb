' Starts the main window and maintains its master data: it wires two background workers, points
' the typed table adapters at the connection string kept in My.Settings, loads the configuration
' folders, status value lists and client list, and restores and saves grid column layouts. Control
' runs through New, then Load (status bar, adapter connection strings when one is saved, grid
' layouts), then Shown, which sets FormLoaded and either sends the user to the connection settings
' or loads statuses, configuration and clients. The saved connection string is the shared switch:
' without it no adapter is rewired and tab changes load nothing. BtnConnect tests a new string,
' saves it and runs the same loading chain. Grid layouts are written to My.Settings as strings on
' closing and read back on loading.
Imports System.Windows.Forms
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports Microsoft.Reporting.WinForms


Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gate for Refresh_Geraete: it stays False through the constructor and Load and is set to True
    ''' only in FMMain_Shown.
    ''' </summary>
    Dim FormLoaded As Boolean = False
    Dim Anzahl_Dateien As Integer = 0
    Dim Gesamtfiles As Integer = 0

    Dim _GID As Integer = 0
    Dim ListeInsert As New ArrayList()

    Dim Geraet_inserted As Boolean = False

    ''' <summary>
    ''' Both workers are created here, before the constructor body runs, so New can attach their
    ''' handlers.
    ''' </summary>
    Dim bwXMLverarbeiten As New System.ComponentModel.BackgroundWorker
    Dim bwBestellungen_verarbeiten As New System.ComponentModel.BackgroundWorker

    Dim _refresh As Boolean = False


    ''' <summary>
    ''' InitializeComponent runs first so the designer controls exist before anything else touches
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        AddHandler bwXMLverarbeiten.DoWork, AddressOf bwXMLverarbeiten_DoWork
        AddHandler bwXMLverarbeiten.RunWorkerCompleted, AddressOf bwXMLverarbeiten_RunWorkerCompleted
        AddHandler bwXMLverarbeiten.ProgressChanged, AddressOf bwXMLverarbeiten_ProgressChanged
        ' BackgroundWorker throws on ReportProgress unless progress reporting is enabled, and on
        ' CancelAsync unless cancellation is enabled, so both flags are set for each worker.
        bwXMLverarbeiten.WorkerReportsProgress = True
        bwXMLverarbeiten.WorkerSupportsCancellation = True

        AddHandler bwBestellungen_verarbeiten.DoWork, AddressOf bwBestellungen_verarbeiten_DoWork
        AddHandler bwBestellungen_verarbeiten.RunWorkerCompleted, AddressOf bwBestellungenverarbeiten_RunWorkerCompleted
        ' The order worker reports its progress through bwXLSverarbeiten_ProgressChanged rather
        ' than a handler named after itself.
        AddHandler bwBestellungen_verarbeiten.ProgressChanged, AddressOf bwXLSverarbeiten_ProgressChanged
        bwBestellungen_verarbeiten.WorkerReportsProgress = True
        bwBestellungen_verarbeiten.WorkerSupportsCancellation = True
    End Sub


    ''' <summary>
    ''' WinForms raises Load before Shown, so FormLoaded is still False for everything done here.
    ''' </summary>
    Private Sub FMMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ClassLogger.Init("", "BRAMEVIO")
            ' Index 0 is the active filter that Refresh_Geraete reads, so device queries default
            ' to active devices.
            tscmbaktiv.SelectedIndex = 0

            Dim ip As System.Net.IPAddress() = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName()).AddressList
            ' Each address overwrites the label text, so the status bar ends up showing the last
            ' address that the host lookup returns.
            For Each i As System.Net.IPAddress In ip
                Status_Machine.Text = My.Computer.Name + " - IP: " + i.ToString
            Next

            Me.Text = Application.ProductName


            ' The interval is in milliseconds, so the clock timer ticks once a second.
            Timer_Uhrzeit.Interval = 1000
            Timer_Uhrzeit.Start()

            StatusUser.Text = Environment.UserName


            ' Without a saved string the adapters are not rewired. FMMain_Shown then sends the user
            ' to the connection settings.
            If My.Settings.ConfigConnectionString <> String.Empty Then
                CS_uebergeben()
            End If

            ' With KeyPreview set, the form receives key events before the focused control does.
            Me.KeyPreview = True

            SPCOrder.Panel2Collapsed = True

        Catch ex As Exception
            MsgBox("Fehlerbeschreibung: " & ex.Message.ToString, MsgBoxStyle.Critical, "Fehler beim Laden des Startformulares:")
        End Try

        ' This call sits outside the Try, so the grid layouts are restored even if an earlier
        ' startup step failed; LoadDatagrid_layouts reports its own errors.
        LoadDatagrid_layouts()

    End Sub


#Region "Datenbank"


    ''' <summary>
    ''' Copies the saved connection string into the connection of each typed table adapter. It has
    ''' to run before any Fill, because the adapters otherwise keep their designer connection. It is
    ''' called from FMMain_Load and again after BtnConnect saves a new string.
    ''' </summary>
    Private Sub CS_uebergeben()
        Try
            'MANDANTEN'
            TBMANDANTENTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            'Tabelle Geräte'
            TBGERAETE_VERFOLGUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            'Tabelle Geräte'
            TBGERAETTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            'Tabelle Konfig'
            TBKONFIGURATIONTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            'Tabelle Status'
            TBSTATUSTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            'Tabelle Supplies'
            TBSUPPLIESTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBSUPPLY_VERFOLGUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            'Terbelle Fielal
            TBWH_MARKTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            'WH-Status-Werte laden '
            TBWH_STATUS1TableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBWH_STATUS2TableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBWH_STATUS3TableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBWH_STATUS4TableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBWH_STATUS5TableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBWH_STATUSFILTERTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBVERTRAEGETableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBGERAETE_NOTINLISTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBMELDEDATUMTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBSUPPLY_DEFINITIONTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBWH_MODELLTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBGERAET_SUPPLY_ZUORDNUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBVERTRAG_NOTEXISTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString


            VWGERAET_ORDERTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString


            VWSUPPLIES_2_ORDERTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            VWRPT_SUPPLIES_TOORDERTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            VWSUPPLIES_GERAETTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            VWSUPPLIES_TO_ORDERTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            VWSUPPLIESTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            'TB Bestellung '
            TBSUPPLY_BESTELLUNGViewTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBSUPPLY_BESTELLUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBPRODUKT_VERTRAGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBWH_MARKTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBGERAETByMarktTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            VWGERAETE_VERFOLGUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            VWSUPPLY_VERFOLGUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            VWGeraet_Supply_ZuordnungTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            ViewSUPPLY_STATUS_VERFOLGUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

        Catch ex As System.Exception
            MsgBox("Fehler beim Hinterlegen der ConnectionStrings: " & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Fills TBKONFIGURATION and copies the import, archive and order folders from its rows. With
    ''' several rows the last row's values win. With no rows the three paths keep their previous
    ''' values.
    ''' </summary>
    Private Sub Load_Config()
        Dim tmp_table As DataTable

        Try
            TBKONFIGURATIONTableAdapter.Fill(Me.MyDataset.TBKONFIGURATION)
            tmp_table = Me.MyDataset.TBKONFIGURATION
            For Each tmpRow As DataRow In tmp_table.Rows
                pathImport = tmpRow("IMPORT_XML")
                pathImportArchiv = tmpRow("IMPORT_XMLARCHIV")
                pathBestellungen = tmpRow("IMPORT_BESTELLUNGEN")

            Next

            Try
                ' The archive folder for orders is created beside the configured order folder
                ' whenever the configuration is loaded and an order folder is set.
                Dim tmpDirInfo As New DirectoryInfo(pathBestellungen + "\Archiv")
                If pathBestellungen <> String.Empty AndAlso tmpDirInfo.Exists = False Then
                    Directory.CreateDirectory(pathBestellungen + "\Archiv")
                End If
            Catch a As Exception
                MsgBox("Fehler beim Anlegen des Verzeichnisses '" & pathBestellungen & "\Archiv" + vbCrLf + a.Message.ToString, MsgBoxStyle.Critical)
            End Try


        Catch ex As Exception
            MsgBox("Fehlerbeschreibung: " & ex.Message.ToString, MsgBoxStyle.Critical, "Fehler beim Laden der Konfiguration:")
        End Try

    End Sub

#Region "Datagrids und Strukturen"


    ''' <summary>
    ''' Restores column order and widths for five plain DataGridViews from My.Settings, then the
    ''' layouts of the other grids through their own loaders. After that it makes sure the Datagrid
    ''' folder under the user's application data path exists. A failure to create that folder is
    ''' ignored.
    ''' </summary>
    Private Sub LoadDatagrid_layouts()

        Try

            txtConfigPath.Text = Application.UserAppDataPath.ToString + "\config\"
            Load_Datagrid(TBSTATUSDataGridView, "TBSTATUSDataGridView")
            Load_Datagrid(VWSUPPLIES_AKTUELLDataGridView, "VWSUPPLIES_AKTUELLDataGridView")
            Load_Datagrid(TBWH_STATUSFILTERDataGridView, "TBWH_STATUSFILTERDataGridView")
            Load_Datagrid(DGTBWH_Markt_Bestellungen, "DGTBWH_Markt_Bestellungen")
            Load_Datagrid(TBSUPPLY_DEFINITIONDataGridView, "TBSUPPLY_DEFINITIONDataGridView")

            Load_GridLayout_BestGesendet()
            Load_GridLayout_Bestuebersicht()
            Load_GridLayout_Geraete()
            Load_GridLayoutSupplies()
            Load_GridLayout_Supllies2Order()
            Load_GridLayout_SupplyZuordnung()
            Load_GridLayout_ProduktVertrag()

            If System.IO.Directory.Exists(Application.UserAppDataPath.ToString + "\config\Datagrid\") = False Then
                Try
                    System.IO.Directory.CreateDirectory(Application.UserAppDataPath.ToString + "\config\Datagrid\")
                Catch a As Exception

                End Try
            End If

        Catch ex As Exception
            MsgBox("Fehlerbeschreibung: " & ex.Message.ToString, MsgBoxStyle.Critical, "Fehler beim Laden der Datagrid-Layouts:")
        End Try


    End Sub


#End Region


    ''' <summary>
    ''' Every layout is read from the grids while they still exist, so the save has to happen during
    ''' closing. A failure is shown to the user and the form still closes.
    ''' </summary>
    Private Sub FMMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim filename_output As String = Application.UserAppDataPath.ToString + "\config\Datagrid\"
            Save_Datagrid(VWSUPPLIES_AKTUELLDataGridView, "VWSUPPLIES_AKTUELLDataGridView")
            Save_Datagrid(TBSTATUSDataGridView, "TBSTATUSDataGridView")
            Save_Datagrid(TBWH_STATUSFILTERDataGridView, "TBWH_STATUSFILTERDataGridView")
            Save_Datagrid(DGTBWH_Markt_Bestellungen, "DGTBWH_Markt_Bestellungen")
            Save_Datagrid(TBSUPPLY_DEFINITIONDataGridView, "TBSUPPLY_DEFINITIONDataGridView")

            Save_GridLayout_BestGesendet()
            Save_GridLayout_Bestuebersicht()
            Save_GridLayout_Geraete()
            Save_GridLayout_Supplies2Order()
            Save_GridLayout_Supplies()
            Save_GridLayout_SupplyZuordnung()
            Save_GridLayout_ProduktVertrag()

        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Speichern der Datagrids:")
        End Try

    End Sub

    ''' <summary>
    ''' Reads a layout string written by Save_Datagrid, "DisplayIndex/Width$" per column, and
    ''' applies it to the columns by position. An empty setting leaves the grid unchanged.
    ''' </summary>
    Public Sub Load_Datagrid(_Datagrid As DataGridView, _settings_String As String)
        If My.Settings.Item(_settings_String) <> String.Empty Then

            Dim layout_columns() As String = My.Settings.Item(_settings_String).Split("$"c)

            ' Only columns with a saved entry are restored. A grid with more columns than the
            ' saved layout keeps the current layout of the extra columns.
            For i = 0 To Math.Min(_Datagrid.Columns.Count, layout_columns.Length - 1) - 1
                ' A part that is not a whole number makes the conversion throw. The exception
                ' reaches LoadDatagrid_layouts, which shows it and skips the layouts that come
                ' after this grid.
                Dim layout_columnprops() As String = layout_columns(i).Split("/"c)
                _Datagrid.Columns(i).DisplayIndex = CType(layout_columnprops(0), Int32)
                _Datagrid.Columns(i).Width = CType(layout_columnprops(1), Int32)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Builds one "DisplayIndex/Width$" entry per column in column order, with a trailing "$". For
    ''' example, two columns of widths 100 and 80 shown in order give "0/100$1/80$". That trailing
    ''' separator is why Load_Datagrid stops one short of the split length.
    ''' </summary>
    Public Sub Save_Datagrid(_Datagrid As DataGridView, _settings_String As String)

        Dim aString As String = String.Empty
        For i = 0 To _Datagrid.Columns.Count - 1
            aString += _Datagrid.Columns(i).DisplayIndex.ToString()
            aString += "/"
            aString += _Datagrid.Columns(i).Width.ToString()
            aString += "$"
        Next

        My.Settings.Item(_settings_String) = aString

    End Sub

    ''' <summary>
    ''' Highlights the focused text box in lime; TextBoxen_LostFocus restores white.
    ''' </summary>
    Private Sub TextBoxen_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtServer.GotFocus, txtUser.GotFocus, txtPasswort.GotFocus, _
        txtConfigPath.GotFocus, txtSchwellenwert.GotFocus, txtPartnumber.GotFocus, txtPartnumerORDER.GotFocus

        CType(sender, TextBox).BackColor = Color.Lime

    End Sub


    Private Sub TextBoxen_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtServer.LostFocus, txtUser.LostFocus, txtPasswort.LostFocus, _
        txtConfigPath.LostFocus, txtSchwellenwert.LostFocus, txtPartnumber.LostFocus, txtPartnumerORDER.LostFocus

        CType(sender, TextBox).BackColor = Color.White
        Dim txtbox As TextBox = CType(sender, TextBox)

    End Sub

    ''' <summary>
    ''' Runs after Load, once the window is visible. Only then is FormLoaded switched on, so client
    ''' selections from now on load devices.
    ''' </summary>
    Private Sub FMMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        FormLoaded = True
        If My.Settings.ConfigConnectionString = "" Then
            ' Opens the settings tab and its database page so the user can enter the server
            ' details.
            TCMain.SelectedIndex = 1
            TabControlEinstellungen.SelectedIndex = 1
            MsgBox("Bitte konfigurieren Sie die Datenbankverbindung!", MsgBoxStyle.Exclamation, "Achtung Konfiguration erforderlich!")
            txtServer.Focus()
        Else
            ' Status_Refresh also calls Load_Config, so TBKONFIGURATION is filled before the
            ' folder checks below. Without a connection the table stays empty and the loop checks
            ' nothing.
            Status_Refresh()
            Refresh_Mandanten()
        End If


        Dim tmp_table As DataTable


        tmp_table = Me.MyDataset.TBKONFIGURATION
        For Each tmpRow As DataRow In tmp_table.Rows
            ' A DBNull column gives an empty string from ToString, and in VB an empty string
            ' compares equal to Nothing, so both a null folder and an empty folder count as
            ' missing.
            If tmpRow("IMPORT_XML").ToString = Nothing Then
                TCMain.SelectedIndex = 1
                MsgBox("Bitte geben Sie den zu überwachenden XML-Ordner an!", MsgBoxStyle.Exclamation, "Achtung Konfiguration erforderlich!")
                Watch_Ordner()
            End If
            If tmpRow("IMPORT_XMLARCHIV").ToString = Nothing Then
                TCMain.SelectedIndex = 1
                MsgBox("Bitte geben Sie den Archivordner für eingelesene XML-Files an!", MsgBoxStyle.Exclamation, "Achtung Konfiguration erforderlich!")
                Archiv_Ordner()
            End If


            If tmpRow("IMPORT_BESTELLUNGEN").ToString = Nothing Then
                TCMain.SelectedIndex = 1
                MsgBox("Bitte geben Sie den Ordner für Bestellungen an!", MsgBoxStyle.Exclamation, "Achtung Konfiguration erforderlich!")
                Bestellungen_Ordner()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Builds a SQL Server connection string from the server, database, user and password fields
    ''' and opens it once as a test. Only if the user then confirms is the string saved and used.
    ''' </summary>
    Private Sub BtnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConnect.Click

        Try
            Dim cs As String = "Server=" & Me.txtServer.Text & ";Database=" & cmbDatenbank.Text & ";User Id=" & Me.txtUser.Text & ";Password=" & Me.txtPasswort.Text & ";"

            Dim sqlCon As New SqlConnection(cs)
            Me.Cursor = Cursors.WaitCursor
            sqlCon.Open()
            sqlCon.Dispose()
            Me.Cursor = Cursors.Default

            Dim tmpresult As MsgBoxResult
            ' The DialogResult is cast to MsgBoxResult. This works because both enums use the same
            ' value for Yes.
            tmpresult = CType(MessageBox.Show("Die Verbindung wurde erfolgreich aufgebaut!" & vbCrLf & "Möchten Sie diese Verbindung nun in der Anwendung speichern?", "Erfolgsmeldung:", MessageBoxButtons.YesNo, MessageBoxIcon.Question), MsgBoxResult)

            If tmpresult = MsgBoxResult.Yes Then
                ' The saved string is rewired into the adapters first, and only then are
                ' configuration, clients, statuses and supply types loaded through them.
                My.Settings.ConfigConnectionString = cs
                My.Settings.Save()
                CS_uebergeben()
                Load_Config()
                Refresh_Mandanten()
                Status_Refresh()
                Refresh_Supply_Typen()

            End If


        Catch a As Exception
            ' The cursor is reset here because a failed Open skips the reset in the Try block.
            Me.Cursor = Cursors.Default
            MsgBox("Fehler beim Verbindungsaufbau: " & vbCrLf & a.Message, MsgBoxStyle.Exclamation)

        End Try

    End Sub

    ''' <summary>
    ''' Reloads the lists a tab needs each time it is selected, but only when a connection string is
    ''' saved. Tab 0 loads nothing. Setting the tab index in FMMain_Shown also raises this event.
    ''' </summary>
    Private Sub TCMain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCMain.SelectedIndexChanged

        Select Case TCMain.SelectedIndex

            Case 0 ' MEINE ARBEIT'
            Case 1 ' STAMMDATEN'
                If My.Settings.ConfigConnectionString <> String.Empty Then
                    Refresh_Supply_Typen()
                End If
            Case 2 ' SUPPLY-DEFINITION'
                If My.Settings.ConfigConnectionString <> String.Empty Then
                    Refresh_WH_Modell()
                    Refresh_Vertrag_Produkt()
                    Refresh_Geraete_Supply()
                    Refresh_Supply_Typen()
                End If

        End Select

    End Sub

#Region "Stammdaten"

    ''' <summary>
    ''' Pushes pending edits into TBKONFIGURATION and writes them to the database only when there
    ''' are changes. With no changes it shows no message and still returns True. It returns False
    ''' only when an exception occurs.
    ''' </summary>
    Private Function Konfiguration_save()
        Try

            ' Validate commits the value of the focused control, and EndEdit ends the binding
            ' source's current edit, so typed values are in the table before GetChanges checks for
            ' them.
            Me.Validate()
            TBKONFIGURATIONBindingSource.EndEdit()

            If Me.MyDataset.TBKONFIGURATION.GetChanges() IsNot Nothing Then
                GEAENDERTWERTextBox.Text = Environment.UserName
                ' The second EndEdit comes after the user name has been written into the
                ' changed-by text box and before Update sends the rows.
                TBKONFIGURATIONBindingSource.EndEdit()
                TBKONFIGURATIONTableAdapter.Update(Me.MyDataset.TBKONFIGURATION)
                MsgBox("Konfiguration wurde erfolgreich gespeichert!", MsgBoxStyle.Information, "Erfolgsmeldung:")

            End If

            Return True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Update der Konfiguration:")
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Works the same way as Konfiguration_save for TBSTATUS: it updates only when changes exist
    ''' and shows errors without returning a result.
    ''' </summary>
    Private Sub Status_Save()


        Try

            Me.Validate()
            TBSTATUSBindingSource.EndEdit()
            If Me.MyDataset.TBSTATUS.GetChanges() IsNot Nothing Then
                TBSTATUSBindingSource.EndEdit()
                TBSTATUSTableAdapter.Update(Me.MyDataset.TBSTATUS)
                MsgBox("Status-Daten wurden erfolgreich gespeichert!", MsgBoxStyle.Information, "Erfolgsmeldung:")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Speichern der Modelle:")
        End Try

    End Sub

    ''' <summary>
    ''' Each of the three steps handles its own errors, so a failed status fill still lets the value
    ''' lists and configuration load.
    ''' </summary>
    Private Sub Status_Refresh()

        Try
            TBSTATUSTableAdapter.Fill(Me.MyDataset.TBSTATUS)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der StatusDaten:")
        End Try

        Wertehilfen_fuellen()

        Load_Config()

    End Sub

    ''' <summary>
    ''' Loads VWSUPPLIES either fully or filtered by the status name in the current cell of the
    ''' status filter grid, depending on the filter checkbox.
    ''' </summary>
    Private Sub Refresh_Supplies()
        Try


            If VWSUPPLIESBindingSource.Count > 0 Then
            Else
                Dim selectedcolumn As Int32 = 0
            End If


            If chbFilterStatus.Checked = True Then

                Dim filterStatus As String = CType(TBWH_STATUSFILTERDataGridView.CurrentCell.Value, String)
                VWSUPPLIESTableAdapter.FillByStatusname(Me.MyDataset.VWSUPPLIES, filterStatus)
            Else
                VWSUPPLIESTableAdapter.Fill(Me.MyDataset.VWSUPPLIES)
            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Abfragen der Supply-Daten:")
        End Try

    End Sub

    ''' <summary>
    ''' Fills the five status value tables and the filter table in turn. The first failure stops the
    ''' remaining fills and is reported once.
    ''' </summary>
    Private Sub Wertehilfen_fuellen()
        Try
            TBWH_STATUS5TableAdapter.Fill(Me.MyDataset.TBWH_STATUS5)
            TBWH_STATUS4TableAdapter.Fill(Me.MyDataset.TBWH_STATUS4)
            TBWH_STATUS3TableAdapter.Fill(Me.MyDataset.TBWH_STATUS3)
            TBWH_STATUS2TableAdapter.Fill(Me.MyDataset.TBWH_STATUS2)
            TBWH_STATUS1TableAdapter.Fill(Me.MyDataset.TBWH_STATUS1)
            TBWH_STATUSFILTERTableAdapter.Fill(Me.MyDataset.TBWH_STATUSFILTER)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Zuweisen der Stati zu Comboboxen:")
        End Try

    End Sub

    Public Sub Refresh_WH_Modell()

        Try
            TBWH_MODELLTableAdapter.Fill(Me.MyDataset.TBWH_MODELL)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden Refresh_WH_Modell:")
        End Try


    End Sub

    ''' <summary>
    ''' Rebuilds the client combo box from TBMANDANTEN. Index 0 is a blank entry, which
    ''' Refresh_Geraete treats as no selection.
    ''' </summary>
    Public Sub Refresh_Mandanten()


        Try

            TBMANDANTENTableAdapter.Fill(Me.MyDataset.TBMANDANTEN)

            cmbMandanten.Items.Clear()
            Dim kdtab As DataTable = Me.MyDataset.TBMANDANTEN
            cmbMandanten.Items.Add("")
            For Each tmpRow As DataRow In kdtab.Rows

                cmbMandanten.Items.Add(tmpRow("NAME"))

            Next

            ' Index 1 is the first client loaded from the table. With no client rows only the
            ' blank entry exists, and the resulting exception is shown by the handler.
            cmbMandanten.SelectedIndex = 1


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden Mandanten:")
        End Try

    End Sub

    ''' <summary>
    ''' Loads the devices of the named client, filtered by the active state chosen in tscmbaktiv. A
    ''' blank name marks the combo box in red and asks the user to choose a client.
    ''' </summary>
    Private Sub Refresh_Geraete(ByVal mandant As String)

        Try


            ' FormLoaded becomes True only in FMMain_Shown. Selection events raised while the form
            ' is still loading therefore trigger no database query.
            If FormLoaded = True Then

                If mandant <> String.Empty Then

                    ' Translates the client name into its number through the adapter's scalar
                    ' query, because the device fill needs that number.
                    Dim mandantenNummer As Integer = TBMANDANTENTableAdapter.cmdGetMandID(mandant).Value

                    cmbMandanten.BackColor = Color.White

                    Me.Cursor = Cursors.WaitCursor

                    Dim aktiv As Boolean
                    ' Index 0 of tscmbaktiv is the active filter, and FMMain_Load preselects it.
                    If tscmbaktiv.SelectedIndex = 0 Then
                        aktiv = True
                    Else
                        aktiv = False
                    End If
                    ' The current supplies are cleared so rows belonging to the previous client's
                    ' devices are not shown next to the new device list; the device the new list
                    ' focuses then loads its own.
                    Me.MyDataset.VWSUPPLIES_AKTUELL.Clear()
                    ' The current device id is reset together with the cleared supplies, so
                    ' nothing stays tied to a device from the previous list.
                    CURRENT_GERAETE_ID = 0
                    TBGERAETTableAdapter.Fill(Me.MyDataset.TBGERAET, aktiv, mandantenNummer)


                Else

                    MsgBox("Bitte einen Mandanten wählen!", MsgBoxStyle.Exclamation, "Keine Auswahl:")
                    cmbMandanten.BackColor = Color.OrangeRed

                End If

            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Laden der Gerätedaten:")
        End Try


        ' The cursor is reset after the Try block, so it returns to default on success, on a
        ' caught error, and when the gate skips the load.
        Me.Cursor = Cursors.Default


    End Sub
#End Region

#End Region

End Class
