' Shows two database result sets in two grids, lets the user export either grid to Excel, and
' keeps each grid's user layout between sessions. On load, both table adapters get the configured
' connection string, saved layouts are restored, and only the TBSERVICE_IMP_LOG table is filled.
' The VWGERAETE_MELDUNG_STATUS table stays empty until ToolStripButton7 is pressed. Closing the
' form writes both grid layouts to the per-user application data folder, using the same two file
' names that LoadLayout reads, so the pair must be changed together.
Imports System.IO

Public Class frmServiceImportLog


    Private Sub frmServiceImportLog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveLayout()
    End Sub

    Private Sub frmServiceImportLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Both connection strings must be set before any Fill call, because Load1 runs a few
            ' lines below and Load2 depends on the second adapter as well.
            Me.TBSERVICE_IMP_LOGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.VWGERAETE_MELDUNG_STATUSTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            LoadLayout()

            ' Load1 and LoadLayout each catch their own exceptions, so the surrounding Catch only
            ' reports failures from the connection string assignments.
            Load1()

        Catch ex As Exception
            MsgBox("Fehler in Load Form" + vbNewLine + ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Load1()
    End Sub

    Private Sub Load1()
        Try
            ' Refills the import log table; this is called on form load and by ToolStripButton1.
            Me.TBSERVICE_IMP_LOGTableAdapter.Fill(Me.MyDataset.TBSERVICE_IMP_LOG)
        Catch ex As Exception
            MsgBox("Fehler in Refresh" + vbNewLine + ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Load2()
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.VWGERAETE_MELDUNG_STATUSTableAdapter.Fill(Me.MyDataset.VWGERAETE_MELDUNG_STATUS)
        Catch ex As Exception
            MsgBox("Fehler in Refresh Gerätemeldung" + vbNewLine + ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Placed after End Try so the wait cursor is reset whether Fill succeeds or throws.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click

        Me.Cursor = Cursors.WaitCursor
        Try
            Me.Cursor = Cursors.WaitCursor
            'Excel-Export
            Dim saveXLSXdlg As New SaveFileDialog()

            With saveXLSXdlg
                .Filter = "Excel-Mappe (*.xlsx)|*.xlsx|All files (*.*)|*.*"
                ' FilterIndex is 1-based, so the xlsx filter is preselected; cancelling the dialog
                ' exports nothing and shows no message.
                .FilterIndex = 1
                .RestoreDirectory = True
                .Title = "Excel-Speicherort wählen:"
            End With

            If saveXLSXdlg.ShowDialog() = DialogResult.OK Then

                Me.GridControl1.ExportToXlsx(saveXLSXdlg.FileName)
                MsgBox("Export nach Excel erfolgreich abgeschlossen!", MsgBoxStyle.Information, "Erfolg:")

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei tsbExcel_Supplies.Click:")
        End Try
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub SaveLayout()
        Try
            ' UserAppDataPath is a per-user folder, so each user keeps a separate pair of layout
            ' files.
            Dim strApplicationName As String = System.Windows.Forms.Application.UserAppDataPath

            Dim path As String = System.IO.Path.Combine(strApplicationName, "frmServiceImportLog_dgv1UserLayout.xml")
            ' Runs from FormClosing; a failure here is only reported and does not cancel the
            ' close, since e.Cancel is never set.
            GridControl1.MainView.SaveLayoutToXml(path)

            path = System.IO.Path.Combine(strApplicationName, "frmServiceImportLog_dgv2UserLayout.xml")
            GridControl2.MainView.SaveLayoutToXml(path)


        Catch ex As Exception
            MsgBox("Error while saving custom Layout!" + vbNewLine + ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub LoadLayout()
        Try
            Dim strApplicationName As String = System.Windows.Forms.Application.UserAppDataPath

            Dim path As String = System.IO.Path.Combine(strApplicationName, "frmServiceImportLog_dgv1UserLayout.xml")
            GridControl1.MainView.RestoreLayoutFromXml(path)

            path = System.IO.Path.Combine(strApplicationName, "frmServiceImportLog_dgv2UserLayout.xml")
            GridControl2.MainView.RestoreLayoutFromXml(path)
        Catch ex As FileNotFoundException
        Catch ex As Exception
            MsgBox("Error while loading custom Layout!" + vbNewLine + ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton7.Click
        Load2()
    End Sub

    ''' <summary>
    ''' Same export steps as ToolStripButton2, but for GridControl2.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton8.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            'Excel-Export
            Dim saveXLSXdlg As New SaveFileDialog()

            With saveXLSXdlg
                .Filter = "Excel-Mappe (*.xlsx)|*.xlsx|All files (*.*)|*.*"
                .FilterIndex = 1
                .RestoreDirectory = True
                .Title = "Excel-Speicherort wählen:"
            End With

            If saveXLSXdlg.ShowDialog() = DialogResult.OK Then

                Me.GridControl2.ExportToXlsx(saveXLSXdlg.FileName)
                MsgBox("Export nach Excel erfolgreich abgeschlossen!", MsgBoxStyle.Information, "Erfolg:")

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei ToolStripButton8.Click:")
        End Try
        Me.Cursor = Cursors.Default
    End Sub
End Class
