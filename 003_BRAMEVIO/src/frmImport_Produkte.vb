''' <summary>
''' Imports product and contract reference rows from an Excel sheet into an import table for the
''' client chosen in a combo box, then reports any duplicates. On load, every table adapter is
''' pointed at the configured connection string and the client list is filled. The import button
''' reads the first worksheet through the Jet OLE DB provider, deletes the client's earlier import
''' rows and inserts each qualifying row. Afterwards the duplicate table is refilled, and the form
''' grows to show the duplicate grid or shrinks back to its compact size. The history tab is loaded
''' only when the user switches to it.
''' </summary>
Public Class frmImport_Produkte

    Private Sub btnStartImport_Click(sender As Object, e As EventArgs) Handles btnStartImport.Click

        Dim FileName As String
        ' Starts as Yes, but the confirmation dialog overwrites it before it is tested.
        Dim MsgAntwort As MsgBoxResult = MsgBoxResult.Yes

        Dim myCon As System.Data.OleDb.OleDbConnection
        Dim myDs As DataSet
        Dim myDa As System.Data.OleDb.OleDbDataAdapter
        Dim DsNormal As DataSet
        Dim TabelleNormal As DataTable
        Dim Datenreihe As DataRow

        Dim intDatensatzCount As Integer = 0

        Dim ProduktID As String = ""
        Dim SerialNr As String = ""
        Dim Modellnummer As String = ""
        Dim Attribute As String = ""
        Dim ServiceTag As String = ""
        Dim Premier_Support As String = ""
        Dim Fabrikat As String = ""
        Dim Ablaufdatum As String = ""
        Dim AuftragsID As String = ""
        Dim AuftragslinieID As String = ""
        Dim VertragsID As String = ""

        Dim Wartung_Von As String = ""
        Dim Wartung_Bis As String = ""

        Dim OpenFiDiag As OpenFileDialog

        ' Nothing runs without a selected client, because the client's SelectedValue is the key
        ' for both the delete and every insert.
        If Not cmbMandant.SelectedIndex = -1 Then
            Me.Cursor = Cursors.WaitCursor
            OpenFiDiag = Me.OpenFileDialog1
            With OpenFiDiag
                .Title = "Importieren der Vertrags-Produkt-Daten"
                .Filter = "Exceltabellen (*.xls)|*.xls"
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    FileName = .FileName
                End If
            End With
            ' Cancelling the dialog leaves FileName as Nothing, so the import is skipped and only
            ' the cursor is reset at the end.
            If Not FileName Is Nothing Then
                ''' Schaltet die Datensätze von diesem Mandanten auf nicht Aktuell!
                MsgAntwort = MessageBox.Show("Wollen Sie die aktuellen Daten wirklich importieren! Alte Vertrags-Produktnummern werden inaktiviert!", "Bestätigung erforderlich:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If MsgAntwort = MsgBoxResult.Yes Then

                    ' Each import starts a fresh log, which records the start time and the Windows
                    ' user before any data is touched.
                    Call ClassLoggerSW.Init("", "Supply_Watch", False)
                    Application.DoEvents()
                    Call ClassLoggerSW.Add("==> Einlesen der ReferenzListe gestartet: " & Now, False)
                    Call ClassLoggerSW.Add("==> User: " & Environment.UserName, False)
                    Call ClassLoggerSW.Add("", False)

                    myCon = Nothing
                    ' Jet 4.0 with Excel 8.0 properties reads .xls workbooks, and the query below
                    ' needs a sheet named exactly Tabelle1, or Fill throws.
                    myCon = New System.Data.OleDb.OleDbConnection _
                        ("Provider=Microsoft.Jet.OLEDB.4.0; Data Source='" & FileName & " '; Extended Properties=Excel 8.0;")
                    myDa = New System.Data.OleDb.OleDbDataAdapter("select * from [Tabelle1$]", myCon)

                    ''' Einlesen der Daten in dataset myds
                    myDs = New DataSet
                    Try
                        ' Fill opens and closes the connection itself. If it fails, the method
                        ' exits before the delete, so the client's previous import rows stay
                        ' untouched.
                        myDa.Fill(myDs)
                    Catch ex As Exception
                        Me.Cursor = Cursors.Default
                        MsgBox("Fehlerbeschreibung: " & ex.Message.ToString, MsgBoxStyle.Critical, "Fehler beim Einlesen der Exceldatei:")
                        Exit Sub
                    End Try

                    DsNormal = myDs
                    ' Only the first table is used, which holds the result of the single select
                    ' query.
                    TabelleNormal = DsNormal.Tables(0)

                    ' The previous import rows of the selected client are deleted only after the
                    ' sheet has been read.
                    TBIMPORT_PRODUKTTableAdapter.cmddelete(Me.cmbMandant.SelectedValue)
                    Call ClassLoggerSW.Add("==> ALTE Import-Daten gelöscht", False)

                    ' Columns are read by position, so the sheet needs at least 15 columns in the
                    ' expected order. Columns 4 and 7 are never read.
                    For Each Datenreihe In TabelleNormal.Rows

                        ' These are declared inside the loop so every row starts with all three
                        ' flags False.
                        Dim bolPremiumSupport As Boolean = False
                        Dim bolOSS_LIZENZ As Boolean = False
                        Dim bolONSITELIZENZ As Boolean = False

                        ' Empty Excel cells arrive as DBNull. NullVerhindern turns them into "",
                        ' so the Length checks and empty-string tests below work on every field.
                        ProduktID = NullVerhindern(Datenreihe(0))
                        SerialNr = NullVerhindern(Datenreihe(1))
                        Modellnummer = NullVerhindern(Datenreihe(2))
                        Attribute = NullVerhindern(Datenreihe(3))
                        ServiceTag = NullVerhindern(Datenreihe(5))
                        Premier_Support = NullVerhindern(Datenreihe(6))
                        Wartung_Von = NullVerhindern(Datenreihe(8))
                        Wartung_Bis = NullVerhindern(Datenreihe(9))
                        VertragsID = NullVerhindern(Datenreihe(10))
                        AuftragsID = NullVerhindern(Datenreihe(11))
                        AuftragslinieID = NullVerhindern(Datenreihe(12))
                        Fabrikat = NullVerhindern(Datenreihe(13))
                        Ablaufdatum = NullVerhindern(Datenreihe(14))

                        ''' Checkt die Zeitangabe
                        If VertragsID.Length > 0 Then bolPremiumSupport = True
                        ' Each flag only records whether its field is filled. Example: VertragsID
                        ' filled, Wartung_Bis empty and Wartung_Von filled gives premium True, OSS
                        ' False and onsite True. Because Wartung_Von is required below, every
                        ' inserted row has the onsite flag True.
                        If Wartung_Bis.Length > 0 Then bolOSS_LIZENZ = True
                        If Wartung_Von.Length > 0 Then bolONSITELIZENZ = True

                        ' A row is inserted only if product ID, serial number, model number and
                        ' Wartung_Von are all non-empty. Other rows, including blank trailing rows
                        ' from Excel, are skipped silently and not counted.
                        If Not ProduktID = String.Empty And Not SerialNr = String.Empty And Not Modellnummer = String.Empty And Not Wartung_Von = String.Empty Then
                            '' Trägt die Daten in die Tabelle ein
                            TBIMPORT_PRODUKTTableAdapter.CmdInsert(ProduktID, SerialNr, Modellnummer, Attribute, ServiceTag, _
                                                                   Environment.UserName, bolPremiumSupport, bolOSS_LIZENZ, _
                                                                   Me.cmbMandant.SelectedValue, Premier_Support, VertragsID, _
                                                                   AuftragsID, AuftragslinieID, _
                                                                   Fabrikat, Ablaufdatum, bolONSITELIZENZ)

                            ' Counts only inserted rows, and this count is the figure shown to the
                            ' user in both result messages.
                            intDatensatzCount = intDatensatzCount + 1
                        End If
                    Next

                    Call ClassLoggerSW.Add("==> Excel-Daten importiert: " & Now, False)
                    Call ClassLoggerSW.Add("", False)

                    myCon.Close()

                    ' The duplicate table is refilled after all inserts, so it reflects the import
                    ' just made. The adapter's query decides what counts as a duplicate.
                    Me.TBIMPORT_PRODUKTE_DUPLIKATETableAdapter.Fill(Me.MyDataset.TBIMPORT_PRODUKTE_DUPLIKATE)

                    If Me.MyDataset.TBIMPORT_PRODUKTE_DUPLIKATE.Rows.Count > 0 Then
                        MsgBox("ACHTUNG: Es wurden insgesamt " & intDatensatzCount & " Zeilen erfolgreich eingelesen!" & vbCrLf & "Aber die Referenzliste enthält '" & Me.MyDataset.TBIMPORT_PRODUKTE_DUPLIKATE.Rows.Count & "' Duplikate!! Dies kann zu Fehlern im Abgleich führen!", MsgBoxStyle.Critical)
                        Call ClassLoggerSW.Add("==> Achtung die Refliste enthielt '" & Me.MyDataset.TBIMPORT_PRODUKTE_DUPLIKATE.Rows.Count & "' Duplikate - User wird darauf hingewiesen!", False)
                        TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.Visible = True
                        ' The taller height reveals the duplicate grid. The else branch restores
                        ' 187, the same compact size set on load.
                        Me.Size = New System.Drawing.Size(362, 420)
                    Else
                        TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.Visible = False
                        Me.Size = New System.Drawing.Size(362, 187)
                        MsgBox("Es wurden insgesamt " & intDatensatzCount & " Zeilen erfolgreich eingelesen!", MsgBoxStyle.Information, "Erfolgsmeldung:")
                    End If
                    ' This completion entry is logged whether or not duplicates were found.
                    Call ClassLoggerSW.Add("==> Referenz-Liste erfolgreich eingelesen und verarbeitet: " & Now, False)

                End If
            End If
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Returns an Object, but the value is always a String: "" for DBNull, otherwise the value's
    ''' text. DBNull is detected by comparing the runtime type name.
    ''' </summary>
    Private Function NullVerhindern(ByVal Value As Object) As Object
        If Value.GetType.ToString = "System.DBNull" Then
            NullVerhindern = ""
        Else
            NullVerhindern = Value.ToString
        End If
    End Function

    Private Sub btnexit_Click(sender As Object, e As EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub frmImport_Produkte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Size = New System.Drawing.Size(362, 187)
            ' All seven adapters must get the configured connection string before the first Fill
            ' below, or they would query with their design-time connection.
            Me.TBIMPORT_PRODUKTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBVERTRAEGETableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBPRODUKT_VERTRAGTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBGERAETE_NOTINLISTTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBREFLISTE_HISTORYTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBMANDANTENTableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBIMPORT_PRODUKTE_DUPLIKATETableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString

            ' The client table fills the combo box. Clearing the selection afterwards forces the
            ' user to pick a client before the import button does anything.
            Me.TBMANDANTENTableAdapter.Fill(Me.MyDataset.TBMANDANTEN)
            Me.cmbMandant.SelectedIndex = -1

        Catch ex As Exception
            MsgBox("Fehlerbeschreibung: " & ex.Message.ToString, MsgBoxStyle.Critical, "Fehler beim Laden des Formulares:")
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim intIndex As Integer = Me.TabControl1.SelectedIndex
        ' Index 1 is the history tab, and its table is refilled each time that tab is selected. An
        ' error only shows a message and leaves the grid as it was.
        Select Case intIndex
            Case 1 ' HistoryTabelle aufladen:
                Try
                    Me.TBREFLISTE_HISTORYTableAdapter.Fill(Me.MyDataset.TBREFLISTE_HISTORY)
                Catch ex As Exception
                    MsgBox("Fehlerbeschreibung: " & ex.Message.ToString, MsgBoxStyle.Critical, "Fehler beim Laden der Historie:")
                End Try
        End Select
    End Sub
End Class
