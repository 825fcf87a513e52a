''' <summary>
''' frmImport_Produkte, the reference-list import (FMMain tsbtn_showImport). Reading the .xls sheet
''' needs the Jet OLE DB provider (Windows only), so only what comes before it is driven here.
''' </summary>
<Collection("UI")>
Public Class ImportProdukteTests

    Private ReadOnly mandantName As String = "Mandant-" & Uid()
    Private ReadOnly mandant As Integer
    Private ReadOnly erfasser As String = "user-" & Uid()

    Public Sub New()
        mandant = NewId("INSERT INTO TBMANDANTEN (NAME) VALUES (@p0)", mandantName)
        Sql("INSERT INTO TBREFLISTE_HISTORY (MANDANT_ID, ERFASSTWER) VALUES (@p0, @p1)", mandant, erfasser)
        Sql("INSERT INTO TBIMPORT_PRODUKT (VERTRAGSNR, SERIEN_NR, ERFASSTWER, MANDANT_ID) VALUES ('V1', 'SN1', 'test', @p0)", mandant)
    End Sub

    ' As FMMain opens it (tsbtn_showImport: the default instance, modal); the steps run while it is shown.
    Private Shared Sub Show(steps As Action(Of frmImport_Produkte))
        Using w = MainWindow.Open(), m As New Modal(Of frmImport_Produkte)(steps)
            w.Form.tsbtn_showImport.PerformClick()
        End Using
    End Sub

    Private Function ImportRows() As Integer
        Return CInt(Sql("SELECT COUNT(*) FROM TBIMPORT_PRODUKT WHERE MANDANT_ID = @p0", mandant))
    End Function

    <Fact>
    Public Sub Lists_the_clients_and_shows_the_import_history()
        Show(Sub(f)
                 Assert.Equal(-1, f.cmbMandant.SelectedIndex)
                 Assert.Contains(mandantName, f.cmbMandant.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("NAME"))))
                 f.TabControl1.SelectedIndex = 1
                 Assert.Contains(erfasser, f.TBREFLISTE_HISTORYDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
             End Sub)
    End Sub

    <Fact>
    Public Sub Import_without_client_or_file_keeps_the_old_import()
        Show(Sub(f)
                 Using MessageBoxes.Answer(DialogResult.Cancel)
                     f.btnStartImport.PerformClick()
                     Assert.Empty(MessageBoxes.Texts)
                     f.cmbMandant.SelectedValue = mandant
                     f.btnStartImport.PerformClick()
                     Assert.Equal({"Importieren der Vertrags-Produkt-Daten"}, MessageBoxes.Texts)
                 End Using
             End Sub)
        Assert.Equal(1, ImportRows())
    End Sub
End Class
