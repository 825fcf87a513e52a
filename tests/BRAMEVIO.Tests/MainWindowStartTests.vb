Imports System.IO
Imports BRAMEVIO

''' <summary>The start and shutdown of the main window, status bar, layouts kept across a restart.</summary>
<Collection("UI")>
Public Class MainWindowStartTests

    <Fact>
    Public Sub Start_fills_the_status_bar_and_shutdown_keeps_the_grid_layouts()
        Dim layoutFile = ClassHelper.GetSelectionGridName("GridViewGeraete")
        Using w = MainWindow.Open()
            Assert.Equal(Environment.UserName, w.Form.StatusUser.Text)
            Assert.StartsWith(My.Computer.Name & " - IP: ", w.Form.Status_Machine.Text)
            Assert.Equal(0, w.Form.tscmbaktiv.SelectedIndex)
            Assert.Equal(TestDb.ConnectionString, w.Form.txtActualConnection.Text)
            Assert.True(MainWindow.WaitUntil(Function() w.Form.Status_Clock.Text <> "Status_Clock", 5000), "clock not ticking")
            Assert.Equal(My.Computer.Clock.LocalTime.ToString("dd.MM.yyyy"), Date.Parse(w.Form.Status_Clock.Text).ToString("dd.MM.yyyy"))
            w.Form.TBSTATUSDataGridView.Columns(1).Width = 123
            w.Form.colBEZEICHNUNG.Width = 111
        End Using
        Assert.Contains("/123$", BRAMEVIO.My.MySettings.Default.TBSTATUSDataGridView)
        Assert.True(File.Exists(layoutFile))

        Using w = MainWindow.Open()
            Assert.Equal(123, w.Form.TBSTATUSDataGridView.Columns(1).Width)
            Assert.Equal(111, w.Form.colBEZEICHNUNG.Width)
        End Using

        ' a layout saved when the grid had fewer columns: the columns it names are restored, and so are the later grids
        BRAMEVIO.My.MySettings.Default.TBSTATUSDataGridView = "0/77$"
        Using w = MainWindow.Open()
            Assert.Equal(77, w.Form.TBSTATUSDataGridView.Columns(0).Width)
            Assert.Equal(111, w.Form.colBEZEICHNUNG.Width)
        End Using
    End Sub

    <Fact>
    Public Sub First_start_without_a_saved_connection_sends_the_user_to_the_connection_settings()
        ' the compiled default of ConfigConnectionString, as on a machine where nothing was saved yet
        Using w = MainWindow.Open(CStr(BRAMEVIO.My.MySettings.Default.Properties("ConfigConnectionString").DefaultValue))
            Assert.Contains("Bitte konfigurieren Sie die Datenbankverbindung!", MessageBoxes.Texts)
            Assert.Equal(1, w.Form.TCMain.SelectedIndex)
            Assert.Equal(1, w.Form.TabControlEinstellungen.SelectedIndex)
            Assert.Empty(w.Form.cmbMandanten.Items)
            ' switching to the supply definitions queries nothing while no connection is configured
            w.Form.TCMain.SelectedIndex = 2
            Assert.Equal(0, w.Form.MyDataset.TBWH_MODELL.Rows.Count)
        End Using
    End Sub
End Class
