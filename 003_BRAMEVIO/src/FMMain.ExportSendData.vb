Partial Public Class FMMain

    ''' <summary>
    ''' Mail exporter: runs every profile whose Days have passed since its lastExport, writes the
    ''' result of its SQL as a CSV file into its Path, mails the file when the profile asks for it,
    ''' and then sets lastExport to today and saves the profile. A profile that fails is logged
    ''' (ClassLogger) and keeps its lastExport; the others still run.
    ''' </summary>
    Private Sub Export_Send_Data()
        Me.Cursor = Cursors.WaitCursor
        Dim anzahl As Integer = 0
        ' The store is read once; afterwards the exporter and the profile editor share its profiles.
        If ClassBWProfileExport.Count = 0 Then ClassBWProfileExport.Init()
        If ClassBWProfileExport.Count > 0 Then
            For Each profil As ClassBWProfilExport In ClassBWProfileExport.Profile
                Try
                    If Not Export_faellig(profil) Then Continue For
                    ' Return_Datatable logs a failing SQL itself and returns Nothing.
                    Dim tab As DataTable = ClassDatabase.Return_Datatable(profil.vSQL_Anweisung)
                    If tab Is Nothing Then Continue For
                    Dim datei As String = IO.Path.Combine(profil.Path, profil.Profilname & "_" & Date.Now.ToString("yyyy_MM_dd") & ".csv")
                    Export_CSV(tab, datei)
                    If CBool(profil.Email) Then
                        Dim mail As New ClassBWExportEmail
                        mail.Absender(profil.Emailfrom, profil.EmailAbsender)
                        For Each empfaenger As String In profil.Emailto.Split(";"c)
                            If empfaenger.Trim <> "" Then mail.Empfänger(empfaenger.Trim, empfaenger.Trim)
                        Next
                        mail.Nachricht(profil.EmailBetreff, profil.EmailBody)
                        mail.Anlage(datei)
                        ' Senden_MitAuthenzierung logs a failed sending itself.
                        If Not mail.Senden_MitAuthenzierung(profil.EmailUser, profil.EmailPW, profil.EmailSMTP, profil.emailbest = "1") Then Continue For
                    End If
                    profil.lastExport = Date.Today.ToString("dd.MM.yyyy")
                    profil.Save(False)
                    anzahl = anzahl + 1
                Catch ex As Exception
                    ClassLogger.Add("Export_Send_Data", "Profil '" & profil.Profilname & "'", ex)
                End Try
            Next
        End If
        Me.Cursor = Cursors.Default
        MsgBox("Mail-Exporter beendet: " & anzahl & " Profil(e) exportiert.", MsgBoxStyle.Information, "Mail-Exporter")
    End Sub

    ''' <summary>
    ''' Due when lastExport (dd.MM.yyyy) is missing or at least Days days ago.
    ''' </summary>
    Private Function Export_faellig(ByVal profil As ClassBWProfilExport) As Boolean
        Dim letzterExport As Date
        If Not Date.TryParseExact(profil.lastExport, "dd.MM.yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, letzterExport) Then
            Return True
        End If
        Return letzterExport.AddDays(Val(profil.Days)) <= Date.Today
    End Function

    ''' <summary>
    ''' Writes the table with a header line, fields separated by ";" and quoted where they hold
    ''' ";", quotes or line breaks.
    ''' </summary>
    Private Sub Export_CSV(ByVal tab As DataTable, ByVal datei As String)
        Using writer As New IO.StreamWriter(datei, False, System.Text.Encoding.UTF8)
            writer.WriteLine(String.Join(";", tab.Columns.Cast(Of DataColumn).Select(Function(c) CSV_Feld(c.ColumnName))))
            For Each row As DataRow In tab.Rows
                writer.WriteLine(String.Join(";", row.ItemArray.Select(Function(v) CSV_Feld(Convert.ToString(v)))))
            Next
        End Using
    End Sub

    Private Function CSV_Feld(ByVal wert As String) As String
        If wert.IndexOfAny(New Char() {";"c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            Return """" & wert.Replace("""", """""") & """"
        End If
        Return wert
    End Function

End Class
