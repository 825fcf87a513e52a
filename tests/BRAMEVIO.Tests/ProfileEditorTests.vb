Imports System.IO

''' <summary>Profile editor of the mail exporter (frmBGExportProfileigenschaften) and its SQL test window.</summary>
<Collection("UI")>
Public Class ProfileEditorTests

    ''' <summary>
    ''' Goes through the form's shared Instance property instead of New, so each reopening after
    ''' Close depends on that property handing out a working window.
    ''' </summary>
    Private Shared Function Oeffnen() As frmBGExportProfileigenschaften
        Dim frm = frmBGExportProfileigenschaften.Instance
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub Profile_added_in_the_editor_is_listed_after_reopening_saved_and_deleted()
        ' Uid keeps the name unique, so the Contains and DoesNotContain checks on the list and the
        ' store file match only this run's profile.
        Dim name = "Editor_" & Uid()
        Dim frm = Oeffnen()
        frm.tsbNeu.PerformClick()
        frm.txtProfilname.Text = name
        frm.txtSQL.Text = "SELECT 1"
        frm.nudDays.Value = 7
        frm.txtPath.Text = Path.GetTempPath()
        frm.chkEmail.Checked = True
        frm.txtEmailto.Text = "an@example.test"
        ' The answer covers only this save click; a new name reports "angelegt", while the second
        ' save below of the same profile reports "gespeichert".
        Using MessageBoxes.Answer(DialogResult.OK)
            frm.tsbSpeichern.PerformClick()
        End Using
        Assert.Contains("Das Profil '" & name & "' wurde erfolgreich angelegt!", MessageBoxes.Texts)
        frm.Close()

        ' A new window reads the store again from its file.
        frm = Oeffnen()
        Assert.Contains(name, frm.lstProfile.Items.Cast(Of String))
        ' Selecting the name loads that profile back into the fields; nudDays is Decimal, so the 7
        ' typed in compares as 7D.
        frm.lstProfile.SelectedItem = name
        Assert.Equal("SELECT 1", frm.txtSQL.Text)
        Assert.Equal(7D, frm.nudDays.Value)
        Assert.True(frm.chkEmail.Checked)
        Assert.Equal("an@example.test", frm.txtEmailto.Text)

        ' Saved while the working directory is not the program's folder, as scripts/start.sh runs it.
        frm.nudDays.Value = 3
        Dim cwd = Environment.CurrentDirectory
        ' Restored in Finally so a failing click cannot leave later tests running from the temp
        ' folder.
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Using MessageBoxes.Answer(DialogResult.OK)
                frm.tsbSpeichern.PerformClick()
            End Using
        Finally
            Environment.CurrentDirectory = cwd
        End Try
        Assert.Contains("Das Profil '" & name & "' wurde erfolgreich gespeichert.", MessageBoxes.Texts)
        ' Reloading before the lookup makes the check read the file, not the profile in memory;
        ' the 3 set on nudDays comes back as the string "3".
        ClassBWProfileExport.LoadFromXmlFile()
        Assert.Equal("3", ClassBWProfileExport.getProfilByName(name).Days)

        Using MessageBoxes.Answer(DialogResult.Yes)
            frm.tsbLoeschen.PerformClick()
        End Using
        Assert.Contains("Soll das Profil '" & name & "' gelöscht werden?", MessageBoxes.Texts)
        Assert.DoesNotContain(name, frm.lstProfile.Items.Cast(Of String))
        ' Checked in the raw store file, so the delete must reach disk and not only the list.
        Assert.DoesNotContain(name, File.ReadAllText(ClassBWProfileExport.xmlConfigFile))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Profile_without_name_is_not_saved()
        Dim frm = Oeffnen()
        frm.tsbNeu.PerformClick()
        ' Counted after tsbNeu, so only the refused save is measured.
        Dim vorher = ClassBWProfileExport.Count
        Using MessageBoxes.Answer(DialogResult.OK)
            frm.tsbSpeichern.PerformClick()
        End Using
        Assert.Contains("Es wurde kein Profilname für das Profil definiert.", MessageBoxes.Texts)
        Assert.Equal(vorher, ClassBWProfileExport.Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub SQL_test_shows_the_rows_of_the_profiles_SQL()
        ' Set before the form opens so the SQL test runs against the test database.
        Global.BRAMEVIO.My.MySettings.Default.ConfigConnectionString = TestDb.ConnectionString
        Dim frm = Oeffnen()
        ' Two rows with known values: the window must count 2 and show "zwei" in the Wert cell of
        ' row index 1.
        frm.txtSQL.Text = "SELECT 1 AS Nr, 'eins' AS Wert UNION ALL SELECT 2, 'zwei'"
        Using MessageBoxes.Answer(DialogResult.OK)
            frm.tsbSQLTest.PerformClick()
        End Using
        Assert.Empty(MessageBoxes.Texts)
        ' Single fails if no SQL test window or more than one is open, which is why the Finally
        ' below closes it for the next test.
        Dim test = Application.OpenForms.OfType(Of frmSQLTest)().Single()
        Try
            Assert.Equal(2, test.BindingSource1.Count)
            Assert.Equal("zwei", CStr(test.DataGridView1.Rows(1).Cells("Wert").Value))
        Finally
            test.Close()
            frm.Close()
        End Try
    End Sub
End Class
