' Starts up the supply-monitoring main form, keeps grid layouts between sessions, applies a tested
' SQL Server connection to the table adapters, reloads status, lookup, device and order data, and
' feeds XML files from a watched folder to XMLReader. On load it shows host and user details,
' applies the stored connection string, restores grid layouts, and then fills the configuration,
' status and lookup tables. It asks for the watch and archive folders if either setting is empty.
' On closing, the same layout files and setting keys are written back, so the load and save names
' must stay paired. CS_uebergeben must run whenever the stored connection string changes, so that
' later fills reach the chosen database.
Imports System.Data.SqlClient
Imports System.IO
Imports C1.Win.C1TrueDBGrid
Imports System.ComponentModel

Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

    Private Sub FMMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Hinzugefügt, um Daten in die Tabelle "MyDataset.VWGERAET_ORDER" zu laden. Sie können diese bei Bedarf verschieben oder entfernen.
        Me.VWGERAET_ORDERTableAdapter.Fill(Me.MyDataset.VWGERAET_ORDER)

        'Hinzugefügt, um Daten in die Tabelle "MyDataset.VWSUPPLIES_TO_ORDER" zu laden. Sie können diese bei Bedarf verschieben oder entfernen.
        Me.VWSUPPLIES_TO_ORDERTableAdapter.Fill(Me.MyDataset.VWSUPPLIES_TO_ORDER)
        Try
            ' If name resolution throws, control jumps to the Catch and every later step in this
            ' Try is skipped.
            Dim iPAddresses As System.Net.IPAddress() = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName).AddressList

            ' Each pass overwrites the label, so only the last address in the list stays visible;
            ' an empty list leaves the label unchanged.
            For Each oAddress In iPAddresses
                Status_Machine.Text = My.Computer.Name & " - " & "IP: " & oAddress.ToString
            Next

            'UserName und Titelname übernehmen
            Me.Text = Application.CompanyName & " - " & Application.ProductName
            ' A 1000 ms interval makes Timer_Uhrzeit_Tick rewrite the clock label once per second.
            Timer_Uhrzeit.Interval = 1000
            Timer_Uhrzeit.Start()
            StatusUser.Text = System.Environment.UserName


            ' The adapters get the stored string only when one exists; otherwise they keep the
            ' connection they already had.
            If My.Settings.ConfigConnectionString <> String.Empty Then
                CS_uebergeben()
                Status_Connection.Text = "Angemeldet an: " & Application.ProductName & " mit ConnectionString: " & My.Settings.ConfigConnectionString.ToString
            End If

            ' Lets the form receive key events before the focused control does.
            KeyPreview = True

            'Layout der Datagrids laden:
            VWSUPPLIES_DG.LoadLayout(Application.StartupPath.ToString & "\VWSUPPLIES_DG.xml")
            ' These files are written by SaveLayout in FMMain_FormClosing. The file names in both
            ' places must stay the same.
            VWGERAET_ORDERDG.LoadLayout(Application.StartupPath.ToString & "\VWGERAET_ORDERDG.xml")

            ' Restores column order and width from the setting keys that FMMain_FormClosing writes
            ' through Save_Datagrid; the key strings must match.
            Load_Datagrid(TBSTATUSDataGridView, "TBSTATUSDataGridView")
            Load_Datagrid(VWSUPPLIES_GERAETDataGridView, "VWSUPPLIES_GERAETDataGridView")
            Load_Datagrid(VWSUPPLIES_TO_ORDERDataGridView, "VWSUPPLIES_TO_ORDERDataGridView")

            ' Runs after CS_uebergeben, so the configuration table is read through the stored
            ' connection.
            Me.TBKONFIGURATIONTableAdapter.Fill(Me.MyDataset.TBKONFIGURATION)

        Catch ex As Exception
            ' One message covers the whole block; for example, a failed layout load also skips the
            ' grid restores and the configuration fill.
            MsgBox("Fehlerbeschreibung: " & ex.Message.ToString, MsgBoxStyle.Critical, "Fehler beim Laden des Startformulares:")

        End Try

        ' Sits outside the Try and handles its own errors, so status and lookup data load even
        ' when the block above failed.
        Status_Refresh()


        ' Setting SelectedIndex to 1 raises TCMain_SelectedIndexChanged, where index 1 does
        ' nothing, so no configuration save happens here.
        If My.Settings.XML_Folder = "" Then
            'Fehlermeldung, wenn isch kein direktverzeichnis ergibt
            TCMain.SelectedIndex = 1
            MsgBox("Bitte geben Sie den zu überwachenden XML-Ordner an!", MsgBoxStyle.Exclamation, "Achtung Konfiguration erforderlich!")
            ' Cancelling the dialog leaves the setting empty, and the prompt appears again at the
            ' next start.
            Watch_Ordner()
        End If

        If My.Settings.XMLArchiv = "" Then
            'Fehlermeldung, wenn isch kein direktverzeichnis ergibt
            TCMain.SelectedIndex = 1
            MsgBox("Bitte geben Sie den Archivordner für eingelesene XML-Files an!", MsgBoxStyle.Exclamation, "Achtung Konfiguration erforderlich!")
            Archiv_Ordner()
        End If

        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' The detail lists (supplies of the chosen status, supplies to order of the chosen device) are
    ''' binding sources on a relation of another binding source. Mono's BindingSource drops such a
    ''' DataMember when its DataSource is set and does not follow the parent's current row, so both
    ''' are set again whenever the parent's list or current row changes. Mono's DataGridView maps its
    ''' designer columns to the list's properties only when it is bound, so the order grid is bound again.
    ''' </summary>
    Private Sub Relationen_aktualisieren(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBWH_STATUSFILTERBindingSource.CurrentChanged, TBWH_STATUSFILTERBindingSource.ListChanged, VWGERAET_ORDERBindingSource.CurrentChanged, VWGERAET_ORDERBindingSource.ListChanged
        ' Both events of either parent arrive here; the sender picks which detail binding is
        ' rebuilt.
        If sender Is TBWH_STATUSFILTERBindingSource Then
            ' Clearing first makes the next assignment a real change even though the member name
            ' is the same.
            VWSUPPLIESBindingSource.DataMember = ""
            VWSUPPLIESBindingSource.DataMember = "TBWH_STATUSFILTER_VWSUPPLIES"
        Else
            VWSUPPLIES_TO_ORDERBindingSource.DataMember = ""
            VWSUPPLIES_TO_ORDERBindingSource.DataMember = "VWGERAET_ORDER_VWSUPPLIES_TO_ORDER"
            ' The same clear-then-set pattern forces the grid to rebind its columns.
            VWSUPPLIES_TO_ORDERDataGridView.DataSource = Nothing
            VWSUPPLIES_TO_ORDERDataGridView.DataSource = VWSUPPLIES_TO_ORDERBindingSource
        End If
    End Sub

    Private Sub TextBoxen_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DEF_SWTextBox.GotFocus, txtDatenbank.GotFocus, txtServer.GotFocus, txtUser.GotFocus, txtPasswort.GotFocus
        ' Marks the focused input box; the LostFocus handler below resets it to white.
        DirectCast(sender, TextBox).BackColor = Color.Lime
    End Sub

    Private Sub TextBoxen_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DEF_SWTextBox.LostFocus, txtDatenbank.LostFocus, txtServer.LostFocus, txtUser.LostFocus, txtPasswort.LostFocus
        DirectCast(sender, TextBox).BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Expects the setting format that Save_Datagrid writes: "displayIndex/width$" per column, in
    ''' column order. If the stored entries are fewer than the grid's columns, indexing throws and
    ''' the caller's Catch handles it.
    ''' </summary>
    Public Sub Load_Datagrid(ByVal _Datagrid As DataGridView, ByVal _settings_String As String)
        'aufsplitten der einzelnen Eigenschaften für DataGrids:
        If My.Settings.Item(_settings_String) <> String.Empty Then
            ' For example, "1/100$0/80$" splits into "1/100", "0/80" and a trailing empty item,
            ' which the loop never reaches because it stops at the column count.
            Dim strDatagrid_Option() As String = My.Settings.Item(_settings_String).Split("$"c)

            Dim strDatagrid_Option_Argument() As String
            For I As Integer = 0 To _Datagrid.Columns.Count - 1
                strDatagrid_Option_Argument = strDatagrid_Option(I).Split("/")

                ' The strings are converted to Integer implicitly, and a non-numeric part throws
                ' InvalidCastException.
                _Datagrid.Columns(I).DisplayIndex = strDatagrid_Option_Argument(0)
                _Datagrid.Columns(I).Width = strDatagrid_Option_Argument(1)

            Next

        End If

    End Sub

    ''' <summary>
    ''' For two columns with display indexes 1 and 0 and widths 100 and 80, this builds
    ''' "1/100$0/80$".
    ''' </summary>
    Public Sub Save_Datagrid(ByVal _Datagrid As DataGridView, ByVal _settings_String As String)
        Dim strDatagrid_Option As String = String.Empty
        For I As Integer = 0 To _Datagrid.Columns.Count - 1
            strDatagrid_Option += _Datagrid.Columns(I).DisplayIndex.ToString

            strDatagrid_Option += "/" & _Datagrid.Columns(I).Width.ToString

            strDatagrid_Option += "$"
        Next

        ' Only sets the value in My.Settings; nothing in this method calls My.Settings.Save.
        My.Settings.Item(_settings_String) = strDatagrid_Option

    End Sub

    Private Sub FMMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'Variablen des Formstatus übergeben:
        FormLoaded = True

    End Sub

    ''' <summary>
    ''' Errors are reported but e.Cancel is never set, so the form closes even when saving fails.
    ''' </summary>
    Private Sub FMMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            Me.Cursor = Cursors.WaitCursor
            'LAYOUT C1Datagrid speichern:
            VWSUPPLIES_DG.SaveLayout(Application.StartupPath & ("\VWSUPPLIES_DG.xml"))
            VWGERAET_ORDERDG.SaveLayout(Application.StartupPath & ("\VWGERAET_ORDERDG.xml"))

            'Datagrids speichern:

            Save_Datagrid(VWSUPPLIES_GERAETDataGridView, "VWSUPPLIES_GERAETDataGridView")
            Save_Datagrid(TBSTATUSDataGridView, "TBSTATUSDataGridView")
            Save_Datagrid(VWSUPPLIES_TO_ORDERDataGridView, "VWSUPPLIES_TO_ORDERDataGridView")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Speichern der Datagrids:")

        End Try

    End Sub

#Region "Konfiguration Form"
    Private Sub TBKONFIGURATIONBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the pending control edit, EndEdit commits the current binding row, and
        ' UpdateAll writes every changed table in MyDataset.
        Me.Validate()
        Me.TBKONFIGURATIONBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MyDataset)

    End Sub

    ''' <summary>
    ''' Builds a SQL Server login string from the four text boxes, opens it once as a test, and
    ''' offers to keep it only if the open succeeds.
    ''' </summary>
    Private Sub BtnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConnect.Click
        Dim strConn As New SqlClient.SqlConnectionStringBuilder

        Try
            strConn.DataSource = txtServer.Text
            strConn.InitialCatalog = txtDatenbank.Text
            strConn.IntegratedSecurity = False
            strConn.UserID = txtUser.Text
            strConn.Password = txtPasswort.Text


            Dim sCN As New SqlClient.SqlConnection(strConn.ConnectionString)
            Me.Cursor = Cursors.WaitCursor
            ' Throws on an unreachable server or rejected credentials; the Catch then resets the
            ' cursor and shows the message.
            sCN.Open()
            ' The connection is only a reachability test and is released right away.
            sCN.Dispose()
            Me.Cursor = Cursors.Default

            Dim MsgBoxResultValue As MsgBoxResult
            MsgBoxResultValue = MessageBox.Show("Die Verbindung wurde erfolgreich aufgebaut!" & vbNewLine & "Möchten Sie diese Verbindung nun in der Anwendung speichern?", "Erfolgsmeldung:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' MessageBox.Show returns a DialogResult, and both enumerations give Yes the value 6,
            ' so this comparison holds.
            If MsgBoxResultValue = MsgBoxResult.Yes Then
                'Connection Speichern:
                My.Settings.ConfigConnectionString = strConn.ConnectionString
                My.Settings.Save()
                ' Pushes the new string to the adapters at once, so the next fills use it without
                ' a restart.
                CS_uebergeben()
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Fehler beim Verbindungsaufbau: " & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the stored connection string into each listed adapter's connection. Adapters not
    ''' listed here, such as TBWH_STATUSFILTER and VWSUPPLIES_TO_ORDER, keep their own connection.
    ''' </summary>
    Private Sub CS_uebergeben()
        Try
            'ÜBERGABE ConnectionString an Tableadapter:
            TBKONFIGURATIONTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBSTATUSTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBWH_STATUS1TableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBWH_STATUS2TableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBWH_STATUS3TableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBGERAETTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            VWSUPPLIESTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBGERAETE_VERFOLGUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            TBSUPPLY_VERFOLGUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            VWSUPPLIES_GERAETTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            TBWH_MARKTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            VWGERAET_ORDERTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString


        Catch ex As Exception
            ' An exception stops the sequence, so adapters after the failing one keep their
            ' previous string.
            MsgBox("Fehler beim Hinterlegen der ConenctionStrings: " & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

#End Region

    Private Sub TCMain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCMain.SelectedIndexChanged
        Select Case TCMain.SelectedIndex
            Case 1
            ' Switching to the first tab from any other tab saves pending configuration edits.
            Case 0
                Konfiguration_save()

        End Select


    End Sub

    Private Sub Konfiguration_save()
        Try
            Me.Validate()
            Me.TBKONFIGURATIONBindingSource.EndEdit()
            ' Writes only when the table has changes, so switching tabs with nothing edited causes
            ' no database call.
            If Me.MyDataset.TBKONFIGURATION.GetChanges() IsNot Nothing Then
                'hinzugefügt:
                GEAENDERTWERTextBox.Text = Environment.UserName

                ' Runs again after the user-name stamp so that edit is ended before Update sends
                ' the changed rows.
                Me.TBKONFIGURATIONBindingSource.EndEdit()
                Me.TBKONFIGURATIONTableAdapter.Update(Me.MyDataset.TBKONFIGURATION)

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Fehler bei Update der Konfiguration:")

        End Try

    End Sub

    Private Sub btnSaveKonfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveKonfig.Click
        Konfiguration_save()

    End Sub

    Private Sub Status_Save()
        Try
            Me.Validate()
            Me.TBSTATUSBindingSource.EndEdit()
            ' With no changes nothing is written and no success message appears.
            If Me.MyDataset.TBSTATUS.GetChanges() IsNot Nothing Then
                Me.TBSTATUSBindingSource.EndEdit()
                Me.TBSTATUSTableAdapter.Update(Me.MyDataset.TBSTATUS)
                MsgBox("Status-Daten wurden erfolgreich gespeichert!", MsgBoxStyle.Information, "Erfolgsmeldung:")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Speichern der Modelle:")

        End Try

    End Sub

    Private Sub Status_Refresh()
        'Daten laden
        Try


            Me.TBSTATUSTableAdapter.Fill(Me.MyDataset.TBSTATUS)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der StatusDaten:")
        End Try

        ' Called after the Try, so the lookup tables reload even if the status fill failed.
        Wertehilfen_fuellen()

    End Sub
    Private Sub Refresh_Supplies()
        'Daten laden
        Try

            Me.VWSUPPLIESTableAdapter.Fill(Me.MyDataset.VWSUPPLIES)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Supply-Daten:")
        End Try

        Wertehilfen_fuellen()

    End Sub

    Private Sub Wertehilfen_fuellen()
        'Comboboxen füllen:
        Try

            ' Fills in this order; an exception skips the remaining lookup tables.
            Me.TBWH_STATUS3TableAdapter.Fill(Me.MyDataset.TBWH_STATUS3)
            Me.TBWH_STATUS2TableAdapter.Fill(Me.MyDataset.TBWH_STATUS2)
            Me.TBWH_STATUS1TableAdapter.Fill(Me.MyDataset.TBWH_STATUS1)
            Me.TBWH_STATUSFILTERTableAdapter.Fill(Me.MyDataset.TBWH_STATUSFILTER)

            Me.TBWH_MARKTTableAdapter.Fill(Me.MyDataset.TBWH_MARKT)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Zuweisen der Stati zu Comboboxen:")
        End Try

    End Sub


    Private Sub Refresh_Devices()
        'Geräte 
        Try
            Me.TBGERAETTableAdapter.Fill(Me.MyDataset.TBGERAET)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Devices:")
        End Try

        Wertehilfen_fuellen()

    End Sub

    Private Sub Refresh_Geraete()
        Try
            Me.Cursor = Cursors.WaitCursor

            Me.TBGERAETTableAdapter.Fill(Me.MyDataset.TBGERAET)
            Me.VWSUPPLIES_GERAETTableAdapter.Fill(Me.MyDataset.VWSUPPLIES_GERAET)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Laden der Gerätedaten:")
        End Try
        ' Placed after the Try so the cursor is reset whether or not a fill failed.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub tsbGeraeteRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGeraeteRefresh.Click
        Refresh_Geraete()
    End Sub

    Private Sub tsbGeraeteOrderRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGeraeteOrderRefresh.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Reloads the order header view and its detail view before the report is refreshed
            ' below.
            Me.VWGERAET_ORDERTableAdapter.Fill(Me.MyDataset.VWGERAET_ORDER)
            Me.VWSUPPLIES_TO_ORDERTableAdapter.Fill(Me.MyDataset.VWSUPPLIES_TO_ORDER)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Bestellungen:")
        End Try
        Me.Cursor = Cursors.Default

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        'Bestellung als Bericht anzeigen:
        TabControl1.SelectedTab = TabPage3
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub tsbStatus_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbStatus_Refresh.Click
        Status_Refresh()
    End Sub

    Private Sub tsbStatus_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbStatus_Save.Click
        Status_Save()
    End Sub


    Private Sub Timer_Uhrzeit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Uhrzeit.Tick
        ' The Date value becomes text through an implicit conversion that uses the current
        ' culture's format.
        Status_Clock.Text = My.Computer.Clock.LocalTime
    End Sub

    ''' <summary>
    ''' Adds one checkbox per TBSTATUS row to grbStati without removing the ones already there, and
    ''' then reloads the supplies.
    ''' </summary>
    Private Sub tsbSupplies_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSupplies_Refresh.Click
        'CheckBox für "Aktueller Status für Suppliey" erzeugen
        Dim intTop As Integer = 1
        For Each rowItem_main As DataRow In Me.MyDataset.Tables("TBSTATUS").Rows
            Dim newCb As New CheckBox()
            newCb.Name = "grb" & rowItem_main("BEZEICHNUNG")

            newCb.Text = rowItem_main("BEZEICHNUNG")
            newCb.Left = 6
            ' intTop starts at 1, so boxes are placed 21 px apart from Top 21 on; the third row
            ' lands at 63.
            newCb.Top = intTop * 21

            newCb.Size = New Size(145, 17)


            intTop += 1
            Me.grbStati.Controls.Add(newCb)

        Next

        Refresh_Supplies()

    End Sub

    Private Sub TBSTATUSBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TBSTATUSBindingSource.AddingNew
        ' Runs before each new row is created, so the row takes the current Windows user as its
        ' ERFASSTWER default.
        Me.MyDataset.TBSTATUS.ERFASSTWERColumn.DefaultValue = Environment.UserName
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Watch_Ordner()

    End Sub

    Public Sub Archiv_Ordner()
        'Hiermit einen Suchassisten für Ordner aufrufen:
        Dim folderBrowserDialog1 As New FolderBrowserDialog
        Dim folder As String
        With folderBrowserDialog1

            ' Rooting the dialog at the desktop lets the user browse the whole tree; cancelling
            ' changes nothing.
            .RootFolder = Environment.SpecialFolder.Desktop
            .Description = "Archiv-Ordner für eingelesene Dateien wählen:"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                folder = .SelectedPath
                txtArchiv.Text = (.SelectedPath)
                ' Persists the settings as they stand; in this method the chosen path only goes
                ' into txtArchiv.
                My.Settings.Save()

            End If
        End With

    End Sub

    Public Sub Watch_Ordner()
        'Hiermit einen Suchassisten für Ordner aufrufen:
        Dim folderBrowserDialog1 As New FolderBrowserDialog
        Dim folder As String
        With folderBrowserDialog1

            .RootFolder = Environment.SpecialFolder.Desktop
            .Description = "Überwachungsordner für Xml-Files wählen:"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                folder = .SelectedPath
                txtXML_Folder.Text = (.SelectedPath)
                ' Persists the settings as they stand; in this method the chosen path only goes
                ' into txtXML_Folder.
                My.Settings.Save()

            End If
        End With

    End Sub

    Private Sub btnFolderArchiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolderArchiv.Click
        Archiv_Ordner()

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Supplies are reloaded afterwards so rows written during the import appear in the grid.
        XML_verarbeiten()
        Refresh_Supplies()

    End Sub

    ''' <summary>
    ''' Takes every file in the watch folder whose name ends in ".xml" (a case-sensitive match) and
    ''' hands it to XMLReader with a device key taken from the file name. There is no Try here, so
    ''' exceptions reach the caller.
    ''' </summary>
    Private Sub XML_verarbeiten()
        ' Datei durchsuchen und alle Attribute einlesen
        Me.Cursor = Cursors.WaitCursor
        ' An empty XML_Folder setting makes DirectoryInfo throw before any file is read.
        Dim di As New IO.DirectoryInfo(My.Settings.XML_Folder)
        Dim aryFis As IO.FileInfo() = di.GetFiles()
        Dim fi As IO.FileInfo
        Dim strGeraet As String
        Dim intStelle As Integer
        Dim strFileName As String

        For Each fi In aryFis
            strGeraet = ""
            If fi.Name.EndsWith(".xml") = True Then
                strFileName = fi.Name

                Dim FIL_Split() As String = strFileName.Split("-")
                ' The key is the first two hyphen-separated parts: "AB-123-01.xml" gives "AB-123",
                ' but "AB-123.xml" gives "AB-123.xml", and a name without a hyphen throws on
                ' FIL_Split(1).
                strGeraet = FIL_Split(0) & "-" & FIL_Split(1)
                For intStelle = 0 To FIL_Split.Length - 1
                Next

                ' Receives the full path for reading, the bare name and the derived device key.
                XMLReader(fi.FullName, fi.Name, strGeraet)

            End If
        Next
        Me.Cursor = Cursors.Default

    End Sub


End Class
