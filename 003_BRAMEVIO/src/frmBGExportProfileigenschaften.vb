''' <summary>
''' Profile editor of the mail exporter: lists the profiles of ClassBWProfileExport, adds, edits,
''' saves and deletes them, and runs a profile's SQL in frmSQLTest.
''' </summary>
Public Class frmBGExportProfileigenschaften

    Private Shared _Instance As frmBGExportProfileigenschaften = Nothing  '' singleton form control
    ''' <summary>
    ''' The SQL that frmSQLTest runs; set from the editor before the test window opens.
    ''' </summary>
    Public Shared vSQL As String

    Public Shared Function Instance() As frmBGExportProfileigenschaften
        ' After ShowDialog the closed form is only hidden and is shown again; a disposed one is replaced.
        If (_Instance Is Nothing OrElse _Instance.IsDisposed) Then
            _Instance = New frmBGExportProfileigenschaften()
        End If
        _Instance.BringToFront()
        Return _Instance
    End Function

    Private Sub frmBGExportProfileigenschaften_Load(sender As Object, e As EventArgs) Handles Me.Load
        ClassBWProfileExport.Init()
        Load_Profile("")
    End Sub

    ''' <summary>
    ''' Fills the list from the profile store and selects the given profile; without one the
    ''' fields are cleared for a new profile.
    ''' </summary>
    Private Sub Load_Profile(ByVal auswahl As String)
        lstProfile.Items.Clear()
        If ClassBWProfileExport.Count > 0 Then
            For Each profil As ClassBWProfilExport In ClassBWProfileExport.Profile
                lstProfile.Items.Add(profil.Profilname)
            Next
        End If
        If lstProfile.Items.Contains(auswahl) Then
            lstProfile.SelectedItem = auswahl
        Else
            Neues_Profil()
        End If
    End Sub

    Private Sub Neues_Profil()
        lstProfile.ClearSelected()
        For Each c As Control In grpProfil.Controls.Cast(Of Control).Concat(grpEmail.Controls.Cast(Of Control))
            If TypeOf c Is TextBox Then c.Text = ""
        Next
        nudDays.Value = 1
        cmbFormat.SelectedIndex = 0
        chkEmail.Checked = False
        chkEmailbest.Checked = False
    End Sub

    Private Sub lstProfile_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstProfile.SelectedIndexChanged
        Dim profil As ClassBWProfilExport = ClassBWProfileExport.getProfilByName(lstProfile.SelectedItem)
        If profil Is Nothing Then Exit Sub
        txtProfilname.Text = profil.Profilname
        txtSQL.Text = profil.vSQL_Anweisung
        nudDays.Value = Val(profil.Days)
        cmbFormat.Text = profil.Format
        txtPath.Text = profil.Path
        txtLastExport.Text = profil.lastExport
        chkEmail.Checked = CBool(profil.Email)
        txtEmailto.Text = profil.Emailto
        txtEmailBetreff.Text = profil.EmailBetreff
        txtEmailBody.Text = profil.EmailBody
        txtEmailfrom.Text = profil.Emailfrom
        txtEmailAbsender.Text = profil.EmailAbsender
        txtEmailSMTP.Text = profil.EmailSMTP
        txtEmailUser.Text = profil.EmailUser
        txtEmailPW.Text = profil.EmailPW
        chkEmailbest.Checked = (profil.emailbest = "1")
    End Sub

    Private Sub tsbNeu_Click(sender As Object, e As EventArgs) Handles tsbNeu.Click
        Neues_Profil()
        txtProfilname.Focus()
    End Sub

    ''' <summary>
    ''' A selected profile is changed and saved in place; without a selection a new profile is added.
    ''' </summary>
    Private Sub tsbSpeichern_Click(sender As Object, e As EventArgs) Handles tsbSpeichern.Click
        If txtProfilname.Text.Trim = "" Then
            MsgBox("Es wurde kein Profilname für das Profil definiert.", MsgBoxStyle.Information, "Profil konnte nicht gespeichert werden")
            Exit Sub
        End If
        Dim emailbest As String = IIf(chkEmailbest.Checked, "1", "0")
        Dim profil As ClassBWProfilExport = ClassBWProfileExport.getProfilByName(lstProfile.SelectedItem)
        If profil Is Nothing Then
            ClassBWProfileExport.Add(txtProfilname.Text, txtSQL.Text, CStr(nudDays.Value), cmbFormat.Text, txtPath.Text, chkEmail.Checked, txtEmailto.Text, txtEmailBetreff.Text, txtEmailBody.Text, txtEmailfrom.Text, txtEmailAbsender.Text, txtEmailSMTP.Text, txtEmailUser.Text, txtEmailPW.Text, emailbest)
        Else
            profil.Profilname = txtProfilname.Text
            profil.vSQL_Anweisung = txtSQL.Text
            profil.Days = CStr(nudDays.Value)
            profil.Format = cmbFormat.Text
            profil.Path = txtPath.Text
            profil.Email = chkEmail.Checked
            profil.Emailto = txtEmailto.Text
            profil.EmailBetreff = txtEmailBetreff.Text
            profil.EmailBody = txtEmailBody.Text
            profil.Emailfrom = txtEmailfrom.Text
            profil.EmailAbsender = txtEmailAbsender.Text
            profil.EmailSMTP = txtEmailSMTP.Text
            profil.EmailUser = txtEmailUser.Text
            profil.EmailPW = txtEmailPW.Text
            profil.emailbest = emailbest
            profil.Save(True)
        End If
        Load_Profile(txtProfilname.Text)
    End Sub

    Private Sub tsbLoeschen_Click(sender As Object, e As EventArgs) Handles tsbLoeschen.Click
        Dim profil As ClassBWProfilExport = ClassBWProfileExport.getProfilByName(lstProfile.SelectedItem)
        If profil Is Nothing Then Exit Sub
        If MessageBox.Show("Soll das Profil '" & profil.Profilname & "' gelöscht werden?", "Profil löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ClassBWProfileExport.DeleteProfil(profil.OriginalProfilname)
            Load_Profile("")
        End If
    End Sub

    Private Sub tsbSQLTest_Click(sender As Object, e As EventArgs) Handles tsbSQLTest.Click
        ' frmSQLTest takes the SQL from vSQL in its constructor and runs it at once.
        vSQL = txtSQL.Text
        Dim frm As New frmSQLTest
        frm.Show()
    End Sub

    Private Sub btnPath_Click(sender As Object, e As EventArgs) Handles btnPath.Click
        FolderBrowserDialog1.SelectedPath = txtPath.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            txtPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub tsbSchliessen_Click(sender As Object, e As EventArgs) Handles tsbSchliessen.Click
        Me.Close()
    End Sub

End Class
