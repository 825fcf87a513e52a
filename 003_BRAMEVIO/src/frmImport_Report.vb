' Loads several reporting tables from the configured database into one dataset when the form
' opens, shows them in grids, and lets each toolbar button export one of those tables to a new,
' visible Excel workbook with a header row, an autofilter and simple formatting. Grid layouts
' persist between sessions in two ways. The two DataGridViews store column order and width as a
' delimited string in My.Settings. The DevExpress devices grid saves and restores an XML layout
' file whose path comes from ClassHelper. Layouts are restored in the Load handler after the data
' fills and stored in the FormClosing handler, so both sides must use the same setting names and
' grid key.
Imports Microsoft.Office.Interop
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Partial Public Class frmImport_Report
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the devices grid first, then both DataGridViews, all under one Try. If the devices
    ''' layout file cannot be written, neither DataGridView layout is stored, a single message box
    ''' reports the error, and the form still closes.
    ''' </summary>
    Private Sub frmImport_Report_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim _path As String
            _path = Application.UserAppDataPath.ToString + "\config\Datagrid\"
            Save_GridLayout_Geraete()
            Save_Datagrid(TBVERTRAG_NOTEXISTDataGridView, "TBVERTRAG_NOTEXISTDataGridView")
            Save_Datagrid(VWNotInListDataGridView, "VWNotInListDataGridView")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Speichern Gridlayouts:")
        End Try

    End Sub

    ''' <summary>
    ''' Has no error handling of its own, so exceptions go to the Try in FormClosing.
    ''' </summary>
    Sub Save_GridLayout_Geraete()
        Dim _File_Name As Object = ClassHelper.GetSelectionGridName("GridControlSilentDevices")
        GridControlSilentDevices.MainView.SaveLayoutToXml(_File_Name)
    End Sub

    Sub Load_GridLayout_Geraete()
        ' With no layout file, as on a first run, the designer layout stays. Any restore error is
        ' swallowed, so a damaged file silently leaves the grid unchanged. After a restore, saved
        ' column filters and selection are cleared and preview rows are hidden, so a restored
        ' layout never opens filtered.
        Try
            Dim _File_Name As Object = ClassHelper.GetSelectionGridName("GridControlSilentDevices")
            If System.IO.File.Exists(_File_Name) Then
                Me.GridControlSilentDevices.MainView.RestoreLayoutFromXml(_File_Name)
                Me.GridViewSilentDevices.ClearColumnsFilter()
                Me.GridViewSilentDevices.ClearSelection()
                GridViewSilentDevices.OptionsView.ShowPreview = False
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each adapter gets the connection string from settings before its Fill, in a fixed order.
        ' One Try covers all seven, so the first failing Fill skips every fill after it and leaves
        ' those tables empty, with one message box.
        Try
            Dim msg As String = "VWNotInListTableAdapter"
            Me.VWNotInListTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.VWNotInListTableAdapter.Fill(Me.DS_Reporting.VWNotInList)

            msg = "TBVERTRAG_NOTEXISTTableAdapter"
            Me.TBVERTRAG_NOTEXISTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBVERTRAG_NOTEXISTTableAdapter.Fill(Me.DS_Reporting.TBVERTRAG_NOTEXIST)

            msg = "VWGERAET_MELDUNG_FEHLTTableAdapter"
            Me.VWGERAET_MELDUNG_FEHLTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.VWGERAET_MELDUNG_FEHLTTableAdapter.Fill(Me.DS_Reporting.VWGERAET_MELDUNG_FEHLT)


            msg = "VWSUPPLY_OHNE_ZOTableAdapter"
            Me.VWSUPPLY_OHNE_ZOTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.VWSUPPLY_OHNE_ZOTableAdapter.Fill(Me.DS_Reporting.VWSUPPLY_OHNE_ZO)

            msg = "VWSILENT_SUPPLIESTableAdapter"
            Me.VWSILENT_SUPPLIESTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.VWSILENT_SUPPLIESTableAdapter.Fill(Me.DS_Reporting.VWSILENT_SUPPLIES)

            msg = "VWSUPPLIES_NICHT_DEFTableAdapter"
            Me.VWSUPPLIES_NICHT_DEFTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.VWSUPPLIES_NICHT_DEFTableAdapter.Fill(Me.DS_Reporting.VWSUPPLIES_NICHT_DEF)

            msg = "VWSILENT_GERAETTableAdapter"
            Me.VWSILENT_GERAETTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.VWSILENT_GERAETTableAdapter.Fill(Me.DS_Reporting.VWSILENT_GERAET)

            Cursor = Cursors.WaitCursor
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Formulardaten:")
        End Try


        ' Runs even if data loading failed. Load_GridLayout_Geraete catches its own errors, so a
        ' message here comes from Load_Datagrid, for example a stored part that is not numeric. A
        ' failure on the first grid also skips the second grid and the devices layout.
        Try
            Load_Datagrid(TBVERTRAG_NOTEXISTDataGridView, "TBVERTRAG_NOTEXISTDataGridView")
            Load_Datagrid(VWNotInListDataGridView, "VWNotInListDataGridView")
            Dim _path As String
            _path = Application.UserAppDataPath.ToString + "\config\Datagrid\"
            Load_GridLayout_Geraete()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden Gridlayouts:")
        End Try
        ' Reached whatever both blocks did, so the wait cursor set after the fills never stays on.
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Each export button passes one DS_Reporting table name and a sheet name to XLS_Mit_Filter.
    ''' The table name must match a table in the dataset.
    ''' </summary>
    Private Sub tsbExcel_GeraeteNotinList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbExcel_GeraeteNotinList.Click
        Cursor = Cursors.WaitCursor
        XLS_Mit_Filter(Me.DS_Reporting, "VWNotInList", "Geräte nicht in Liste")
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Starts a new Excel instance on every call. An unknown table name makes Tables return
    ''' Nothing, so _dt.Columns throws inside the Try; the error is shown and only the placeholder
    ''' text stays in the sheet.
    ''' </summary>
    Sub XLS_Mit_Filter(ByVal vDataset As DataSet, ByVal vds_dt As String, ByVal vSheet_Name As String)
        Dim _dt As DataTable

        Dim xls As Excel.Application
        xls = New Excel.Application
        xls.Workbooks.Add()
        xls.ActiveSheet.Name = vSheet_Name
        xls.Visible = True
        ' The first column header overwrites this placeholder, so it remains only if the table has
        ' no columns or the export fails before the headers.
        xls.Range("A1").Value = "Exportiere Daten aus Datenbank...."

        With xls
            Try


                .ScreenUpdating = False

                Dim _col As DataColumn
                Dim iCol As Integer
                Dim iRow As Integer

                _dt = vDataset.Tables(vds_dt)

                iCol = 0

                ' After this loop iCol equals the column count, which the row loop uses as the
                ' width of each written row.
                For Each _col In _dt.Columns
                    xls.Range("A1").Offset(0, iCol).Value = _col.ColumnName
                    iCol += 1
                Next

                For iRow = 0 To _dt.Rows.Count - 1

                    ' Writes a whole row in one assignment. With 3 columns, row index 4 goes to
                    ' A6:C6 (Offset(4) from A2, then Resize(1, 3)). An empty table leaves only the
                    ' header row.
                    xls.Range("A2").Offset(iRow).Resize(1, iCol).Value = _dt.Rows(iRow).ItemArray

                Next

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Export nach Excel:")
            Finally
                ' This runs even when writing fails, so the Excel window the user keeps is never
                ' left frozen. A write error is reported, and the rows written up to that point
                ' stay in the sheet.
                .ScreenUpdating = True
            End Try
        End With
        ' This is outside the Try, so an Excel error here goes to the calling handler. AutoFilter
        ' on the single cell A1 applies to the contiguous region around it, meaning the header row
        ' and the data.
        With xls.ActiveSheet.Range("A1")
            .AutoFilter()
            .AutoFormat(Excel.XlRangeAutoFormat.xlRangeAutoFormatSimple)
        End With
        ' Excel stays open and visible for the user, so only the references are dropped here.
        xls = Nothing
        ' Forces the COM wrappers to be collected and finalized, so this process drops its Excel
        ' references now instead of at some later collection.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Cursor = Cursors.WaitCursor
        XLS_Mit_Filter(Me.DS_Reporting, "TBVERTRAG_NOTEXIST", "Vertrag nicht gepflegt")
        Cursor = Cursors.Default
    End Sub

    Private Sub tsbExcel_Geraetemeldung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbExcel_Geraetemeldung.Click
        ' Unlike the other export handlers, this one catches errors that escape XLS_Mit_Filter.
        ' The cursor reset after the Try runs either way.
        Try
            Cursor = Cursors.WaitCursor
            XLS_Mit_Filter(Me.DS_Reporting, "VWGERAET_MELDUNG_FEHLT", "Gerätemeldung fehlt")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei tsbExcel.Click:")
        End Try
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Needs a setting with this name to exist in My.Settings. Parts are converted to Integer
    ''' implicitly, so a non-numeric part throws.
    ''' </summary>
    Sub Load_Datagrid(ByVal _Datagrid As DataGridView, ByVal _settings_String As String)
        'Grid-Layout laden und übertragen

        If My.Settings(_settings_String) <> String.Empty Then
            ' The stored string holds one "DisplayIndex/Width$" entry per column, matched by
            ' position. For example, "1/120$0/80$" puts column 0 second at 120 px wide and column
            ' 1 first at 80 px wide. The trailing "$" leaves an empty last element, which is never
            ' read. Columns without an entry keep their current layout.
            Dim _Spalten As String() = My.Settings.Item(_settings_String).Split("$"c)
            ' Example: a grid with 4 columns and the stored string "1/120$0/80$" splits into 3
            ' parts. The bound is then Min(4, 2) - 1 = 1, so only columns 0 and 1 are set. A grid
            ' with fewer columns than stored entries ignores the extra entries.
            For _i = 0 To Math.Min(_Datagrid.Columns.Count, _Spalten.Length - 1) - 1
                Dim _Spalten_View As String() = _Spalten(_i).Split("/"c)
                _Datagrid.Columns(_i).DisplayIndex = _Spalten_View(0)
                _Datagrid.Columns(_i).Width = _Spalten_View(1)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Writes entries in column index order to match the positional reading in Load_Datagrid. For
    ''' example, columns with DisplayIndex 0 and 1 and widths 200 and 50 give "0/200$1/50$". A grid
    ''' with no columns stores an empty string, which Load_Datagrid treats as having no layout.
    ''' </summary>
    Sub Save_Datagrid(ByVal _Datagrid As DataGridView, ByVal _settings_String As String)
        'Gridlayouts speichern
        Dim _Spalten As String = String.Empty
        For _i = 0 To _Datagrid.Columns.Count - 1
            _Spalten += _Datagrid.Columns(_i).DisplayIndex.ToString()
            _Spalten += "/"
            _Spalten += _Datagrid.Columns(_i).Width.ToString()
            _Spalten += "$"
        Next

        ' Only changes the in-memory setting value; this method does not write settings to disk.
        My.Settings.Item(_settings_String) = _Spalten

    End Sub

    ''' <summary>
    ''' Same pattern as the other export handlers: the table name selects the DataTable, and the
    ''' sheet name becomes the name of the new workbook's active sheet.
    ''' </summary>
    Private Sub ToolStripButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton19.Click
        Cursor = Cursors.WaitCursor
        XLS_Mit_Filter(Me.DS_Reporting, "VWSUPPLY_OHNE_ZO", "Supplies ohne ZO")
        Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton29.Click
        Cursor = Cursors.WaitCursor
        XLS_Mit_Filter(Me.DS_Reporting, "VWSILENT_SUPPLIES", "Silent Supplies")
        Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton34.Click
        Cursor = Cursors.WaitCursor
        XLS_Mit_Filter(Me.DS_Reporting, "VWSUPPLIES_NICHT_DEF", "Nicht definierte Supplies")
        Cursor = Cursors.Default
    End Sub


    Private Sub ToolStripButton24_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton24.Click
        Cursor = Cursors.WaitCursor
        XLS_Mit_Filter(Me.DS_Reporting, "VWSILENT_GERAET", "SilentDevices")
        Cursor = Cursors.Default
    End Sub

End Class
