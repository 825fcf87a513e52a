' Handles the order, export and supply-type actions of the main form. Processed XML files are
' moved into an error or archive folder, and each step is appended to the form's marker log. The
' supply order tab works in two steps: SQL updates change the database first, then
' Refresh_Supplies2Order reloads the grid for the client selected in cmbMandanten. The order
' overview is filled through table-adapter queries chosen by the market and date filter
' checkboxes. Grids are exported to Excel either through DevExpress export or by writing
' DataTables into a new workbook through Excel interop. Supply type definitions are saved back
' through their table adapter only when the dataset holds pending changes.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

#Region "XML-Import"

    ''' <summary>
    ''' Reports whether a file is held by another handle by trying to open it with an exclusive
    ''' read/write lock; a failed open is taken as "in use", while a missing file returns False
    ''' without any attempt.
    ''' </summary>
    Function file_inuse(ByVal _filename) As Boolean

        ' FreeFile hands out a file number not currently used by the VB runtime, so this probe
        ' cannot clash with other open runtime files.
        Dim intFilenum As Integer = FreeFile()
        Dim _file_inuse As Boolean = False

        If IO.File.Exists(_filename) Then


            Try

                ' LockReadWrite asks for exclusive access, so any other process holding the file
                ' makes this open throw and lands in the Catch.
                FileOpen(intFilenum, _filename, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)

            Catch
                _file_inuse = True
            Finally
                ' Runs whether or not the open succeeded, so the probe never leaves the file
                ' locked when it returns.
                FileClose(intFilenum)
            End Try
        End If

        Return _file_inuse

    End Function

    ''' <summary>
    ''' Moves a processed file either into a "Fehler" subfolder of _folderFehler (Fehler = True) or
    ''' into an archive folder, creating the target folder when it is missing; any exception is
    ''' shown in a message box instead of being passed to the caller.
    ''' </summary>
    Public Sub MoveFile(path As String, dateiname As String, _folderFehler As String, _folderArchiv As String, Optional Fehler As Boolean = False)
        Try
            Dim source As String = path
            Dim destination As String

            If Fehler Then
                marker &= vbCrLf & "Die XML-File in" & _folderFehler & "\Fehler verschieben"

                Dim f As New IO.DirectoryInfo(_folderFehler & "\Fehler")

                If Not f.Exists Then
                    IO.Directory.CreateDirectory(_folderFehler & "\Fehler")
                    marker &= vbCrLf & "Ordner \Fehler angelegt"
                End If

                ' The Fehler folder is created when missing; the Archiv folder is created below
                ' in the same way.
                destination = _folderFehler & "\Fehler" & "\" & dateiname
            Else
                marker &= vbCrLf & "Die XML-File in" & _folderFehler & "\Archiv verschieben"

                ' The check is case-insensitive, so an archive path that already ends in the
                ' folder is used directly: "C:\In\Archiv" plus "a.xml" gives "C:\In\Archiv\a.xml",
                ' while "C:\In" gives "C:\In\Archiv\a.xml".
                If _folderArchiv.ToLower.EndsWith("\archiv") Then
                    destination = _folderArchiv & "\" & dateiname
                Else
                    destination = _folderArchiv & "\Archiv" & "\" & dateiname
                End If

                ' Cuts the destination at its last backslash to get the folder that must exist,
                ' e.g. "C:\In\Archiv\a.xml" becomes "C:\In\Archiv".
                Dim archiv As String = destination.Substring(0, destination.LastIndexOf("\"))
                If Not IO.Directory.Exists(archiv) Then
                    IO.Directory.CreateDirectory(archiv)
                    marker &= vbCrLf & "Ordner \Archiv angelegt"
                End If
            End If

            ' A missing source file is skipped silently: nothing is moved and no success line is
            ' logged.
            If IO.File.Exists(source) Then
                marker &= vbCrLf & "==> Quelle: " & source
                marker &= vbCrLf & "==> Ziel: " & destination
                ' File.Move throws when a file with the same name already exists at the
                ' destination; that error ends up in the message box below and the source stays
                ' where it was.
                IO.File.Move(source, destination)
                marker &= vbCrLf & "==> ERFOLGREICH verschoben"
            End If
        Catch ex As Exception
            MsgBox("Fehler in MoveFile: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

#End Region

#Region "Manuelles Order auslösen"
    Private Sub tsbGeraeteRefresh_Click(sender As Object, e As EventArgs) Handles tsbGeraeteRefresh.Click
        Refresh_Geraete(cmbMandanten.Text)
    End Sub

    Private Sub tsbGeraeteOrderRefresh_Click(sender As Object, e As EventArgs) Handles tsbGeraeteOrderRefresh.Click
        Refresh_Supplies2Order(cmbMandanten.Text)

    End Sub

    ''' <summary>
    ''' Reloads the order view for the given client. The GUID column is hidden again after every
    ''' fill, so the column stays hidden no matter how the grid was rebuilt.
    ''' </summary>
    Private Sub Refresh_Supplies2Order(ByVal mandant As String)

        Try
            VWSUPPLIES_2_ORDERTableAdapter.Fill(MyDataset.VWSUPPLIES_2_ORDER, mandant)
            GridViewSupplies2Order.Columns("GUID").Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim Laden der Bestelldaten:", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The UPDATE has no WHERE clause, so it selects every row of the temp table regardless of
    ''' client; the reload afterwards makes the grid show the new flags.
    ''' </summary>
    Private Sub AlleMarkierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlleMarkierenToolStripMenuItem.Click
        Try
            Dim sql_ As String = "UPDATE TBSUPPLIES_2_ORDER_TEMP SET GUI_SELECTED = 1"
            Call ClassDatabase.Execute_non_Query(sql_, False)
            Refresh_Supplies2Order(cmbMandanten.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Markieren von allen Geräten:")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the selection flag on every row of the temp table, again for all clients, then
    ''' reloads the grid.
    ''' </summary>
    Private Sub MarkierungAufhebenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MarkierungAufhebenToolStripMenuItem.Click
        Try
            Dim sql_ As String = "UPDATE TBSUPPLIES_2_ORDER_TEMP SET GUI_SELECTED = 0"
            Call ClassDatabase.Execute_non_Query(sql_, False)
            Refresh_Supplies2Order(cmbMandanten.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Aufheben der Bestellmarkierung von allen Geräten:")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the data for the tab that was just opened. Tab 0 reloads the order grid, tab 1 fills
    ''' and renders the order report, tab 2 loads the sent orders, and tab 4 counts the unprocessed
    ''' import files.
    ''' </summary>
    Private Sub TCGeraeteOrder_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TCGeraeteOrder.SelectedIndexChanged

        Try
            SPCOrder.Panel2Collapsed = True
            Select Case TCGeraeteOrder.SelectedIndex
                Case 0
                    SPCOrder.Panel2Collapsed = True
                    Call Refresh_Supplies2Order(cmbMandanten.Text)
                Case 1
                    Me.Cursor = Cursors.WaitCursor
                    Try
                        ' The fill and the report refresh sit in separate Try blocks, so a failed
                        ' data load still lets the report try to render with whatever the table
                        ' holds.
                        VWRPT_SUPPLIES_TOORDERTableAdapter.Fill(MyDataset.VWRPT_SUPPLIES_TOORDER, cmbMandanten.Text)
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Daten zu Bericht:")
                    End Try

                    Try
                        rptViewerBestellungen.RefreshReport()
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden des Berichtes Order zu Gerät:")
                    End Try

                    Me.Cursor = Cursors.Default
                Case 2

                    Call Load_Bestellung_Gesendet()

                Case 3

                Case 4
                    ' GetFiles throws when pathBestellungen does not exist; that error is caught
                    ' by the outer handler and the button text stays unchanged.
                    Dim info As IO.DirectoryInfo = New IO.DirectoryInfo(pathBestellungen)
                    Dim anzahl As Integer = 0

                    For Each f As IO.FileInfo In info.GetFiles
                        ' EndsWith is case-sensitive and exact, so "a.xls" counts but "a.XLS" and
                        ' "a.xlsx" do not.
                        If f.Name.EndsWith(".xls") Then anzahl += 1
                    Next

                    btnImportBestellungen.Text = "Import Bestellungen" & vbNewLine & "Unverarbeitet: " & anzahl & " Files"
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei TCGeraeteOrder.SelectedIndexChanged:")
        End Try
    End Sub

    ''' <summary>
    ''' Marks every row ticked in GUI_SELECTED as "sent". Rows without MANUELL get supply status 10
    ''' in TBSUPPLIES, keyed by SUPPLY_ID. Manual rows instead get a send timestamp in
    ''' TBSUPPLY_BESTELLUNG, keyed by BESTELL_ID.
    ''' </summary>
    Private Sub tsbSetBest_gesendet_Click(sender As Object, e As EventArgs) Handles tsbSetBest_gesendet.Click


        If VWSUPPLIES_2_ORDERBindingSource.Count > 0 Then

            Try

                ' Commits a pending grid edit, such as a checkbox the user just clicked, into the
                ' DataRow before the loop reads GUI_SELECTED.
                VWSUPPLIES_2_ORDERBindingSource.EndEdit()

                Dim vCount As Integer = 1

                ' Walks all rows of the loaded table. If one update throws, the earlier updates
                ' stay in the database, the rest are skipped and the grid is not reloaded.
                For Each row As System.Data.DataRow In MyDataset.VWSUPPLIES_2_ORDER.Rows
                    Dim sql As String

                    Dim geraet_ID = row.Item("GERAET_ID")

                    If row.Item("GUI_SELECTED") = True Then
                        Dim sup_ID As Integer = row.Item("SUPPLY_ID")
                        If row.Item("MANUELL") = False Then
                            ' Single quotes in the Windows user name are doubled so a name such as
                            ' O'Neil stays inside the SQL string literal.
                            sql = String.Format("UPDATE TBSUPPLIES SET STATUS_ID = 10, GEAENDERTWER = '{0}', MARKER = 'Frontend' WHERE GUID = {1}", Environment.UserName.Replace("'", "''"), sup_ID)
                            Call ClassDatabase.Execute_non_Query(sql, True)
                        Else
                            Dim best_ID As Integer = row.Item("BESTELL_ID")
                            sql = String.Format("UPDATE TBSUPPLY_BESTELLUNG SET BESTELLT_WANN = GETDATE(), MARKER = 'STATUS GESENDET MANUELL', MANUELL_BESTELLT = 1 WHERE (GUID ={0})", best_ID)
                            Call ClassDatabase.Execute_non_Query(sql, True)
                        End If
                    End If
                Next

                Refresh_Supplies2Order(cmbMandanten.Text)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Markieren als 'Bestellung gesendet':")
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Same selection walk as the "sent" action, but non-manual supplies get status 4. Manual
    ''' orders get only a marker and the manual flag, with no timestamp.
    ''' </summary>
    Private Sub btnsetBestellt_Click(sender As Object, e As EventArgs) Handles btnsetBestellt.Click
        If VWSUPPLIES_2_ORDERBindingSource.Count > 0 Then

            Try

                VWSUPPLIES_2_ORDERBindingSource.EndEdit()

                Dim vCount As Integer = 1

                For Each row As System.Data.DataRow In MyDataset.VWSUPPLIES_2_ORDER.Rows
                    Dim sql As String

                    Dim best_ID = row.Item("GUID")
                    Dim sup_ID = row.Item("SUPPLY_ID")

                    If row.Item("GUI_SELECTED") = True Then
                        If row.Item("MANUELL") = False Then
                            sql = String.Format("UPDATE TBSUPPLIES SET STATUS_ID = 4, GEAENDERTWER = '{0}', MARKER = 'Frontend' WHERE (GUID = {1})", Environment.UserName.Replace("'", "''"), sup_ID)
                            Call ClassDatabase.Execute_non_Query(sql, True)
                        Else
                            Dim id_bestellung As Integer = row.Item("BESTELL_ID")
                            sql = String.Format("UPDATE TBSUPPLY_BESTELLUNG SET MARKER = 'STATUS BESTELLT MANUELL', MANUELL_BESTELLT = 1 WHERE (GUID ={0})", id_bestellung)
                            Call ClassDatabase.Execute_non_Query(sql, True)
                        End If

                    End If

                Next

                Refresh_Supplies2Order(cmbMandanten.Text)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Markieren als 'Bestellt' für alle Geräte:")
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Checking only shows the status filter grid; unchecking hides it and reloads the supplies so
    ''' the list is shown without that filter.
    ''' </summary>
    Private Sub chbFilterStatus_CheckedChanged(sender As Object, e As EventArgs) Handles chbFilterStatus.CheckedChanged
        If chbFilterStatus.Checked = True Then

            TBWH_STATUSFILTERDataGridView.Visible = True
        Else
            TBWH_STATUSFILTERDataGridView.Visible = False
            Call Refresh_Supplies()
        End If
    End Sub
#End Region

#Region "Tab Bestellungen"

    Private Sub tsborders_Click(sender As Object, e As EventArgs) Handles tsborders.Click

        Call Load_Bestellungen_Manuell()

    End Sub

    Public Sub Load_Bestellungen_Manuell()
        My.Forms.frmBestellung.Show()
    End Sub

    Private Sub chbFilterMarkt_Bestellungen_CheckedChanged(sender As Object, e As EventArgs) Handles chbFilterMarkt_Bestellungen.CheckedChanged

        If chbFilterMarkt_Bestellungen.Checked = True Then
            DGTBWH_Markt_Bestellungen.Visible = True
        Else
            DGTBWH_Markt_Bestellungen.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Chooses the query from the two checkboxes. With neither checked, all orders of the client
    ''' are loaded. With the market filter checked, the current market cell is used, plus the date
    ''' range when that box is also checked; these market queries take no client argument. With only
    ''' the date filter checked, the client's orders in the date range are loaded.
    ''' </summary>
    Private Sub Refresh_Bestellungen()

        Try

            If chbFilterMarkt_Bestellungen.Checked = False And chkbDatumfilterOrder.Checked = False Then

                TBSUPPLY_BESTELLUNGViewTableAdapter.FillByall(MyDataset.VWSUPPLY_BESTELLUNG_FRONTEND, cmbMandanten.Text)
            Else

                If chbFilterMarkt_Bestellungen.Checked = True Then
                    ' Throws when the market grid has no current cell; the NullReferenceException
                    ' is shown by the handler below.
                    Dim markt As String = CType(DGTBWH_Markt_Bestellungen.CurrentCell.Value, String)

                    If chkbDatumfilterOrder.Checked = True Then
                        TBSUPPLY_BESTELLUNGViewTableAdapter.FillBy_DatumMArkt(MyDataset.VWSUPPLY_BESTELLUNG_FRONTEND, dtpOrder_von.Value, dtpOrder_bis.Value, markt)
                    Else
                        TBSUPPLY_BESTELLUNGViewTableAdapter.Fill_ByMarkt(MyDataset.VWSUPPLY_BESTELLUNG_FRONTEND, markt)
                    End If

                ElseIf chkbDatumfilterOrder.Checked = True Then
                    TBSUPPLY_BESTELLUNGViewTableAdapter.FillByDatum(MyDataset.VWSUPPLY_BESTELLUNG_FRONTEND, cmbMandanten.Text, dtpOrder_von.Value, dtpOrder_bis.Value)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Abfragen der Bestellungen:")
        End Try
    End Sub

    Private Sub tsbRefresh_Bestellungen_Click(sender As Object, e As EventArgs) Handles tsbRefresh_Bestellungen.Click
        Me.Cursor = Cursors.WaitCursor
        Call Refresh_Bestellungen()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "DataExports"
    ''' <summary>
    ''' Exports the device grid. Closing the dialog with Cancel leaves FileName empty, so nothing is
    ''' written, but the cursor is still reset at the end.
    ''' </summary>
    Private Sub tsbexcel_geraete_Click(sender As Object, e As EventArgs) Handles tsbexcel_geraete.Click
        Dim SaveFileDialog As New SaveFileDialog()
        SaveFileDialog.Filter = "Excel (*.xls)|*.xls|Excel (*.xlsx)|*.xlsx"
        SaveFileDialog.Title = "Export to Excel:"
        SaveFileDialog.ShowDialog()

        If SaveFileDialog.FileName <> "" Then
            Me.Cursor = Cursors.WaitCursor
            Try

                ' A name ending in "xlsx" gets the newer format; any other name, including one
                ' with no extension, is written as legacy .xls.
                If SaveFileDialog.FileName.EndsWith("xlsx") Then
                    GridViewGeraete.ExportToXlsx(SaveFileDialog.FileName)
                Else
                    GridViewGeraete.ExportToXls(SaveFileDialog.FileName)
                End If

                Dim result As MsgBoxResult = MessageBox.Show("Datei wurde erstellt! Wollen Sie diese nun öffnen?", "Erfolgsmeldung:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If result = MsgBoxResult.Yes Then
                    ' Process.Start on a file path opens it with the program associated with its
                    ' extension.
                    Process.Start(SaveFileDialog.FileName)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Export:")
            End Try
        End If
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Writes the DataTable named vds_dt from vDataset into a new, visible Excel workbook: column
    ''' names go in row 1 and each data row follows from row 2. A filter and a simple format are
    ''' then applied.
    ''' </summary>
    Public Sub XLS_Mit_Filter(ByVal vDataset As System.Data.DataSet, ByVal vds_dt As String, ByVal vSheet_Name As String)
        Dim App_XLSImport As Excel.Application
        App_XLSImport = New Excel.Application
        App_XLSImport.Workbooks.Add()
        App_XLSImport.ActiveSheet.Name = vSheet_Name
        App_XLSImport.Visible = True
        App_XLSImport.Range("A1").Value = "Exportiere Daten aus Datenbank...."

        Try
            App_XLSImport.ScreenUpdating = False
            Dim oDataTable As System.Data.DataTable
            Dim col As Integer
            Dim oDataColumn As System.Data.DataColumn
            ' A table name not in the dataset yields Nothing, so the loop throws and the error is
            ' shown. The sheet then keeps only the placeholder text in A1.
            oDataTable = vDataset.Tables(vds_dt)

            col = 0
            For Each oDataColumn In oDataTable.Columns
                ' The header loop overwrites the placeholder text in A1. When it ends, col holds
                ' the column count used to size each data row.
                App_XLSImport.Range("A1").Offset(0, col).Value = oDataColumn.ColumnName
                col += 1
            Next
            Dim i As Integer
            For i = 0 To oDataTable.Rows.Count - 1
                ' Each DataRow is written in one call as an array into a block one row high and
                ' col columns wide; with 3 columns, row index 5 fills A7:C7.
                App_XLSImport.Range("A2").Offset(i, 0).Resize(1, col).Value = oDataTable.Rows(i).ItemArray
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Export nach Excel:")

        Finally

            ' ScreenUpdating is restored in Finally so Excel redraws even after a failed export.
            App_XLSImport.ScreenUpdating = True

        End Try

        With App_XLSImport.ActiveSheet
            ' AutoFilter on A1 covers the contiguous block around that cell, which is the header
            ' plus all written rows.
            .Range("A1").AutoFilter()
            .Range("A1").AutoFormat(Excel.XlRangeAutoFormat.xlRangeAutoFormatSimple)
        End With

        ' Only the references are released; Excel stays open for the user.
        App_XLSImport = Nothing
        ' Forcing a collection and waiting for finalizers lets the runtime release its COM
        ' wrappers around the Excel objects right away.
        GC.Collect()
        GC.WaitForPendingFinalizers()

    End Sub

    ''' <summary>
    ''' Same export as XLS_Mit_Filter, but the caller passes the DataTable directly instead of a
    ''' dataset and a table name.
    ''' </summary>
    Public Sub XLS_FILTER_TEMP_DT(ByVal DATATABLE As System.Data.DataTable, ByVal vSheet_Name As String)
        Dim App_XLSImport As Excel.Application
        App_XLSImport = New Excel.Application
        App_XLSImport.Workbooks.Add()
        App_XLSImport.ActiveSheet.Name = vSheet_Name
        App_XLSImport.Visible = True
        App_XLSImport.Range("A1").Value = "Exportiere Daten aus Datenbank...."

        Try
            App_XLSImport.ScreenUpdating = False
            Dim oDataTable As System.Data.DataTable

            Dim col As Integer
            Dim oDataColumn As System.Data.DataColumn
            oDataTable = DATATABLE

            col = 0
            For Each oDataColumn In oDataTable.Columns
                App_XLSImport.Range("A1").Offset(0, col).Value = oDataColumn.ColumnName
                col += 1
            Next
            Dim i As Integer
            For i = 0 To oDataTable.Rows.Count - 1
                App_XLSImport.Range("A2").Offset(i, 0).Resize(1, col).Value = oDataTable.Rows(i).ItemArray
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Export nach Excel:")

        Finally

            App_XLSImport.ScreenUpdating = True

        End Try

        With App_XLSImport.ActiveSheet
            .Range("A1").AutoFilter()
            .Range("A1").AutoFormat(Excel.XlRangeAutoFormat.xlRangeAutoFormatSimple)
        End With

        App_XLSImport = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Same save dialog and format choice as the device export, applied to the supplies grid.
    ''' </summary>
    Private Sub tsbExcel_Supplies_Click(sender As Object, e As EventArgs) Handles tsbExcel_Supplies.Click
        Dim SaveFileDialog As New SaveFileDialog()
        SaveFileDialog.Filter = "Excel (*.xls)|*.xls|Excel (*.xlsx)|*.xlsx"
        SaveFileDialog.Title = "Export to Excel:"
        SaveFileDialog.ShowDialog()

        If SaveFileDialog.FileName <> "" Then
            Me.Cursor = Cursors.WaitCursor
            Try


                If SaveFileDialog.FileName.EndsWith("xlsx") Then
                    GridViewVWSupplies.ExportToXlsx(SaveFileDialog.FileName)
                Else
                    GridViewVWSupplies.ExportToXls(SaveFileDialog.FileName)
                End If


                Dim result As MsgBoxResult = MessageBox.Show("Datei wurde erstellt! Wollen Sie diese nun öffnen?", "Erfolgsmeldung:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If result = MsgBoxResult.Yes Then
                    Process.Start(SaveFileDialog.FileName)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Export:")
            End Try
        End If
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Same save dialog and format choice as the device export, applied to the order overview grid.
    ''' </summary>
    Private Sub tsbExel_bestellungen_Click(sender As Object, e As EventArgs) Handles tsbExel_bestellungen.Click
        Dim SaveFileDialog As New SaveFileDialog()
        SaveFileDialog.Filter = "Excel (*.xls)|*.xls|Excel (*.xlsx)|*.xlsx"
        SaveFileDialog.Title = "Export to Excel:"
        SaveFileDialog.ShowDialog()

        If SaveFileDialog.FileName <> "" Then
            Me.Cursor = Cursors.WaitCursor
            Try

                If SaveFileDialog.FileName.EndsWith("xlsx") Then
                    GridViewBestellUebersicht.ExportToXlsx(SaveFileDialog.FileName)
                Else
                    GridViewBestellUebersicht.ExportToXls(SaveFileDialog.FileName)
                End If

                Dim result As MsgBoxResult = MessageBox.Show("Datei wurde erstellt! Wollen Sie diese nun öffnen?", "Erfolgsmeldung:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If result = MsgBoxResult.Yes Then
                    Process.Start(SaveFileDialog.FileName)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Export:")
            End Try
        End If
        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Supplys"
    Private Sub chbFilterMarktNV_CheckedChanged(sender As Object, e As EventArgs) Handles chbFilterMarktNV.CheckedChanged
        If chbFilterMarktNV.Checked = True Then
            ' refresh is switched off while the market grid is shown, so the SelectionChanged
            ' handler, which checks this flag, does not react to the selection made while the grid
            ' appears.
            refresh = False
            DGVTBWH_MARKT_VF.Visible = True
            refresh = True

        Else
            DGVTBWH_MARKT_VF.Visible = False
        End If
    End Sub


    Private Sub DGVTBWH_MARKT_VF_SelectionChanged(sender As Object, e As EventArgs) Handles DGVTBWH_MARKT_VF.SelectionChanged

        If refresh Then
            If TabControlNachverfolgung.SelectedIndex = 0 Then

            Else

            End If
        End If
    End Sub

    Private Sub chkbDatumfilter_CheckedChanged(sender As Object, e As EventArgs) Handles chkbDatumfilter.CheckedChanged
        If chkbDatumfilter.Checked = True Then
            ' The date pickers can be edited only while the date filter is switched on.
            dtpVerfolgung_bis.Enabled = True
            dtpVerfolgung_von.Enabled = True
        Else
            dtpVerfolgung_bis.Enabled = False
            dtpVerfolgung_von.Enabled = False
        End If
    End Sub
#End Region

#Region "Supply Typen"
    Public Sub Refresh_Supply_Typen()


        Try
            ' Reloads all supply type definitions into the dataset, replacing what the grid shows;
            ' a load error is shown in a message box and the method returns normally.
            TBSUPPLY_DEFINITIONTableAdapter.Fill(MyDataset.TBSUPPLY_DEFINITION)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim Laden der SupplyTypen:", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub Save_Supply_Typen()
        Try
            ' Validate commits the value in the focused control and EndEdit pushes it into the
            ' DataTable. Without both, the last edit would not appear in GetChanges.
            Me.Validate()
            TBSUPPLY_DEFINITIONBindingSource.EndEdit()

            ' GetChanges returns Nothing when no row was added, changed or deleted, so an
            ' unchanged table is neither saved nor confirmed.
            If MyDataset.TBSUPPLY_DEFINITION.GetChanges() Is Nothing Then
            Else
                TBSUPPLY_DEFINITIONBindingSource.EndEdit()
                ' Update sends each pending insert, update and delete of the table to the database
                ' through the adapter's commands.
                TBSUPPLY_DEFINITIONTableAdapter.Update(MyDataset.TBSUPPLY_DEFINITION)

                MsgBox("Die Supply-Typen wurden erfolgreich gespeichert!", MsgBoxStyle.Information, "Erfolgsmeldung:")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Speichern der Supply-Typen:")
        End Try
    End Sub
#End Region

End Class
