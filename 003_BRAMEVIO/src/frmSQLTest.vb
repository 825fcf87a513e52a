' Runs the SQL in vSQL against the database given by the ConfigConnectionString setting and shows
' the first result table in a grid. vSQL is copied from frmBGExportProfileigenschaften at
' construction or set through Werte, and GetDataFromMSSQL runs it at load and on each refresh
' click. Errors appear in message boxes and are not rethrown.
Imports System.Data.SqlClient
Imports System.Windows.Forms.Cursors


Public Class frmSQLTest

    Public vSQL As String
    Public vstartwert As String
    Sub New()
        InitializeComponent()
        Try
            ' The query runs at once, so the grid is filled when the form opens.
            vSQL = frmBGExportProfileigenschaften.vSQL
            Call GetDataFromMSSQL()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Laden des Formulares:")
        End Try
    End Sub


    Public Sub Werte(ByVal selectcommand As String, ByVal startwert As String, ByVal vdatasource As String, ByVal vUserID As String, ByVal vPassword As String, ByVal vDB_Art As String, Optional ByVal vInitialCatalog As String = "")
        vdatasource = vdatasource
        vUserID = vUserID
        vPassword = vPassword
        vInitialCatalog = vInitialCatalog
        ' The new query runs only on the next GetDataFromMSSQL call, such as a refresh click.
        vSQL = selectcommand
        vDB_Art = vDB_Art

    End Sub

    Private Sub tsbaktualisieren_Click(sender As Object, e As EventArgs) Handles tsbaktualisieren.Click
        Call GetDataFromMSSQL()
    End Sub

    Public Sub GetDataFromMSSQL()
        Cursor = WaitCursor
        Try

            Dim sqlConn As New System.Data.SqlClient.SqlConnection
            Dim sqlComm As System.Data.SqlClient.SqlCommand = Nothing
            Dim sqlAdap As System.Data.SqlClient.SqlDataAdapter = Nothing
            Dim ds As System.Data.DataSet = Nothing
            Try
                sqlConn.ConnectionString = My.Settings.ConfigConnectionString
                sqlConn.Open()

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "GetDataFromMSSQL - Fehler bei Verbindung zur Datenbank aufbauen:")
                ' Reset here because Exit Sub skips the reset at the end.
                Cursor = [Default]
                Exit Sub
            End Try

            Dim ds2 = New DataSet()
            Dim adapter2 = New SqlDataAdapter(vSQL, sqlConn)
            Try
                adapter2.Fill(ds2)
            Finally
                ' Closes the connection even when Fill throws; that error then reaches the outer
                ' handler.
                sqlConn.Close()
            End Try
            ' A query that returns no result set leaves no table, so Tables(0) throws and the
            ' outer handler shows the message.
            BindingSource1.DataSource = ds2.Tables(0)
            DataGridView1.DataSource = BindingSource1
            BindingSource1.ResetBindings(True)
            DataGridView1.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GetDataFromMSSQL -  Folgender Fehler trat auf")
        End Try
        Cursor = [Default]

    End Sub

End Class
