' Lets the user pick a device from a device grid and see its device tracking and supply tracking
' records in two more grids, optionally limited to a date range. The device list loads when the
' form opens, either as one device by the GUID in My.Settings.verf_id or as the active or inactive
' devices of the current Mandant_ID. Both tracking grids are refilled on demand for whichever
' device row is focused. Each grid's layout is restored from an XML file on load and written back
' on closing. Device tracking exports through the grid's own xls/xlsx export, and supply tracking
' exports into a live Excel workbook with an autofilter.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports System.IO
Imports Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient

Public Class frmNachverfolgung

    Private Shared _Instance As frmNachverfolgung = Nothing  '' singleton form control

    ''' <summary>
    ''' Builds a new form only when none exists or the last one was disposed, so callers always get
    ''' a usable window, then raises it. Showing it is left to the caller.
    ''' </summary>
    Public Shared Function Instance() As frmNachverfolgung
        If (_Instance Is Nothing OrElse _Instance.IsDisposed) Then
            _Instance = New frmNachverfolgung()
        End If
        _Instance.BringToFront()
        Return _Instance
    End Function

    ''' <summary>
    ''' The date pickers are only enabled or disabled here. The refresh methods read the checkbox
    ''' itself to decide between Fill and FillByDate.
    ''' </summary>
    Private Sub chkbDatumfilter_CheckedChanged(sender As Object, e As EventArgs) Handles chkbDatumfilter.CheckedChanged
        If chkbDatumfilter.Checked Then
            Me.dtpVerfolgung_bis.Enabled = True
            Me.dtpVerfolgung_von.Enabled = True
        Else
            Me.dtpVerfolgung_bis.Enabled = False
            Me.dtpVerfolgung_von.Enabled = False
        End If
    End Sub

    Public Sub Save_GridLayout_GeraeteVerfolgung()
        ' The layout file path comes from ClassHelper using a per-grid key. The keys
        ' "GridControlGeraeteVerfolgung" and "GridControlGeraetVerfolgung" differ by one letter
        ' and name separate files.
        Dim FileName = ClassHelper.GetSelectionGridName("GridControlGeraeteVerfolgung")
        Me.GridControlGeraeteVerfolgung.MainView.SaveLayoutToXml(FileName)
    End Sub

    Public Sub Load_GridLayout_GeraeteVerfolgung()

        Try
            Dim FileName = ClassHelper.GetSelectionGridName("GridControlGeraeteVerfolgung")
            ' If no saved file exists, the designer layout stays. After a restore, saved filters,
            ' selection and preview are cleared so a stored state does not hide rows. Any failure
            ' is swallowed and leaves the default layout.
            If IO.File.Exists(FileName) Then
                Me.GridControlGeraeteVerfolgung.MainView.RestoreLayoutFromXml(FileName)
                Me.GridViewGeraeteVerfolgung.ClearColumnsFilter()
                Me.GridViewGeraeteVerfolgung.ClearSelection()
                Me.GridViewGeraeteVerfolgung.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub Save_GridLayout_Geraete()

        Dim FileName = ClassHelper.GetSelectionGridName("GridControlGeraetVerfolgung")
        Me.GridControlGeraet.MainView.SaveLayoutToXml(FileName)

    End Sub

    Public Sub Load_GridLayout_Geraete()
        Try
            Dim FileName_Geraete = ClassHelper.GetSelectionGridName("GridControlGeraetVerfolgung")
            If IO.File.Exists(FileName_Geraete) Then
                Me.GridControlGeraet.MainView.RestoreLayoutFromXml(FileName_Geraete)
                Me.GridViewGeraet.ClearColumnsFilter()
                Me.GridViewGeraet.ClearSelection()
                Me.GridViewGeraet.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub Save_GridLayout_SupplyVerfolgung()

        Dim FileName = ClassHelper.GetSelectionGridName("GridControlSupplyVerfolgung")
        Me.GridControlSupplyverfolgung.MainView.SaveLayoutToXml(FileName)

    End Sub

    Public Sub Load_GridLayout_SupplyVerfolgung()
        Try
            Dim FileName_Supply = ClassHelper.GetSelectionGridName("GridControlSupplyVerfolgung")
            If IO.File.Exists(FileName_Supply) Then
                Me.GridControlSupplyverfolgung.MainView.RestoreLayoutFromXml(FileName_Supply)
                Me.GridViewSupplyverfolgung.ClearColumnsFilter()
                Me.GridViewSupplyverfolgung.ClearSelection()
                Me.GridViewSupplyverfolgung.OptionsView.ShowPreview = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmNachverfolgung_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Resetting verf_id makes the next opening load the full device list instead of the single
        ' device.
        My.Settings.verf_id = 0
        Save_GridLayout_Geraete()
        Save_GridLayout_GeraeteVerfolgung()
        Save_GridLayout_SupplyVerfolgung()
    End Sub

    Private Sub frmNachverfolgung_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Index 0 means active devices in Load_Geraete, so it must be set before Refresh_Geraete
        ' runs. Connection strings are set before any Fill, and layouts are restored before data
        ' arrives.
        Me.tscmbaktiv.SelectedIndex = 0
        Me.TBGERAETTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
        Me.VWGERAETE_VERFOLGUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
        Me.VWSUPPLY_VERFOLGUNGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
        Load_GridLayout_Geraete()
        Load_GridLayout_GeraeteVerfolgung()
        Load_GridLayout_SupplyVerfolgung()
        If My.Settings.verf_id <> 0 Then
            Refresh_Geraete(My.Settings.verf_id, True)
        Else
            Refresh_Geraete(0, True)
        End If
    End Sub

    Private Sub tsbGeraeteRefresh_Click(sender As Object, e As EventArgs) Handles tsbGeraeteRefresh.Click
        Refresh_Geraete(0)
    End Sub


    ''' <summary>
    ''' Only start=True with a nonzero guid loads a single device through FillByGUID. Every other
    ''' combination goes to Load_Geraete. For example, the toolbar's Refresh_Geraete(0) reloads the
    ''' filtered list. The cursor is reset afterwards on both paths.
    ''' </summary>
    Private Sub Refresh_Geraete(guid As Integer, Optional start As Boolean = False)
        If start = True Then
            If guid <> 0 Then
                Try
                    Me.Cursor = Cursors.WaitCursor
                    Me.TBGERAETTableAdapter.FillByGUID(Me.MyDataset.TBGERAET, guid)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Laden der Gerätedaten für GUID: " & guid)
                End Try
            Else
                Load_Geraete()
            End If
        Else
            Load_Geraete()
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Public Sub Load_Geraete()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim aktiv As Boolean
            ' Selection index 0 yields aktiv=True and any other index yields False. This flag and
            ' Mandant_ID, converted with CInt, become the Fill parameters.
            If Me.tscmbaktiv.SelectedIndex = 0 Then
                aktiv = True
            Else
                aktiv = False
            End If
            Me.TBGERAETTableAdapter.Fill(Me.MyDataset.TBGERAET, aktiv, CInt(My.Settings.Mandant_ID))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Laden der Gerätedaten:")
        End Try
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        Refresh_Geraeteverfolgung()

    End Sub

    Public Sub Refresh_Geraeteverfolgung()
        Me.Cursor = Cursors.WaitCursor
        Try
            ' The device ID is the GUID cell of the focused row in the device grid, which
            ' Refresh_Supplyverfolgung reads the same way. With the date filter on, both pickers'
            ' Text strings go straight to FillByDate.
            Dim ID = Me.GridViewGeraet.GetFocusedRowCellValue(Me.GridViewGeraet.Columns("GUID"))
            If chkbDatumfilter.Checked = True Then
                Me.VWGERAETE_VERFOLGUNGTableAdapter.FillByDate(Me.MyDataset.VWGERAETE_VERFOLGUNG, ID, dtpVerfolgung_von.Text, dtpVerfolgung_bis.Text)
            Else
                Me.VWGERAETE_VERFOLGUNGTableAdapter.Fill(Me.MyDataset.VWGERAETE_VERFOLGUNG, ID)
            End If
            ' The caption shows which device the loaded rows belong to.
            Me.GridViewGeraeteVerfolgung.ViewCaption = "Geräteverfolgung für Geräte-ID: " & ID
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Laden der Geräteverfolgung zu Gerät:")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        Refresh_Supplyverfolgung()
    End Sub

    Public Sub Refresh_Supplyverfolgung()
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim ID = Me.GridViewGeraet.GetFocusedRowCellValue(Me.GridViewGeraet.Columns("GUID"))
            If chkbDatumfilter.Checked = True Then
                ' Unlike the device tracking query, the ID is converted with CInt here. A
                ' conversion failure lands in the Catch and shows as a message box.
                Me.VWSUPPLY_VERFOLGUNGTableAdapter.FillByDate(Me.MyDataset.VWSUPPLY_VERFOLGUNG, CInt(ID), dtpVerfolgung_von.Text, dtpVerfolgung_bis.Text)
            Else
                Me.VWSUPPLY_VERFOLGUNGTableAdapter.Fill(Me.MyDataset.VWSUPPLY_VERFOLGUNG, CInt(ID))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Laden der Supplyverfolgung zu Gerät:")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Only switching to tab index 1 reloads supply tracking automatically. The device tracking
        ' tab must be refreshed with its toolbar button.
        Select Case Me.TabControl1.SelectedIndex
            Case 1
                Refresh_Supplyverfolgung()

        End Select
    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        Dim fileform As New SaveFileDialog
        fileform.Filter = "Excel (*.xls)|*.xls|Excel (*.xlsx)|*.xlsx"
        fileform.Title = "Export to Excel:"
        fileform.ShowDialog()

        ' A cancelled dialog leaves FileName empty, so nothing is exported.
        If fileform.FileName <> "" Then
            Me.Cursor = Cursors.WaitCursor
            Try
                ' The ending picks the format: "report.xlsx" goes to ExportToXlsx, while
                ' "report.xls" or any other name goes to ExportToXls.
                If fileform.FileName.EndsWith("xlsx") Then
                    Me.GridViewGeraeteVerfolgung.ExportToXlsx(fileform.FileName)
                Else
                    Me.GridViewGeraeteVerfolgung.ExportToXls(fileform.FileName)
                End If
                Dim result As MsgBoxResult
                ' MessageBox.Show returns a DialogResult. The comparison with MsgBoxResult.Yes
                ' works because both enumerations give Yes the value 6.
                result = MessageBox.Show("Datei wurde erstellt! Wollen Sie diese nun öffnen?", "Erfolgsmeldung:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = MsgBoxResult.Yes Then
                    Process.Start(fileform.FileName)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Export:")
            End Try
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Writes one DataSet table into a new, visible Excel workbook through COM interop. Column
    ''' names go into row 1 and the rows start at A2, followed by an autofilter and a simple
    ''' autoformat. The data comes from the DataSet table, not from the grid's filtered view.
    ''' </summary>
    Public Sub XLS_Mit_Filter(vDataset As DataSet, vds_dt As String, vSheet_Name As String)
        Dim App As New Microsoft.Office.Interop.Excel.Application
        Dim col_i As Integer
        Dim row_i As Integer

        ' Neues EXCEL Workbook öffnen
        App.Workbooks.Add()
        ' Sheet auswählen und umbenennen
        App.ActiveSheet.Name = vSheet_Name
        ' Excel sichtbar machen
        App.Visible = True

        ' Eine Zelle auswählen und schreiben
        App.Range("A1").Value = "Exportiere Daten aus Datenbank...."

        'Textstatus ausgeben, aber weiter gehen
        System.Windows.Forms.Application.DoEvents()

        With App
            Try
                'Bildschirmaktualisierung ausschalten:
                App.ScreenUpdating = False
                Dim dt As System.Data.DataTable = vDataset.Tables(vds_dt)
                ' After this loop col_i equals the column count, which sizes every data row's
                ' target range below.
                col_i = 0
                For Each dc As DataColumn In dt.Columns
                    App.Range("A1").Offset(0, col_i).Value = dc.ColumnName
                    col_i += 1
                Next

                'Zeilenweise aus DataTable übertragen
                For row_i = 0 To dt.Rows.Count - 1
                    ' Each row is written in one call as its ItemArray into a 1×col_i range moved
                    ' down by row_i. For example, with 5 columns, row 0 fills A2:E2 and row 3
                    ' fills A5:E5.
                    App.Range("A2").Offset(row_i).Resize(1, col_i).Value = dt.Rows(row_i).ItemArray
                Next
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Export nach Excel:")
            Finally
                ' Screen updating comes back even when the transfer fails, so Excel never stays
                ' frozen.
                App.ScreenUpdating = True
            End Try
                ' The autofilter and formatting run after the Try as well, so they also apply to a
                ' partly written sheet.
                With App.ActiveSheet.Range("A1")
                    'Autofilter plazieren 
                    .AutoFilter()
                    'Schöne Tabellen-Formatierung
                    .AutoFormat(XlRangeAutoFormat.xlRangeAutoFormatSimple)
                End With
        End With

        ' Verweise löschen
        App = Nothing
        ' Dropping the reference and forcing collection plus finalizers releases the COM wrapper.
        ' Excel itself stays open and visible for the user.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        Me.Cursor = Cursors.WaitCursor
        ' Exports whatever the VWSUPPLY_VERFOLGUNG table currently holds, meaning the last device
        ' loaded by Refresh_Supplyverfolgung.
        XLS_Mit_Filter(Me.MyDataset, "VWSUPPLY_VERFOLGUNG", "Suppl.-Verfolgung")
        Me.Cursor = Cursors.Default
    End Sub
End Class
