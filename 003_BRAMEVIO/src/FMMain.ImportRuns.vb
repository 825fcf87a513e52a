' Runs the main form's file imports and keeps the folder settings they use. The folder pickers
' write a chosen path into a text box and save the configuration, and two BackgroundWorker runs do
' the imports. The order run reads each .xls sheet through Jet OLE DB, finds the header column and
' writes order numbers into TBSUPPLY_BESTELLUNG rows. The XML run takes the client code, contract
' and report date from each .xml file name and hands the file to XMLReader. Both runs share the
' Anzahl_Dateien and Gesamtfiles fields with their ProgressChanged handlers, and each start
' routine calls Load_Config and checks IsBusy before RunWorkerAsync.
Imports BRAMEVIO.MyDataset
Imports BRAMEVIO.DS_Reporting
Imports DevExpress.XtraSplashScreen
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.IO

Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

#Region "Xls-Import"

    Private Sub btnSaveKonfig_Click(sender As Object, e As EventArgs) Handles btnSaveKonfig.Click
        Konfiguration_save()
    End Sub
#End Region

#Region "Status-Import"
    Private Sub tsbStatus_Refresh_Click(sender As Object, e As EventArgs) Handles tsbStatus_Refresh.Click
        Status_Refresh()
    End Sub

    Private Sub tsbStatus_Save_Click(sender As Object, e As EventArgs) Handles tsbStatus_Save.Click
        Status_Save()
    End Sub
#End Region

#Region "Status Bar"
    Private Sub Timer_Uhrzeit_Tick(sender As Object, e As EventArgs) Handles Timer_Uhrzeit.Tick
        ' LocalTime is converted implicitly to text, so the clock shows the machine's local date
        ' and time format on each timer tick.
        Status_Clock.Text = My.Computer.Clock.LocalTime
    End Sub
#End Region

#Region "TAB Supplies"
    Private Sub tsbSupplies_Refresh_Click(sender As Object, e As EventArgs) Handles tsbSupplies_Refresh.Click
        Refresh_Supplies()
    End Sub

    Private Sub TBSTATUSBindingSource_AddingNew(sender As Object, e As AddingNewEventArgs) Handles TBSTATUSBindingSource.AddingNew
        ' DefaultValue only applies to rows created after it is set, so setting it here, just
        ' before the binding source builds the row, stamps the new status row with the current
        ' Windows user name.
        Me.MyDataset.TBSTATUS.ERFASSTWERColumn.DefaultValue = Environment.UserName
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Watch_Ordner()
    End Sub

    Public Sub Archiv_Ordner()
        Try
            Dim AO As New FolderBrowserDialog
            With AO
                ' With Desktop as RootFolder the user can only browse folders below the desktop;
                ' on Cancel the text box and saved configuration stay unchanged.
                .RootFolder = Environment.SpecialFolder.Desktop
                .Description = "Archiv-Ordner für eingelesene Dateien wählen:"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim folder As String = .SelectedPath
                    IMPORT_XMLARCHIVTextBox.Text = .SelectedPath
                    ' The chosen path is saved at once, so the archive folder survives a restart
                    ' without a separate save click.
                    Konfiguration_save()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Archiv_Ordner:")
        End Try
    End Sub

    Public Sub Watch_Ordner()
        Try
            Dim WO As New FolderBrowserDialog
            With WO
                .RootFolder = Environment.SpecialFolder.Desktop
                .Description = "Überwachungsordner für Xml-Files wählen:"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim folder As String = .SelectedPath
                    IMPORT_XMLTextBox.Text = .SelectedPath
                    ' Saves immediately, as in Archiv_Ordner; the same dialog pattern fills the
                    ' watch folder used by the XML import.
                    Konfiguration_save()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Watch_Ordner:")
        End Try
    End Sub

    Public Sub Bestellungen_Ordner()
        Try
            Dim BO As New FolderBrowserDialog
            With BO
                .RootFolder = Environment.SpecialFolder.Desktop
                .Description = "Ordner für Bestellungen wählen:"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim folder As String = .SelectedPath
                    ' This text box holds the folder that the order import scans for .xls files.
                    IMPORT_BESTELLUNGENTextBox.Text = .SelectedPath
                    Konfiguration_save()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei Bestellungen_Ordner:")
        End Try
    End Sub

    Private Sub btnFolderArchiv_Click(sender As Object, e As EventArgs) Handles btnFolderArchiv.Click
        Archiv_Ordner()
    End Sub

    Private Sub tsbImport_Click(sender As Object, e As EventArgs) Handles tsbImport.Click
        ' All three import buttons start the same XML run; the IsBusy check inside XML_verarbeiten
        ' rejects a second start while one is running.
        XML_verarbeiten()
    End Sub

    Private Sub tsbImport1_Click(sender As Object, e As EventArgs) Handles tsbImport1.Click
        XML_verarbeiten()
    End Sub

    Private Sub tsbImport2_Click(sender As Object, e As EventArgs) Handles tsbImport2.Click
        XML_verarbeiten()
    End Sub

    Public Sub Bestellungen_verarbeiten()

        ' Load_Config runs before pathBestellungen is read below, so the count and the worker use
        ' the loaded folder.
        Load_Config()
        ' Calling RunWorkerAsync on a busy BackgroundWorker throws InvalidOperationException, so a
        ' running import is reported instead of restarted.
        If bwBestellungen_verarbeiten.IsBusy <> True Then
            ' Start the asynchronous operation.
            tsProgressBar.Visible = True
            tslbl_Files.Visible = True
            Anzahl_Dateien = 0
            Gesamtfiles = 0
            Dim CleanGAF As New IO.DirectoryInfo(pathBestellungen)
            For Each File As IO.FileInfo In CleanGAF.GetFiles
                ' EndsWith is case-sensitive, so only names ending in lower-case ".xls" are
                ' counted, matching the filter the worker applies.
                If File.Name.EndsWith(".xls") Then Gesamtfiles += 1
            Next
            tslbl_Files.Text = "Noch zu verarbeiten: " & Gesamtfiles & " Files"
            ' Each file is worth 100 progress units. For example, 3 files give a maximum of 300,
            ' and the worker reports 100, 200 and 300.
            tsProgressBar.Maximum = Gesamtfiles * 100
            bwBestellungen_verarbeiten.RunWorkerAsync()
        Else
            MsgBox("Der aktuelle Import läuft noch!", MsgBoxStyle.Exclamation, "ACHTUNG:")
        End If

    End Sub

    Private Sub bwBestellungen_verarbeiten_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)

        Dim CleanGAF As New IO.DirectoryInfo(pathBestellungen)
        Dim p As Integer = 0
        Dim Anzahl_Bestellungen As Integer = 0

        For Each File As IO.FileInfo In CleanGAF.GetFiles
            If File.Name.EndsWith(".xls") Then
                Dim DS As New DataSet
                ' Snapshot of the running order count, compared after the file to tell whether
                ' this file updated any order.
                Dim Bestellungen_vorher As Integer = Anzahl_Bestellungen
                Anzahl_Dateien += 1
                p = p + 25
                DS = XLSReader(File.FullName, File.Name)
                If DS Is Nothing = True Then
                    MsgBox("Datei: " & vbNewLine & File.FullName & vbNewLine & " wurde nicht verarbeitet!", MsgBoxStyle.Exclamation, "Achtung:")
                    ' A file the reader could not open is removed from the success count again.
                    Anzahl_Dateien -= 1
                Else
                    Dim DT As DataTable = DS.Tables(0)
                    ' Suche Startzeile 'Gerätebezeichnung'
                    Dim Zeile As Integer = 0

                    Dim Device As Object = Nothing
                    Dim startrowFound As Integer
                    Dim x As Object
                    For Each Row As DataRow In DT.Rows
                        Device = Nothing
                        ' 99 marks "header not found"; 0 or 1 becomes the column offset of the
                        ' header label for all later cell reads.
                        startrowFound = 99
                        ' Only rows from index 5 onward are searched for the header label; rows 0
                        ' to 4 are skipped.
                        If Zeile >= 5 Then
                            Dim r As Object
                            x = Row.Item(0)
                            r = Row.Item(1)
                            If x.GetType.ToString <> "System.DBNull" Then
                                If x = "Gerätebezeichnung" Then
                                    startrowFound = 0
                                End If
                            Else
                                ' When the first cell is empty, the label may sit one column to
                                ' the right, and the offset becomes 1 so all columns shift by one.
                                If r.GetType.ToString <> "System.DBNull" Then
                                    If r = "Gerätebezeichnung" Then
                                        x = "Gerätebezeichnung"
                                        startrowFound = 1
                                    End If
                                End If
                            End If
                        End If
                        If startrowFound < 99 Then Exit For
                        Zeile += 1
                    Next

                    If startrowFound = 99 Then
                        MsgBox("In der Datei konnte keine gültige Devicedefinition gefunden werden!", MsgBoxStyle.Exclamation)
                    Else
                        If x = "Gerätebezeichnung" Then
                        End If

                        Dim Laenge As Integer = 0
                        For Each Row As DataRow In DT.Rows
                            Dim PA_Nr As String = ""
                            Dim Serial As String = ""
                            Dim S_Name As String = ""
                            Dim S_ID As Integer = 0
                            Dim OrderID As String = ""
                            Dim BestellGUID As Integer = 0
                            Dim Anzahl As String = ""

                            ' Cells are read at offsets 0, 1, 3, 4, 5 and 9 from the header
                            ' column; a row is used only if offsets 0, 1, 4 and 9 are not DBNull.
                            Dim obj1 As Type = Row.Item(startrowFound).GetType
                            Dim obj2 As Type = Row.Item(startrowFound + 1).GetType
                            Dim obj5 As Type = Row.Item(startrowFound + 4).GetType
                            Dim obj10 As Type = Row.Item(startrowFound + 9).GetType

                            If obj1.ToString <> "System.DBNull" Then
                                If obj2.ToString <> "System.DBNull" Then
                                    If obj5.ToString <> "System.DBNull" And obj10.ToString <> "System.DBNull" Then
                                        Dim IsbeMcData As Object = Row.Item(startrowFound)
                                        ' Every row of the sheet is scanned, including the header
                                        ' row itself; that row is skipped by its label here.
                                        If CStr(IsbeMcData) <> "Gerätebezeichnung" Then
                                            PA_Nr = Row.Item(startrowFound)
                                            Serial = Row.Item(startrowFound + 1)
                                            S_Name = Row.Item(startrowFound + 3).ToString
                                            OrderID = RTrim(LTrim(Row.Item(startrowFound + 4)))
                                            Anzahl = Row.Item(startrowFound + 5).ToString
                                            ' The value at offset 9 is written to BESTELLNR.
                                            ' Trimming, then removing spaces, CR, LF and any other
                                            ' whitespace turns "PA 12\n" into "PA12".
                                            Device = RTrim(LTrim(Row.Item(startrowFound + 9).ToString)).ToString.Replace(" ", "")
                                            Device = Device.Replace(vbCr, "").Replace(vbLf, "")
                                            Device = New String(Device.ToString.Where(Function(ch) Not Char.IsWhiteSpace(ch)).ToArray)

                                            If chkLogData.Checked = True Then
                                                ClassLogger.Add("Device" & ": '" & PA_Nr & "'" & vbNewLine & "Serial" & ": '" & Serial & "'" & vbNewLine & "Markt" & ": '" & S_Name & "'" & vbNewLine & "OrderSupplyID" & ": '" & OrderID & "'" & vbNewLine & "Supply" & ": '" & PA_Nr & "'" & vbNewLine & "VAS#" & ": '" & Device & "'", False)

                                            End If

                                            ' "#2n" names a supply ID n: the newest GUID for that
                                            ' supply is looked up, and ISNULL(MAX, 0) gives 0 when
                                            ' none exists. For example, "#2417" gives S_ID 417.
                                            If OrderID.StartsWith("#2") = True Then
                                                S_ID = OrderID.Replace("#2", "")
                                                Dim SQLgetBB As String = String.Format("SELECT ISNULL(MAX(GUID), 0) FROM TBSUPPLY_BESTELLUNG WHERE (SUPPLY_ID = {0})", S_ID)
                                                BestellGUID = ClassDatabase.Execute_Scalar(SQLgetBB, True)
                                            Else
                                                If OrderID.StartsWith("#1") = True Then
                                                    ' "#1n" carries the order GUID directly, e.g. "#155"
                                                    ' gives GUID 55. Any other prefix leaves BestellGUID
                                                    ' at 0, so the row is skipped below.
                                                    BestellGUID = OrderID.Replace("#1", "")
                                                End If
                                            End If

                                            If BestellGUID <> 0 Then
                                                If Device <> String.Empty Then

                                                    Try
                                                        ' A value that converts with CInt is accepted as
                                                        ' numeric; otherwise it must start with "pa" in any
                                                        ' case, or the row is reported and skipped.
                                                        Dim zahl As Integer = CInt(Device)
                                                    Catch ex As Exception
                                                        ' Es muss "PA" im Device vorkommen
                                                        If Device.ToLower.StartsWith("pa") Then
                                                            'OK
                                                        Else
                                                            MsgBox("Achtung:" & vbNewLine & "Die Bestellnummer '" & Device & "' entspricht nicht den Vorgaben. (Numerisch oder beginnend mit 'PA')")
                                                            Continue For
                                                        End If
                                                    End Try

                                                    Dim SQLUpdGUID As Object
                                                    Try

                                                        ' Single quotes are doubled so the values stay
                                                        ' inside their SQL string literals. The GUID is an
                                                        ' Integer and is inserted unquoted.
                                                        SQLUpdGUID = String.Format("UPDATE TBSUPPLY_BESTELLUNG SET BESTELLNR = '{0}', FILE_ORDER_CONFIRM = '{1}' WHERE GUID = {2}", CStr(Device).Replace("'", "''"), File.Name.Replace("'", "''"), BestellGUID)
                                                        If ClassDatabase.Execute_non_Query(SQLUpdGUID, True) = True Then
                                                            ' Only an update reported as successful counts
                                                            ' toward Anzahl_Bestellungen and toward moving the
                                                            ' file.
                                                            Anzahl_Bestellungen += 1
                                                        End If
                                                    Catch ex As Exception
                                                        MsgBox("Error in update Bestellnr:" & vbNewLine & ex.Message & vbNewLine & "Command copied to clipboard", MsgBoxStyle.Critical)
                                                        ' On failure the built UPDATE text goes to the
                                                        ' clipboard so it can be inspected or rerun by hand.
                                                        My.Computer.Clipboard.SetText(SQLUpdGUID)
                                                    End Try
                                                Else
                                                    MsgBox("Achtung:" & vbNewLine & "Es liegt keine Bestellnummer für die Supply-ID: " & S_ID & " vor.")
                                                End If
                                            End If

                                        Else
                                            ClassLoggerSW.Add(">> Device is not defined for OrderImport: '" & IsbeMcData & "'", False)
                                        End If
                                    End If
                                End If
                            End If

                            Laenge += 1
                        Next
                    End If
                End If

                ' Together with the 25 added at the file's start, each file adds exactly 100, so
                ' the bar reaches its maximum after the last file.
                p = p + 75
                Gesamtfiles -= 1
                ' Gesamtfiles is decremented before the report, so the ProgressChanged handler
                ' shows the files still left.
                bwBestellungen_verarbeiten.ReportProgress(p)

                ' Only a file that updated at least one order is moved.
                If Anzahl_Bestellungen > Bestellungen_vorher Then
                    MoveFile(File.FullName, File.Name, pathBestellungen, pathBestellungen, False)
                End If
            End If
        Next

        ' Anzahl_Dateien <> Nothing is a test against 0 for an Integer. Success is only reported
        ' if at least one file was read and at least one order number updated.
        If Anzahl_Dateien <> Nothing And Anzahl_Bestellungen > 0 Then
            MsgBox("Es wurde(n) " & Anzahl_Dateien & " Datei(en) erfolgreich verarbeitet!" & vbNewLine & Anzahl_Bestellungen & " Bestell-Nummern wurden erfolgreich upgedated.", MsgBoxStyle.Information, "Erfolgsmeldung:")
        Else
            MsgBox("Keine Dateien zum Verarbeiten vorhanden oder" & vbNewLine & "die Dateizellen können nicht gelesen werden!" & vbNewLine & "Überwachter Ordner: " & vbNewLine & pathBestellungen, MsgBoxStyle.Exclamation, "Achtung:")
        End If

    End Sub

    Private Function XLSReader(ByVal filepath As String, ByVal filename As String)

        Try
            Dim ds As New DataSet
            Dim strconnect As String
            Dim sheetname As String = My.Settings.SheetnameBestellung
            ' The Jet 4.0 provider with "Excel 8.0" reads the legacy .xls format.
            strconnect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filepath & ";Extended Properties=""Excel 8.0;"""

            ' Jet addresses a worksheet as [name$]; the sheet name comes from My.Settings, so
            ' every order file must use that sheet.
            Dim Ds_Adapter As New OleDbDataAdapter("SELECT * FROM [" & sheetname & "$]", strconnect)
            Ds_Adapter.Fill(ds)
            Dim DT As DataTable = ds.Tables(0)
            Return ds

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei XLSReader:")

            ' Nothing tells the caller the file was not read; the caller then reports it and
            ' lowers the file count.
            Return Nothing
        End Try

    End Function

#End Region

#Region "Hintergrundprozess: XML verarbeiten"
    Sub XML_verarbeiten()

        Load_Config()
        If bwXMLverarbeiten.IsBusy <> True Then
            Try
                ' Start the asynchronous operation.
                Dim LogName As String = ""
                ' Initialises the Supply_Watch log before the run, so the worker's ClassLoggerSW
                ' entries belong to this run.
                ClassLoggerSW.Init(LogName, "Supply_Watch", False)

                tsProgressBar.Visible = True
                tslbl_Files.Visible = True
                ' The cancel button is shown only for the XML run, and
                ' bwXMLverarbeiten_RunWorkerCompleted hides it again.
                tsbtnAbbrechen.Visible = True

                Anzahl_Dateien = 0
                Gesamtfiles = 0
                Dim CleanGAF As New IO.DirectoryInfo(pathImport)
                For Each File As IO.FileInfo In CleanGAF.GetFiles
                    If File.Name.EndsWith(".xml") Then Gesamtfiles += 1
                Next
                tslbl_Files.Text = "Noch zu verarbeiten: " & Gesamtfiles & " Files"
                ' Same scheme as the order import: 100 units per .xml file, reached in steps of 25
                ' and 75.
                tsProgressBar.Maximum = Gesamtfiles * 100
                bwXMLverarbeiten.RunWorkerAsync()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in XML-Verarbeiten:")
            End Try
        Else
            MsgBox("Der aktuelle Import läuft noch!", MsgBoxStyle.Exclamation, "ACHTUNG:")
        End If

    End Sub

    <STAThread()>
    Private Sub bwXMLverarbeiten_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)

        Try
            ' Called once per run, before any file is processed, not once per file.
            TBVERTRAG_NOTEXISTTableAdapter.Delete()

            Dim CleanGAF As New IO.DirectoryInfo(pathImport)
            Dim p As Integer = 0
            For Each File As IO.FileInfo In CleanGAF.GetFiles
                Dim vertrag, meldedatum, vertrag_fix, mandanten_kz As String
                vertrag = "" : vertrag_fix = "" : meldedatum = "" : mandanten_kz = ""
                Dim swaktiv As Boolean = False
                Dim arrVertrag() As String

                ' Cancellation is checked before each file, so a file already started is finished
                ' first. Setting e.Cancel makes RunWorkerCompleted see Cancelled.
                If bwXMLverarbeiten.CancellationPending Then e.Cancel = True : Exit Sub
                If File.Name.EndsWith(".xml") Then
                    Anzahl_Dateien += 1
                    p = p + 25
                    bwXMLverarbeiten.ReportProgress(p)

                    ' An en dash is preferred over a hyphen as the separator between client code
                    ' and the rest of the name.
                    If File.Name.Contains("–") Then
                        arrVertrag = File.Name.Split("–")
                    ElseIf File.Name.Contains("-") Then
                        arrVertrag = File.Name.Split("-")
                    End If
                    ' For "AB – 4711_X_Y.xml" the client code is "AB", the contract is "4711", and
                    ' the report date is "Y.xml", because the extension is never stripped.
                    mandanten_kz = Replace(arrVertrag(0), " ", "")
                    swaktiv = TBMANDANTENTableAdapter.cmdCheckSW_aktiv(mandanten_kz)
                    Dim arrVertrag_fix() As String = Trim(arrVertrag(1)).ToString.Split("_")
                    vertrag = Trim(arrVertrag_fix(0))
                    ' The contract type passed to XMLReader is always the constant "ALL_IN",
                    ' whatever the file name holds.
                    vertrag_fix = "ALL_IN"
                    meldedatum = Trim(arrVertrag_fix(2))
                    ClassLoggerSW.Add(" VERTRAG: " & vertrag & " - Mandanten KZ: " & mandanten_kz & " - Meldedatum: " & meldedatum & " - SW-Aktiv: " & swaktiv.ToString, False)

                    TBGERAETE_NOTINLISTTableAdapter.cmdDeleteGeraete(vertrag)

                    ' XMLReader gets the file together with the parsed name parts and the client's
                    ' SW flag. A False result removes the file from the success count.
                    If XMLReader(File.FullName, File.Name, vertrag_fix, meldedatum, vertrag, mandanten_kz, swaktiv) = False Then
                        Anzahl_Dateien -= 1
                    End If
                    p = p + 75
                    Gesamtfiles -= 1
                    bwXMLverarbeiten.ReportProgress(p)

                End If
            Next

            ' Nonzero means at least one file succeeded; Wertehilfen_fuellen then runs only after
            ' a successful import.
            If Anzahl_Dateien <> Nothing Then

                MsgBox("Es wurden " & Anzahl_Dateien & " Dateien erfolgreich verarbeitet!", MsgBoxStyle.Information, "Erfolgsmeldung:")

                Wertehilfen_fuellen()

            Else
                MsgBox("Keine Dateien zum Verarbeiten vorhanden!" & vbNewLine & "Überwachter Ordner: " & vbNewLine & pathImport, MsgBoxStyle.Exclamation, "Achtung:")
                ' With nothing imported, the worker's cancellation flag is set as well.
                bwXMLverarbeiten.CancelAsync()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei bwXMLverarbeiten:")
        End Try

    End Sub

    Private Sub bwBestellungenverarbeiten_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Cancelled = True Then
            MsgBox("Der Importvorgang wurde abgebrochen.", MsgBoxStyle.Information, "Vorgang abgebrochen")
        ElseIf e.Error IsNot Nothing Then
            MsgBox(e.Error.Message, MsgBoxStyle.Critical, "Fehler bei bwBestellungen_verarbeiten:")

        Else

        End If

        ' The progress controls are hidden and the cursor reset whatever the outcome, cancelled,
        ' failed or finished.
        tsProgressBar.Visible = False
        tslbl_Files.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bwXMLverarbeiten_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Cancelled = True Then
            MsgBox("Der Importvorgang wurde abgebrochen.", MsgBoxStyle.Information, "Vorgang abgebrochen")
        ElseIf e.Error IsNot Nothing Then

        Else

        End If

        tsProgressBar.Visible = False
        tslbl_Files.Visible = False
        ' Hides the cancel button that only XML_verarbeiten shows.
        tsbtnAbbrechen.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bwXMLverarbeiten_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)

        Dim prgsPercentage As Integer = e.ProgressPercentage

        ' The worker reports a running total, not a percentage. For example, with 2 files the
        ' maximum is 200 and the values arrive as 25, 100, 125 and 200.
        tsProgressBar.Value = prgsPercentage
        ' Gesamtfiles is the shared field the worker decrements, so the label shows how many files
        ' are still waiting.
        tslbl_Files.Text = "Noch zu verarbeiten: " & Gesamtfiles & " File(s)"

    End Sub

    Private Sub bwXLSverarbeiten_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)
        Dim prgsPercentage As Integer = e.ProgressPercentage
        ' Same running-total scheme for the order import, where only the per-file totals of 100,
        ' 200 and so on are reported.
        tsProgressBar.Value = prgsPercentage
        tslbl_Files.Text = "Noch zu verarbeiten: " & Gesamtfiles & " File(s)"
    End Sub

#End Region

End Class
