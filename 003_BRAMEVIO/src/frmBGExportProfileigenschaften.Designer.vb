<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBGExportProfileigenschaften
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbNeu = New System.Windows.Forms.ToolStripButton()
        Me.tsbSpeichern = New System.Windows.Forms.ToolStripButton()
        Me.tsbLoeschen = New System.Windows.Forms.ToolStripButton()
        Me.tsbSQLTest = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSchliessen = New System.Windows.Forms.ToolStripButton()
        Me.lstProfile = New System.Windows.Forms.ListBox()
        Me.grpProfil = New System.Windows.Forms.GroupBox()
        Me.grpEmail = New System.Windows.Forms.GroupBox()
        Me.lblProfilname = New System.Windows.Forms.Label()
        Me.lblSQL = New System.Windows.Forms.Label()
        Me.lblDays = New System.Windows.Forms.Label()
        Me.lblFormat = New System.Windows.Forms.Label()
        Me.lblPath = New System.Windows.Forms.Label()
        Me.lblLastExport = New System.Windows.Forms.Label()
        Me.lblEmailto = New System.Windows.Forms.Label()
        Me.lblEmailBetreff = New System.Windows.Forms.Label()
        Me.lblEmailBody = New System.Windows.Forms.Label()
        Me.lblEmailfrom = New System.Windows.Forms.Label()
        Me.lblEmailAbsender = New System.Windows.Forms.Label()
        Me.lblEmailSMTP = New System.Windows.Forms.Label()
        Me.lblEmailUser = New System.Windows.Forms.Label()
        Me.lblEmailPW = New System.Windows.Forms.Label()
        Me.txtProfilname = New System.Windows.Forms.TextBox()
        Me.txtSQL = New System.Windows.Forms.TextBox()
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.txtLastExport = New System.Windows.Forms.TextBox()
        Me.txtEmailto = New System.Windows.Forms.TextBox()
        Me.txtEmailBetreff = New System.Windows.Forms.TextBox()
        Me.txtEmailBody = New System.Windows.Forms.TextBox()
        Me.txtEmailfrom = New System.Windows.Forms.TextBox()
        Me.txtEmailAbsender = New System.Windows.Forms.TextBox()
        Me.txtEmailSMTP = New System.Windows.Forms.TextBox()
        Me.txtEmailUser = New System.Windows.Forms.TextBox()
        Me.txtEmailPW = New System.Windows.Forms.TextBox()
        Me.nudDays = New System.Windows.Forms.NumericUpDown()
        Me.cmbFormat = New System.Windows.Forms.ComboBox()
        Me.btnPath = New System.Windows.Forms.Button()
        Me.chkEmail = New System.Windows.Forms.CheckBox()
        Me.chkEmailbest = New System.Windows.Forms.CheckBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolStrip1.SuspendLayout()
        Me.grpProfil.SuspendLayout()
        Me.grpEmail.SuspendLayout()
        CType(Me.nudDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNeu, Me.tsbSpeichern, Me.tsbLoeschen, Me.tsbSQLTest, Me.ToolStripSeparator1, Me.tsbSchliessen})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(764, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbNeu
        '
        Me.tsbNeu.Image = My.Resources.Resources.table_add
        Me.tsbNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNeu.Name = "tsbNeu"
        Me.tsbNeu.Size = New System.Drawing.Size(49, 22)
        Me.tsbNeu.Text = "Neu"
        '
        'tsbSpeichern
        '
        Me.tsbSpeichern.Image = My.Resources.Resources.table_save
        Me.tsbSpeichern.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSpeichern.Name = "tsbSpeichern"
        Me.tsbSpeichern.Size = New System.Drawing.Size(91, 22)
        Me.tsbSpeichern.Text = "Speichern"
        '
        'tsbLoeschen
        '
        Me.tsbLoeschen.Image = My.Resources.Resources.table_delete
        Me.tsbLoeschen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbLoeschen.Name = "tsbLoeschen"
        Me.tsbLoeschen.Size = New System.Drawing.Size(77, 22)
        Me.tsbLoeschen.Text = "Löschen"
        '
        'tsbSQLTest
        '
        Me.tsbSQLTest.Image = My.Resources.Resources.database_lightning
        Me.tsbSQLTest.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSQLTest.Name = "tsbSQLTest"
        Me.tsbSQLTest.Size = New System.Drawing.Size(98, 22)
        Me.tsbSQLTest.Text = "SQL testen"
        Me.tsbSQLTest.ToolTipText = "SQL-Anweisung ausführen und Ergebnis anzeigen"
        '
        'tsbSchliessen
        '
        Me.tsbSchliessen.Image = My.Resources.Resources.Beenden2
        Me.tsbSchliessen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSchliessen.Name = "tsbSchliessen"
        Me.tsbSchliessen.Size = New System.Drawing.Size(91, 22)
        Me.tsbSchliessen.Text = "Schließen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'lstProfile
        '
        Me.lstProfile.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstProfile.FormattingEnabled = True
        Me.lstProfile.Location = New System.Drawing.Point(0, 25)
        Me.lstProfile.Name = "lstProfile"
        Me.lstProfile.Size = New System.Drawing.Size(200, 495)
        Me.lstProfile.TabIndex = 1
        '
        'grpProfil
        '
        Me.grpProfil.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblProfilname, Me.lblSQL, Me.lblDays, Me.lblFormat, Me.lblPath, Me.lblLastExport, Me.txtProfilname, Me.txtSQL, Me.txtPath, Me.txtLastExport, Me.nudDays, Me.cmbFormat, Me.btnPath, Me.chkEmail})
        Me.grpProfil.Location = New System.Drawing.Point(206, 28)
        Me.grpProfil.Name = "grpProfil"
        Me.grpProfil.Size = New System.Drawing.Size(548, 216)
        Me.grpProfil.TabIndex = 2
        Me.grpProfil.TabStop = False
        Me.grpProfil.Text = "Profil"
        '
        'grpEmail
        '
        Me.grpEmail.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblEmailto, Me.lblEmailBetreff, Me.lblEmailBody, Me.lblEmailfrom, Me.lblEmailAbsender, Me.lblEmailSMTP, Me.lblEmailUser, Me.lblEmailPW, Me.txtEmailto, Me.txtEmailBetreff, Me.txtEmailBody, Me.txtEmailfrom, Me.txtEmailAbsender, Me.txtEmailSMTP, Me.txtEmailUser, Me.txtEmailPW, Me.chkEmailbest})
        Me.grpEmail.Location = New System.Drawing.Point(206, 250)
        Me.grpEmail.Name = "grpEmail"
        Me.grpEmail.Size = New System.Drawing.Size(548, 262)
        Me.grpEmail.TabIndex = 3
        Me.grpEmail.TabStop = False
        Me.grpEmail.Text = "E-Mail"
        '
        'lblProfilname
        '
        Me.lblProfilname.AutoSize = True
        Me.lblProfilname.Location = New System.Drawing.Point(10, 22)
        Me.lblProfilname.Name = "lblProfilname"
        Me.lblProfilname.Size = New System.Drawing.Size(77, 13)
        Me.lblProfilname.TabIndex = 4
        Me.lblProfilname.Text = "Profilname:"
        '
        'lblSQL
        '
        Me.lblSQL.AutoSize = True
        Me.lblSQL.Location = New System.Drawing.Point(10, 48)
        Me.lblSQL.Name = "lblSQL"
        Me.lblSQL.Size = New System.Drawing.Size(98, 13)
        Me.lblSQL.TabIndex = 5
        Me.lblSQL.Text = "SQL-Anweisung:"
        '
        'lblDays
        '
        Me.lblDays.AutoSize = True
        Me.lblDays.Location = New System.Drawing.Point(10, 136)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(119, 13)
        Me.lblDays.TabIndex = 6
        Me.lblDays.Text = "Intervall (Tage):"
        '
        'lblFormat
        '
        Me.lblFormat.AutoSize = True
        Me.lblFormat.Location = New System.Drawing.Point(230, 136)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.Size = New System.Drawing.Size(49, 13)
        Me.lblFormat.TabIndex = 7
        Me.lblFormat.Text = "Format:"
        '
        'lblPath
        '
        Me.lblPath.AutoSize = True
        Me.lblPath.Location = New System.Drawing.Point(10, 162)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(77, 13)
        Me.lblPath.TabIndex = 8
        Me.lblPath.Text = "Zielordner:"
        '
        'lblLastExport
        '
        Me.lblLastExport.AutoSize = True
        Me.lblLastExport.Location = New System.Drawing.Point(10, 188)
        Me.lblLastExport.Name = "lblLastExport"
        Me.lblLastExport.Size = New System.Drawing.Size(105, 13)
        Me.lblLastExport.TabIndex = 9
        Me.lblLastExport.Text = "Letzter Export:"
        '
        'lblEmailto
        '
        Me.lblEmailto.AutoSize = True
        Me.lblEmailto.Location = New System.Drawing.Point(10, 22)
        Me.lblEmailto.Name = "lblEmailto"
        Me.lblEmailto.Size = New System.Drawing.Size(70, 13)
        Me.lblEmailto.TabIndex = 10
        Me.lblEmailto.Text = "Empfänger:"
        '
        'lblEmailBetreff
        '
        Me.lblEmailBetreff.AutoSize = True
        Me.lblEmailBetreff.Location = New System.Drawing.Point(10, 48)
        Me.lblEmailBetreff.Name = "lblEmailBetreff"
        Me.lblEmailBetreff.Size = New System.Drawing.Size(56, 13)
        Me.lblEmailBetreff.TabIndex = 11
        Me.lblEmailBetreff.Text = "Betreff:"
        '
        'lblEmailBody
        '
        Me.lblEmailBody.AutoSize = True
        Me.lblEmailBody.Location = New System.Drawing.Point(10, 74)
        Me.lblEmailBody.Name = "lblEmailBody"
        Me.lblEmailBody.Size = New System.Drawing.Size(35, 13)
        Me.lblEmailBody.TabIndex = 12
        Me.lblEmailBody.Text = "Text:"
        '
        'lblEmailfrom
        '
        Me.lblEmailfrom.AutoSize = True
        Me.lblEmailfrom.Location = New System.Drawing.Point(10, 132)
        Me.lblEmailfrom.Name = "lblEmailfrom"
        Me.lblEmailfrom.Size = New System.Drawing.Size(119, 13)
        Me.lblEmailfrom.TabIndex = 13
        Me.lblEmailfrom.Text = "Absender-Adresse:"
        '
        'lblEmailAbsender
        '
        Me.lblEmailAbsender.AutoSize = True
        Me.lblEmailAbsender.Location = New System.Drawing.Point(320, 132)
        Me.lblEmailAbsender.Name = "lblEmailAbsender"
        Me.lblEmailAbsender.Size = New System.Drawing.Size(35, 13)
        Me.lblEmailAbsender.TabIndex = 14
        Me.lblEmailAbsender.Text = "Name:"
        '
        'lblEmailSMTP
        '
        Me.lblEmailSMTP.AutoSize = True
        Me.lblEmailSMTP.Location = New System.Drawing.Point(10, 158)
        Me.lblEmailSMTP.Name = "lblEmailSMTP"
        Me.lblEmailSMTP.Size = New System.Drawing.Size(84, 13)
        Me.lblEmailSMTP.TabIndex = 15
        Me.lblEmailSMTP.Text = "SMTP-Server:"
        '
        'lblEmailUser
        '
        Me.lblEmailUser.AutoSize = True
        Me.lblEmailUser.Location = New System.Drawing.Point(10, 184)
        Me.lblEmailUser.Name = "lblEmailUser"
        Me.lblEmailUser.Size = New System.Drawing.Size(63, 13)
        Me.lblEmailUser.TabIndex = 16
        Me.lblEmailUser.Text = "Benutzer:"
        '
        'lblEmailPW
        '
        Me.lblEmailPW.AutoSize = True
        Me.lblEmailPW.Location = New System.Drawing.Point(320, 184)
        Me.lblEmailPW.Name = "lblEmailPW"
        Me.lblEmailPW.Size = New System.Drawing.Size(63, 13)
        Me.lblEmailPW.TabIndex = 17
        Me.lblEmailPW.Text = "Passwort:"
        '
        'txtProfilname
        '
        Me.txtProfilname.Location = New System.Drawing.Point(130, 19)
        Me.txtProfilname.Name = "txtProfilname"
        Me.txtProfilname.Size = New System.Drawing.Size(400, 20)
        Me.txtProfilname.TabIndex = 18
        '
        'txtSQL
        '
        Me.txtSQL.Location = New System.Drawing.Point(130, 45)
        Me.txtSQL.Multiline = True
        Me.txtSQL.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSQL.Name = "txtSQL"
        Me.txtSQL.Size = New System.Drawing.Size(400, 80)
        Me.txtSQL.TabIndex = 19
        '
        'txtPath
        '
        Me.txtPath.Location = New System.Drawing.Point(130, 159)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(370, 20)
        Me.txtPath.TabIndex = 20
        '
        'txtLastExport
        '
        Me.txtLastExport.Location = New System.Drawing.Point(130, 185)
        Me.txtLastExport.ReadOnly = True
        Me.txtLastExport.Name = "txtLastExport"
        Me.txtLastExport.Size = New System.Drawing.Size(100, 20)
        Me.txtLastExport.TabIndex = 21
        '
        'txtEmailto
        '
        Me.txtEmailto.Location = New System.Drawing.Point(130, 19)
        Me.txtEmailto.Name = "txtEmailto"
        Me.txtEmailto.Size = New System.Drawing.Size(400, 20)
        Me.txtEmailto.TabIndex = 22
        '
        'txtEmailBetreff
        '
        Me.txtEmailBetreff.Location = New System.Drawing.Point(130, 45)
        Me.txtEmailBetreff.Name = "txtEmailBetreff"
        Me.txtEmailBetreff.Size = New System.Drawing.Size(400, 20)
        Me.txtEmailBetreff.TabIndex = 23
        '
        'txtEmailBody
        '
        Me.txtEmailBody.Location = New System.Drawing.Point(130, 71)
        Me.txtEmailBody.Multiline = True
        Me.txtEmailBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEmailBody.Name = "txtEmailBody"
        Me.txtEmailBody.Size = New System.Drawing.Size(400, 50)
        Me.txtEmailBody.TabIndex = 24
        '
        'txtEmailfrom
        '
        Me.txtEmailfrom.Location = New System.Drawing.Point(130, 129)
        Me.txtEmailfrom.Name = "txtEmailfrom"
        Me.txtEmailfrom.Size = New System.Drawing.Size(180, 20)
        Me.txtEmailfrom.TabIndex = 25
        '
        'txtEmailAbsender
        '
        Me.txtEmailAbsender.Location = New System.Drawing.Point(370, 129)
        Me.txtEmailAbsender.Name = "txtEmailAbsender"
        Me.txtEmailAbsender.Size = New System.Drawing.Size(160, 20)
        Me.txtEmailAbsender.TabIndex = 26
        '
        'txtEmailSMTP
        '
        Me.txtEmailSMTP.Location = New System.Drawing.Point(130, 155)
        Me.txtEmailSMTP.Name = "txtEmailSMTP"
        Me.txtEmailSMTP.Size = New System.Drawing.Size(180, 20)
        Me.txtEmailSMTP.TabIndex = 27
        '
        'txtEmailUser
        '
        Me.txtEmailUser.Location = New System.Drawing.Point(130, 181)
        Me.txtEmailUser.Name = "txtEmailUser"
        Me.txtEmailUser.Size = New System.Drawing.Size(180, 20)
        Me.txtEmailUser.TabIndex = 28
        '
        'txtEmailPW
        '
        Me.txtEmailPW.Location = New System.Drawing.Point(370, 181)
        Me.txtEmailPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtEmailPW.Name = "txtEmailPW"
        Me.txtEmailPW.Size = New System.Drawing.Size(160, 20)
        Me.txtEmailPW.TabIndex = 29
        '
        'nudDays
        '
        Me.nudDays.Location = New System.Drawing.Point(130, 133)
        Me.nudDays.Maximum = New Decimal(New Integer() {3650, 0, 0, 0})
        Me.nudDays.Name = "nudDays"
        Me.nudDays.Size = New System.Drawing.Size(80, 20)
        Me.nudDays.TabIndex = 30
        '
        'cmbFormat
        '
        Me.cmbFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFormat.FormattingEnabled = True
        Me.cmbFormat.Items.AddRange(New Object() {"CSV"})
        Me.cmbFormat.Location = New System.Drawing.Point(290, 132)
        Me.cmbFormat.Name = "cmbFormat"
        Me.cmbFormat.Size = New System.Drawing.Size(80, 21)
        Me.cmbFormat.TabIndex = 31
        '
        'btnPath
        '
        Me.btnPath.Location = New System.Drawing.Point(505, 158)
        Me.btnPath.Name = "btnPath"
        Me.btnPath.Size = New System.Drawing.Size(25, 22)
        Me.btnPath.TabIndex = 32
        Me.btnPath.Text = "..."
        Me.btnPath.UseVisualStyleBackColor = True
        '
        'chkEmail
        '
        Me.chkEmail.AutoSize = True
        Me.chkEmail.Location = New System.Drawing.Point(250, 187)
        Me.chkEmail.Name = "chkEmail"
        Me.chkEmail.Size = New System.Drawing.Size(223, 17)
        Me.chkEmail.TabIndex = 33
        Me.chkEmail.Text = "Ergebnis per E-Mail versenden"
        Me.chkEmail.UseVisualStyleBackColor = True
        '
        'chkEmailbest
        '
        Me.chkEmailbest.AutoSize = True
        Me.chkEmailbest.Location = New System.Drawing.Point(130, 210)
        Me.chkEmailbest.Name = "chkEmailbest"
        Me.chkEmailbest.Size = New System.Drawing.Size(146, 17)
        Me.chkEmailbest.TabIndex = 34
        Me.chkEmailbest.Text = "Versand bestätigen"
        Me.chkEmailbest.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Zielordner für die Exportdatei wählen"
        '
        'frmBGExportProfileigenschaften
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 520)
        Me.Controls.Add(Me.grpEmail)
        Me.Controls.Add(Me.grpProfil)
        Me.Controls.Add(Me.lstProfile)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmBGExportProfileigenschaften"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Profile Mail-Exporter"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.grpProfil.ResumeLayout(False)
        Me.grpProfil.PerformLayout()
        Me.grpEmail.ResumeLayout(False)
        Me.grpEmail.PerformLayout()
        CType(Me.nudDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSpeichern As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbLoeschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSQLTest As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSchliessen As System.Windows.Forms.ToolStripButton
    Friend WithEvents lstProfile As System.Windows.Forms.ListBox
    Friend WithEvents grpProfil As System.Windows.Forms.GroupBox
    Friend WithEvents grpEmail As System.Windows.Forms.GroupBox
    Friend WithEvents lblProfilname As System.Windows.Forms.Label
    Friend WithEvents lblSQL As System.Windows.Forms.Label
    Friend WithEvents lblDays As System.Windows.Forms.Label
    Friend WithEvents lblFormat As System.Windows.Forms.Label
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents lblLastExport As System.Windows.Forms.Label
    Friend WithEvents lblEmailto As System.Windows.Forms.Label
    Friend WithEvents lblEmailBetreff As System.Windows.Forms.Label
    Friend WithEvents lblEmailBody As System.Windows.Forms.Label
    Friend WithEvents lblEmailfrom As System.Windows.Forms.Label
    Friend WithEvents lblEmailAbsender As System.Windows.Forms.Label
    Friend WithEvents lblEmailSMTP As System.Windows.Forms.Label
    Friend WithEvents lblEmailUser As System.Windows.Forms.Label
    Friend WithEvents lblEmailPW As System.Windows.Forms.Label
    Friend WithEvents txtProfilname As System.Windows.Forms.TextBox
    Friend WithEvents txtSQL As System.Windows.Forms.TextBox
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents txtLastExport As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailto As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailBetreff As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailBody As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailfrom As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailAbsender As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailSMTP As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailUser As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailPW As System.Windows.Forms.TextBox
    Friend WithEvents nudDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbFormat As System.Windows.Forms.ComboBox
    Friend WithEvents btnPath As System.Windows.Forms.Button
    Friend WithEvents chkEmail As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmailbest As System.Windows.Forms.CheckBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
