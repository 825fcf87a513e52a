Imports System.IO
Imports BRAMEVIO

''' <summary>
''' The master data of the main window: database connection, import folders and the configuration
''' record, status list, clients, supply types, model/supply assignment, contracts and product list.
''' </summary>
<Collection("UI")>
Public Class MasterDataTests

    ''' <summary>
    ''' The SQL Server port comes from SQL_PORT, or 1433 when it is unset.
    ''' </summary>
    Private Shared ReadOnly Port As String = If(Environment.GetEnvironmentVariable("SQL_PORT"), "1433")

    Private Shared Function NewFolder() As String
        ' Returns the full path, which is the form the folder is expected to be stored in the
        ' configuration.
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "bramevio_" & Uid())).FullName
    End Function

    Private Shared Function Current(source As BindingSource) As DataRowView
        ' The current row of a bound table is a DataRowView; assigning to its columns edits the
        ' underlying row.
        Return CType(source.Current, DataRowView)
    End Function

    ''' <summary>Refresh_Mandanten selects the first client, so the database needs one.</summary>
    Private Shared Function NewClient() As String
        Dim name = "Mandant " & Uid()
        ' Adds a client with a unique name and a K-prefixed code, and returns the name for
        ' lookups.
        Sql("INSERT INTO TBMANDANTEN (NAME, KENNZEICHEN, ERSTELLLTWER) VALUES (@p0, @p1, 'TEST')", name, "K" & Uid())
        Return name
    End Function

    <Fact>
    Public Sub Database_list_comes_from_sp_databases_and_the_connection_is_saved_for_the_next_start()
        NewClient()
        ' The exact string the saved setting must equal after connecting with the server,
        ' database, user and password typed below.
        Dim cs = "Server=127.0.0.1," & Port & ";Database=MC2_SUPPLYWATCH;User Id=sa;Password=standin;"
        ' Open("") starts without a configured connection.
        Using w = MainWindow.Open("")
            w.Form.txtServer.Text = "127.0.0.1," & Port
            w.Form.txtUser.Text = "sa"
            w.Form.txtPasswort.Text = "standin"
            ' A ComboBox has no PerformClick, so Click is raised through OnClick to have the
            ' database list filled.
            MainWindow.Raise(w.Form.cmbDatenbank, "Click")
            MainWindow.Raise(w.Form.cmbDatenbank, "Click")      ' a second click lists each database once again
            ' After two clicks the database still appears once, so the list is not appended twice.
            Assert.Single(w.Form.cmbDatenbank.Items.Cast(Of Object).Where(Function(i) CStr(i) = "MC2_SUPPLYWATCH"))
            w.Form.cmbDatenbank.Text = "MC2_SUPPLYWATCH"

            Using MessageBoxes.Answer(DialogResult.Yes)
                w.Form.BtnConnect.PerformClick()
            End Using
            Assert.StartsWith("Die Verbindung wurde erfolgreich aufgebaut!", MessageBoxes.Texts(0))
            Assert.Equal(cs, BRAMEVIO.My.MySettings.Default.ConfigConnectionString)
            ' After connecting, the status table is loaded; the test database holds seven status
            ' rows.
            Assert.Equal(7, w.Form.MyDataset.TBSTATUS.Rows.Count)
            Assert.NotEmpty(w.Form.cmbMandanten.Items)

            ' a server that does not answer: reported, the saved connection stays
            w.Form.txtServer.Text = "127.0.0.1,1"
            ' Nothing answers on port 1, so the connection attempt fails.
            Using MessageBoxes.Answer(DialogResult.Yes)
                w.Form.BtnConnect.PerformClick()
            End Using
            ' Only the error text appears, with no success message.
            Assert.StartsWith("Fehler beim Verbindungsaufbau", MessageBoxes.Texts.Single())
            Assert.Equal(cs, BRAMEVIO.My.MySettings.Default.ConfigConnectionString)

            ' "Geräteverfolgung" saves the settings again each time before it opens the tracking window
            For i = 1 To 2
                ' Each click shows the tracking window; closing its instance lets the second click
                ' show it again.
                w.Form.tsbGeraeteverfolgung_Geraet.PerformClick()
                Assert.True(frmNachverfolgung.Instance.Visible)
                frmNachverfolgung.Instance.Close()
            Next
        End Using
        ' saved as the program does when it ends, read back as on the next start
        BRAMEVIO.My.MySettings.Default.Save()
        ' Reload discards the values held in memory and reads the stored ones, so equality proves
        ' the connection was saved.
        BRAMEVIO.My.MySettings.Default.Reload()
        Assert.Equal(cs, BRAMEVIO.My.MySettings.Default.ConfigConnectionString)
    End Sub

    <Fact>
    Public Sub Empty_import_folders_are_asked_for_at_start_and_saved()
        ' Empty folder columns make the start ask for the folders.
        Sql("UPDATE TBKONFIGURATION SET IMPORT_XML = '', IMPORT_XMLARCHIV = '', IMPORT_BESTELLUNGEN = ''")
        Dim folder = NewFolder()
        ' Every dialog at start is answered OK with the same folder, so all three columns receive
        ' it.
        Using w = MainWindow.Open(answer:=DialogResult.OK, path:=folder)
            Assert.Contains("Bitte geben Sie den zu überwachenden XML-Ordner an!", MessageBoxes.Texts)
            Assert.Contains("Bitte geben Sie den Ordner für Bestellungen an!", MessageBoxes.Texts)
            Assert.Contains("Konfiguration wurde erfolgreich gespeichert!", MessageBoxes.Texts)
        End Using
        For Each column In {"IMPORT_XML", "IMPORT_XMLARCHIV", "IMPORT_BESTELLUNGEN"}
            Assert.Equal(folder, Sql("SELECT " & column & " FROM TBKONFIGURATION WHERE GUID = 1"))
        Next
        ' Saving stores the Windows user name as the modifier.
        Assert.Equal(Environment.UserName, Sql("SELECT GEAENDERTWER FROM TBKONFIGURATION WHERE GUID = 1"))
    End Sub

    <Fact>
    Public Sub Folder_buttons_save_the_choice_and_a_cancelled_choice_changes_nothing()
        Using w = MainWindow.Open()
            w.Form.TCMain.SelectedIndex = 1
            w.Form.TabControlEinstellungen.SelectedIndex = 0
            ' The archive folder before the dialog, compared again after the cancel.
            Dim before = Sql("SELECT IMPORT_XMLARCHIV FROM TBKONFIGURATION WHERE GUID = 1")
            Using MessageBoxes.Answer(DialogResult.Cancel)
                w.Form.btnFolderArchiv.PerformClick()
            End Using
            ' After a cancelled choice, the only text is the folder dialog's description, with no
            ' save message.
            Assert.Equal({"Archiv-Ordner für eingelesene Dateien wählen:"}, MessageBoxes.Texts)
            Assert.Equal(before, Sql("SELECT IMPORT_XMLARCHIV FROM TBKONFIGURATION WHERE GUID = 1"))

            Dim archive = NewFolder()
            Using MessageBoxes.Answer(DialogResult.OK, archive)
                w.Form.btnFolderArchiv.PerformClick()
            End Using
            Assert.Contains("Konfiguration wurde erfolgreich gespeichert!", MessageBoxes.Texts)
            Assert.Equal(archive, Sql("SELECT IMPORT_XMLARCHIV FROM TBKONFIGURATION WHERE GUID = 1"))

            ' a folder typed into the box is saved with "Pfade speichern"
            Dim orders = NewFolder()
            w.Form.IMPORT_BESTELLUNGENTextBox.Text = orders
            ' Typing a path shows the save button; saving hides it again.
            Assert.True(w.Form.btnsavePath.Visible)
            Using MessageBoxes.Answer(DialogResult.OK)
                w.Form.btnsavePath.PerformClick()
            End Using
            Assert.False(w.Form.btnsavePath.Visible)
            Assert.Equal(orders, Sql("SELECT IMPORT_BESTELLUNGEN FROM TBKONFIGURATION WHERE GUID = 1"))
        End Using
    End Sub

    <Fact>
    Public Sub Status_list_is_refreshed_and_a_changed_status_saved()
        Using w = MainWindow.Open()
            w.Form.TCMain.SelectedIndex = 1
            w.Form.TabControlEinstellungen.SelectedIndex = 0
            ' Both tables are cleared so the refresh must fill them again; the filter table is
            ' expected to get one row per status.
            w.Form.MyDataset.TBSTATUS.Clear()
            w.Form.MyDataset.TBWH_STATUSFILTER.Clear()
            w.Form.tsbStatus_Refresh.PerformClick()
            Assert.Equal(Sql("SELECT COUNT(*) FROM TBSTATUS"), w.Form.TBSTATUSBindingSource.Count)
            Assert.Equal(w.Form.TBSTATUSBindingSource.Count, w.Form.MyDataset.TBWH_STATUSFILTER.Rows.Count)

            Dim text = "Status unklar " & Uid()
            ' Find gives the index of the row with GUID 5, and setting Position makes it the
            ' current row.
            w.Form.TBSTATUSBindingSource.Position = w.Form.TBSTATUSBindingSource.Find("GUID", 5)
            Current(w.Form.TBSTATUSBindingSource)("BESCHREIBUNG") = text
            Using MessageBoxes.Answer(DialogResult.OK)
                w.Form.tsbStatus_Save.PerformClick()
            End Using
            Assert.Equal({"Status-Daten wurden erfolgreich gespeichert!"}, MessageBoxes.Texts)
            Assert.Equal(text, Sql("SELECT BESCHREIBUNG FROM TBSTATUS WHERE GUID = 5"))

            ' nothing changed: nothing is saved
            Using MessageBoxes.Answer(DialogResult.OK)
                w.Form.tsbStatus_Save.PerformClick()
            End Using
            ' A second save without changes shows no message.
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Clients_are_listed_a_client_selected_and_a_new_client_saved()
        Dim name = NewClient()
        Using w = MainWindow.Open()
            Dim items = w.Form.cmbMandanten.Items.Cast(Of Object).Select(Function(i) CStr(i)).ToList()
            ' The list begins with an empty entry, so index 1 is the first real client.
            Assert.Equal("", items(0))
            Assert.Contains(name, items)
            Assert.Equal(1, w.Form.cmbMandanten.SelectedIndex)
            w.Form.cmbMandanten.SelectedItem = name
            ' Selecting a client stores its GUID, as a string, in the Mandant_ID setting.
            Assert.Equal(CStr(Sql("SELECT GUID FROM TBMANDANTEN WHERE NAME = @p0", name)), BRAMEVIO.My.MySettings.Default.Mandant_ID)

            w.Form.TCMain.SelectedIndex = 1
            w.Form.TabControlEinstellungen.SelectedIndex = 1
            w.Form.BindingNavigatorAddNewItem.PerformClick()
            ' The new empty row has become the current record.
            Assert.Equal("", w.Form.NAMETextBox.Text)      ' the new client is the current one
            Dim newName = "Neuer Mandant " & Uid()
            w.Form.NAMETextBox.Text = newName
            w.Form.KENNZEICHENTextBox.Text = "N" & Uid()
            Using MessageBoxes.Answer(DialogResult.OK)
                w.Form.ToolStripButton1.PerformClick()
            End Using
            Assert.Equal({"Änderungen wurden erfolgreich gespeichert!"}, MessageBoxes.Texts)
            ' An insert sets both the creator and the modifier to the Windows user name.
            Assert.Equal(Environment.UserName, Sql("SELECT ERSTELLLTWER FROM TBMANDANTEN WHERE NAME = @p0", newName))
            Assert.Equal(Environment.UserName, Sql("SELECT GEAENDERTWER FROM TBMANDANTEN WHERE NAME = @p0", newName))

            ' nothing changed: nothing is saved
            Using MessageBoxes.Answer(DialogResult.OK)
                w.Form.ToolStripButton1.PerformClick()
            End Using
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Supply_types_are_refreshed_added_and_saved()
        Using w = MainWindow.Open()
            w.Form.TCMain.SelectedIndex = 1
            w.Form.TabControlEinstellungen.SelectedIndex = 0
            w.Form.ToolStripButton21.PerformClick()
            ' The count is read after the refresh and compared with the table.
            Dim count = w.Form.TBSUPPLY_DEFINITIONBindingSource.Count
            Assert.Equal(Sql("SELECT COUNT(*) FROM TBSUPPLY_DEFINITION"), count)

            w.Form.ToolStripButton27.PerformClick()
            Assert.Equal(count + 1, w.Form.TBSUPPLY_DEFINITIONBindingSource.Count)
            ' After the add, position count is the new last row.
            w.Form.TBSUPPLY_DEFINITIONBindingSource.Position = count   ' Mono's AddNew leaves the position: the new last row
            Dim name = "Toner " & Uid()
            Current(w.Form.TBSUPPLY_DEFINITIONBindingSource)("SUPPLY_BEZ") = name
            Using MessageBoxes.Answer(DialogResult.OK)
                w.Form.ToolStripButton22.PerformClick()
            End Using
            Assert.Equal({"Die Supply-Typen wurden erfolgreich gespeichert!"}, MessageBoxes.Texts)
            ' The new supply type is saved with the Windows user as its creator.
            Assert.Equal(Environment.UserName, Sql("SELECT ERFASSTWER FROM TBSUPPLY_DEFINITION WHERE SUPPLY_BEZ = @p0", name))

            Using MessageBoxes.Answer(DialogResult.OK)
                w.Form.ToolStripButton22.PerformClick()
            End Using
            Assert.Empty(MessageBoxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Model_supply_assignment_is_added_its_threshold_changed_and_deleted()
        Dim model = "Modell " & Uid()
        ' A device with this model name is inserted so the model can be chosen in cmbModelle_WH.
        Sql("INSERT INTO TBGERAET (BEZEICHNUNG, SERIENNR, MARKT) VALUES (@p0, @p1, 'Markt 1')", model, "S" & Uid())
        Dim supply = "Toner " & Uid()
        Dim supplyId = NewId("INSERT INTO TBSUPPLY_DEFINITION (SUPPLY_BEZ, ERFASSTWER) VALUES (@p0, 'TEST')", supply)
        ' The lambda queries again on each call, so it counts the assignments at that moment.
        Dim assigned = Function() CInt(Sql("SELECT COUNT(*) FROM TBGERAET_SUPPLY_ZUORDNUNG WHERE GERAET_BEZ = @p0", model))

        Using w = MainWindow.Open()
            w.Form.TCMain.SelectedIndex = 2
            w.Form.cmbModelle_WH.SelectedValue = model
            w.Form.cmbSupplyDefinition.SelectedValue = supplyId
            w.Form.txtSchwellenwert.Text = "15"
            ' the part number is required
            Using MessageBoxes.Answer(DialogResult.OK)
                ' Without a part number, a message is shown and nothing is inserted.
                w.Form.btnaddgeraete_SupplyZO.PerformClick()
            End Using
            Assert.Equal({"Bitte geben Sie eine Partnumber für das Supply ein!"}, MessageBoxes.Texts)
            Assert.Equal(0, assigned())

            For Each part In {"PN-A", "PN-B"}
                w.Form.txtPartnumber.Text = part
                ' A typed part number is copied into the order part number box.
                Assert.Equal(part, w.Form.txtPartnumerORDER.Text)
                Using MessageBoxes.Answer(DialogResult.OK)
                    w.Form.btnaddgeraete_SupplyZO.PerformClick()
                End Using
                Assert.Empty(MessageBoxes.Texts)
            Next
            Assert.Equal(2, assigned())
            Assert.Equal(Environment.UserName, Sql("SELECT ERFASSTWER FROM TBGERAET_SUPPLY_ZUORDNUNG WHERE PARTNUMBER = 'PN-A' AND GERAET_BEZ = @p0", model))
            Dim view = w.Form.GridViewSupplyZuordnung
            Assert.Equal(2, view.RowCount)

            ' a threshold edited in the grid is written when the row is left
            view.FocusedRowHandle = 0
            ' The row's GUID is kept so the row can be found again later by value.
            Dim id = view.GetFocusedRowCellValue("GUID")
            Zelle(w.Form.GridControlSupplyZuordnung, 0, "SCHWELLENWERT").Value = 25
            ' Clicking a cell of row 1 is what leaves row 0; the assertion expects the database to
            ' hold 25 afterwards.
            Klicken(Zelle(w.Form.GridControlSupplyZuordnung, 1, "SCHWELLENWERT"))
            Assert.Equal(25, Sql("SELECT SCHWELLENWERT FROM TBGERAET_SUPPLY_ZUORDNUNG WHERE GUID = @p0", id))

            ' delete the focused assignment (the grid now lists all models)
            view.FocusedRowHandle = Handle(view, "GUID", id)
            w.Form.ToolStripButton29.PerformClick()
            ' One of the two assignments made for this model remains.
            Assert.Equal(1, assigned())
        End Using
    End Sub

    <Fact>
    Public Sub Contracts_and_the_product_list_are_refreshed()
        Dim contract = "V" & Uid()
        Dim contractId = NewId("INSERT INTO TBVERTRAEGE (VERTRAGSNR, ERFASSTWER) VALUES (@p0, 'TEST')", contract)
        Dim serial = "SN" & Uid()
        ' One product row is tied to the new contract through its key.
        Sql("INSERT INTO TBPRODUKT_VERTRAG (VERTRAG_ID, SERIEN_NR, PRODUKT_NR, MODELL_NAME, ERFASSTWER) VALUES (@p0, @p1, 'P1', 'M1', 'TEST')", contractId, serial)
        Using w = MainWindow.Open()
            w.Form.TCMain.SelectedIndex = 2
            w.Form.tsbn_refresh_Vertraege.PerformClick()
            Assert.Contains(contract, w.Form.MyDataset.TBVERTRAEGE.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("VERTRAGSNR"))))
            Assert.Contains(serial, w.Form.MyDataset.TBPRODUKT_VERTRAG.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("SERIEN_NR"))))
            ' The grid shows exactly as many rows as the dataset's product table holds.
            Assert.Equal(w.Form.MyDataset.TBPRODUKT_VERTRAG.Rows.Count, w.Form.GridViewProduktVertrag.RowCount)
        End Using
    End Sub
End Class
