Imports System.IO

''' <summary>Export-profile store of ClassProfiles.vb (ClassBWProfileExport).</summary>
<Collection("UI")>
Public Class ProfileStoreTests

    <Fact>
    Public Sub Profile_added_is_saved_loaded_found_and_deleted()
        ' Init runs before xmlConfigFile is read, so the path checked below is the one the store
        ' writes.
        ClassBWProfileExport.Init()
        Dim xmlFile = ClassBWProfileExport.xmlConfigFile
        Dim name = "Test_" & Uid()

        Using MessageBoxes.Answer(DialogResult.OK)
            ClassBWProfileExport.Add(name, "SELECT 1", "7", "CSV", "/tmp", True, "a@b.test", "Betreff", "Text", "von@b.test", "Absender", "127.0.0.1", "user", "pw", "0")
        End Using
        Assert.Contains("Das Profil '" & name & "' wurde erfolgreich angelegt!", MessageBoxes.Texts)
        ' The doubled quotes are VB's escape for one quote, so this finds the attribute
        ' profilname="…" in the file.
        Assert.Contains("profilname=""" & name & """", File.ReadAllText(xmlFile))

        ClassBWProfileExport.LoadFromXmlFile()
        Dim profil = ClassBWProfileExport.getProfilByName(name)
        Assert.NotNull(profil)
        Assert.Equal("SELECT 1", profil.vSQL_Anweisung)
        Assert.Equal("7", profil.Days)
        ' Days keeps the text "7" passed to Add, and lastExport reads "01.01.1990" after the
        ' reload although no date is passed to Add.
        Assert.Equal("01.01.1990", profil.lastExport)
        Assert.True(ClassBWProfileExport.Exists(name))

        ' a saved edit becomes the profile's original values
        profil.Format = "XLS" : profil.Path = "/var/tmp"
        Assert.True(profil.Save(False))
        Assert.False(profil.HasChanges)
        ' SetBackToOriginal is the probe: had Save left the old originals in place, Format and
        ' Path would return to CSV and /tmp.
        profil.SetBackToOriginal()
        Assert.Equal("XLS", profil.Format) : Assert.Equal("/var/tmp", profil.Path)

        Assert.True(ClassBWProfileExport.DeleteProfil(name))
        Assert.False(ClassBWProfileExport.Exists(name))
        Assert.DoesNotContain(name, File.ReadAllText(xmlFile))
        ' A second delete of the same name finds nothing and returns False.
        Assert.False(ClassBWProfileExport.DeleteProfil(name))
    End Sub

    <Fact>
    Public Sub Missing_store_is_created_empty_and_an_unreadable_one_is_kept()
        ClassBWProfileExport.Init()
        Dim xmlFile = ClassBWProfileExport.xmlConfigFile
        File.Delete(xmlFile)
        ' Loading with no file present creates one containing <Profile>.
        ClassBWProfileExport.LoadFromXmlFile()
        Assert.Contains("<Profile>", File.ReadAllText(xmlFile))

        File.WriteAllText(xmlFile, "kein xml")
        ClassBWProfileExport.LoadFromXmlFile()
        ' Unreadable content loads as zero profiles and the file is left byte for byte, so nothing
        ' is overwritten.
        Assert.Equal(0, ClassBWProfileExport.Count)
        Assert.Equal("kein xml", File.ReadAllText(xmlFile))
        ' Removed so the junk text does not reach later tests.
        File.Delete(xmlFile)
    End Sub
End Class
