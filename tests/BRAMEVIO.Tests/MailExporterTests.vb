Imports System.IO

''' <summary>Mail exporter of FMMain (Export_Send_Data) with the SMTP server that scripts/services.sh starts.</summary>
<Collection("UI")>
Public Class MailExporterTests

    ''' <summary>
    ''' A per-instance folder that is used as each profile's export folder.
    ''' </summary>
    Private ReadOnly _ordner As String = Path.Combine(Path.GetTempPath(), "bramevio_export_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _heute As String = Date.Today.ToString("dd.MM.yyyy")

    Public Sub New()
        Directory.CreateDirectory(_ordner)
        SmtpPort_eintragen()
        ' every test starts with an empty profile store
        ClassBWProfileExport.Init()
        ' The store file is deleted between two Init calls, so the second Init starts from no
        ' stored profiles.
        File.Delete(ClassBWProfileExport.xmlConfigFile)
        ClassBWProfileExport.Init()
    End Sub

    ''' <summary>
    ''' BRAMEVIO.exe.config names the port of the SMTP server; the tests run inside the xunit runner,
    ''' so its config gets the port that scripts/services.sh started the server on.
    ''' </summary>
    Private Shared Sub SmtpPort_eintragen()
        ' OpenExeConfiguration(None) opens the config of the running executable, i.e. the test
        ' runner. The port is written and saved, and RefreshSection then drops the cached section
        ' so the next mail read sees the new port.
        Dim cfg = Configuration.ConfigurationManager.OpenExeConfiguration(Configuration.ConfigurationUserLevel.None)
        Dim smtp = CType(cfg.GetSection("system.net/mailSettings/smtp"), Net.Configuration.SmtpSection)
        ' The port comes from SMTP_PORT, or 2525 when it is unset; CInt throws on a non-numeric
        ' value.
        smtp.Network.Port = CInt(If(Environment.GetEnvironmentVariable("SMTP_PORT"), "2525"))
        cfg.Save()
        Configuration.ConfigurationManager.RefreshSection("system.net/mailSettings/smtp")
    End Sub

    ''' <summary>
    ''' The "new" folder of the mailbox under .data/mail, five levels above the test binaries; the
    ''' mail assertions read the delivered messages from here.
    ''' </summary>
    Private Shared ReadOnly Property Postfach As String =
        Path.GetFullPath(Path.Combine(My.Application.Info.DirectoryPath, "..", "..", "..", "..", "..", ".data", "mail", "new"))

    ''' <summary>
    ''' Adds a CSV profile that writes to _ordner, with fixed addresses and host 127.0.0.1. The
    ''' message box shown while adding is answered OK. The profile is then looked up again by name
    ''' and returned.
    ''' </summary>
    Private Function Profil_anlegen(name As String, sql As String, email As Boolean) As ClassBWProfilExport
        Using MessageBoxes.Answer(DialogResult.OK)
            ClassBWProfileExport.Add(name, sql, "1", "CSV", _ordner, email, "an@example.test", "Export " & name, "Im Anhang der Export.",
                                     "export@example.test", "BRAMEVIO", "127.0.0.1", "benutzer", "geheim", "0")
        End Using
        Return ClassBWProfileExport.getProfilByName(name)
    End Function

    Private Function Datei(name As String) As String
        ' The expected export file is the profile name, "_", today as yyyy_MM_dd and ".csv".
        Return Path.Combine(_ordner, name & "_" & Date.Now.ToString("yyyy_MM_dd") & ".csv")
    End Function

    ''' <summary>Starts the exporter from FMMain's menu, answers Yes; returns the texts of the message boxes.</summary>
    Private Shared Function Exporter_starten() As List(Of String)
        Using w = MainWindow.Open()
            Using MessageBoxes.Answer(DialogResult.Yes)
                ' Only this click's confirmation is answered Yes, and the first recorded text must
                ' be that question.
                w.Form.StarteMailExporterToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal("Wollen Sie den Durchlauf aller hinterlegten Profile starten?" & vbNewLine & "Rückgängig machen nicht möglich!", MessageBoxes.Texts(0))
            ' The texts are copied while the window is still open; they are returned after the
            ' Using closes it.
            Return MessageBoxes.Texts.ToList()
        End Using
    End Function

    <Fact>
    Public Sub Profile_menu_item_opens_the_profile_editor_with_the_stored_profiles()
        Profil_anlegen("Menue", "SELECT 1", False)
        Dim gelistet As String() = Nothing
        Using w = MainWindow.Open(), m As New Modal(Of frmBGExportProfileigenschaften)(Sub(frm) gelistet = frm.lstProfile.Items.Cast(Of String).ToArray())
            w.Form.ProfileMailExporterToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal({"Menue"}, gelistet)
    End Sub

    <Fact>
    Public Sub Exporter_writes_the_file_mails_it_and_moves_lastExport()
        Dim name = "Mail_" & Uid()
        ' The value contains the separator ";", so the CSV must quote it, as in 1;"eins; zwei".
        Profil_anlegen(name, "SELECT 1 AS Nr, 'eins; zwei' AS Wert", True)

        Assert.Contains("Mail-Exporter beendet: 1 Profil(e) exportiert.", Exporter_starten())
        Assert.Equal({"Nr;Wert", "1;""eins; zwei"""}, File.ReadAllLines(Datei(name)))
        ' Single requires exactly one mail in the mailbox with this subject; the Uid in the
        ' profile name keeps older mails from matching.
        Dim mail = Directory.GetFiles(Postfach).Select(Function(f) File.ReadAllText(f)).Single(Function(t) t.Contains("Subject: Export " & name))
        Assert.Contains("To: ""an@example.test"" <an@example.test>", mail)
        Assert.Contains("From: ""BRAMEVIO"" <export@example.test>", mail)
        Assert.Contains("attachment; filename=" & Path.GetFileName(Datei(name)), mail)
        ' The attachment must be the Base64 of the exact bytes written to the export file.
        Assert.Contains(Convert.ToBase64String(File.ReadAllBytes(Datei(name))), mail)
        ' The store is read back from its XML file, so lastExport is checked as saved, not as held
        ' in memory.
        ClassBWProfileExport.LoadFromXmlFile()
        Assert.Equal(_heute, ClassBWProfileExport.getProfilByName(name).lastExport)
    End Sub

    <Fact>
    Public Sub Failing_SQL_is_logged_profile_not_due_is_skipped_and_the_others_still_run()
        Dim sqlFehler = "SELECT * FROM TBGIBTESNICHT_" & Uid()
        Profil_anlegen("Fehler", sqlFehler, False)
        Dim nichtFaellig = Profil_anlegen("NichtFaellig", "SELECT 1 AS Nr", False)
        ' A lastExport of today makes this profile not due, so the run skips it.
        nichtFaellig.lastExport = _heute
        nichtFaellig.Save(False)
        Profil_anlegen("Faellig", "SELECT 2 AS Nr", False)

        Assert.Contains("Mail-Exporter beendet: 1 Profil(e) exportiert.", Exporter_starten())
        ' The failing SQL is logged in the BRAMEVIO day file in the Log folder beside the program.
        Dim log = File.ReadAllText(Path.Combine(My.Application.Info.DirectoryPath, "Log", "BRAMEVIO" & Date.Now.ToString("yyyy_MM_dd") & ".txt"))
        Assert.Contains("Fehler bei Return_Datatable: ", log)
        Assert.Contains("#SQL: " & sqlFehler, log)
        Assert.False(File.Exists(Datei("Fehler")))
        Assert.False(File.Exists(Datei("NichtFaellig")))
        Assert.Equal({"Nr", "2"}, File.ReadAllLines(Datei("Faellig")))
        ClassBWProfileExport.LoadFromXmlFile()
        ' The failed profile keeps its initial lastExport, while the successful one moves to
        ' today.
        Assert.Equal("01.01.1990", ClassBWProfileExport.getProfilByName("Fehler").lastExport)
        Assert.Equal(_heute, ClassBWProfileExport.getProfilByName("Faellig").lastExport)
    End Sub
End Class
