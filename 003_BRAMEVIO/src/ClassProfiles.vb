''' <summary>
''' Keeps an in-memory list of export profiles in step with an XML settings file, where each profile
''' is a Profil element with attributes under Settings/Profile. Init sets the file path and calls
''' LoadFromXmlFile, which rebuilds the shared array from the file. Add and DeleteProfil change the
''' file and then patch the array to match. Each entry is a ClassBWProfilExport that keeps two
''' copies of every setting: the values last loaded or saved, and the values being edited. Its Save
''' writes the edited values back into the element found by the saved name, so Init must run before
''' any member that reads xmlConfigFile.
''' </summary>
Public Class ClassBWProfileExport
#Region "Membervariablen"
    ''' <summary>
    ''' Grows by one element per profile via ReDim Preserve. It is Nothing, not an empty array, when
    ''' no profile is loaded, which is why Count checks for Nothing before reading Length.
    ''' </summary>
    Private Shared _profiles() As ClassBWProfilExport
    ''' <summary>
    ''' Full path of the settings file, set by Init; the shared members and ClassBWProfilExport.Save
    ''' read it from here.
    ''' </summary>
    Public Shared xmlConfigFile As String
#End Region

#Region "Konstruktor"

#End Region

#Region "Methoden"
    Public Shared Sub Init()
        ' The file name comes from the application setting conFile_Reporting and is resolved
        ' against the executable's folder.
        xmlConfigFile = My.Application.Info.DirectoryPath & "\" & My.Settings.conFile_Reporting
        Call LoadFromXmlFile()
    End Sub

    ''' <summary>
    ''' Tests read and write access by loading the file and saving it back unchanged, returning True
    ''' when both succeed.
    ''' </summary>
    Public Shared Function IsXmlAccessable()
        Dim obj_XmlDoc As New Xml.XmlDocument
        Try
            obj_XmlDoc.Load(xmlConfigFile)
            obj_XmlDoc.Save(xmlConfigFile)

            Return True
        Catch ex As Exception
            ' Only a missing file is created empty; an existing one that cannot be read stays as it is.
            If System.IO.File.Exists(xmlConfigFile) Then Return False
            ' The skeleton contains the Settings/Profile path that LoadFromXmlFile and Add query,
            ' so a newly created file loads as zero profiles. Returns False if the file itself
            ' cannot be written.
            Try
                Dim xmlWriter As New System.IO.StreamWriter(xmlConfigFile) 'oeffnet die Datei xmlConfigFile
                xmlWriter.WriteLine("<?xml version=""1.0"" encoding=""ISO-8859-1"" standalone=""yes""?>") ' Kopfzeile Element-Editor
                xmlWriter.WriteLine("<Settings>") ' Kopfzeile Element-Editor
                xmlWriter.WriteLine("<Profile>")
                xmlWriter.WriteLine("</Profile>")
                xmlWriter.WriteLine("</Settings>")
                xmlWriter.Close()
                Return True
            Catch ex2 As Exception
                Return False
            End Try
        End Try
    End Function

    Public Shared Sub LoadFromXmlFile()
        'Bei jedem Ladevorgang werden alle Profile neu geladen.
        Dim intProfilid As Integer = 0
        ' Clearing first means an unset or empty path, or a file that fails IsXmlAccessable,
        ' leaves Count at 0 instead of keeping stale profiles.
        _profiles = Nothing

        If Not Object.Equals(xmlConfigFile, Nothing) Then

            If xmlConfigFile <> "" Then
                ' IsXmlAccessable may create the file, so a missing file yields an empty list
                ' rather than an error.
                If IsXmlAccessable() Then
                    Dim obj_XmlDoc As New Xml.XmlDocument, iCount As Integer
                    obj_XmlDoc.Load(xmlConfigFile)

                    iCount = obj_XmlDoc.SelectNodes("Settings/Profile/Profil").Count
                    If iCount > 0 Then

                        Dim xNodeList As Xml.XmlNodeList = obj_XmlDoc.SelectNodes("Settings/Profile/Profil")
                        For Each xNode As Xml.XmlNode In xNodeList
                            'Lese nur die Profile, die einen Profilnamen haben.
                            If Not xNode.Attributes("profilname") Is Nothing Then
                                ' The index counts only named profiles. For example, three Profil
                                ' elements of which the second lacks profilname give indices 0 and
                                ' 1 and a length of 2.
                                ReDim Preserve _profiles(intProfilid)
                                _profiles(intProfilid) = New ClassBWProfilExport
                                ' Every other attribute read here must exist on a named Profil
                                ' element; a missing one has no Attributes entry, and reading its
                                ' Value throws out of this method. The email attribute text
                                ' ("True" or "False") is converted implicitly to the Boolean
                                ' parameter.
                                _profiles(intProfilid) = New ClassBWProfilExport(xNode.Attributes("profilname").Value, xNode.Attributes("sqlanweisung").Value, xNode.Attributes("days").Value, xNode.Attributes("format").Value, xNode.Attributes("path").Value, xNode.Attributes("email").Value, xNode.Attributes("emailto").Value, xNode.Attributes("emailBetreff").Value, xNode.Attributes("emailBody").Value, xNode.Attributes("emailfrom").Value, xNode.Attributes("emailabsender").Value, xNode.Attributes("emailsmtp").Value, xNode.Attributes("emailuser").Value, xNode.Attributes("emailPW").Value, xNode.Attributes("emailbest").Value, xNode.Attributes("lastExport").Value)
                                intProfilid = intProfilid + 1
                            End If
                        Next xNode

                    End If
                End If
            End If
        End If
    End Sub

    Public Shared Sub Add(ByVal profilname As String, ByVal SQLAnweisung As String, ByVal days As String, ByVal Format As String, ByVal Path As String, ByVal email As Boolean, ByVal emailto As String, ByVal emailBetreff As String, ByVal emailBody As String, ByVal emailfrom As String, ByVal emailAbsender As String, ByVal emailsmtp As String, ByVal emailuser As String, ByVal emailPW As String, ByVal emailbest As String)
        Try
            ' A name already present in memory, compared with OriginalProfilname, is skipped
            ' silently, with no message and no file change.
            If Not Exists(profilname) Then
                Dim obj_XmlDoc As New Xml.XmlDocument
                If IsXmlAccessable() Then
                    obj_XmlDoc.Load(xmlConfigFile)

                    Try
                        ' Inserts the XML declaration before the first node. When the file already
                        ' starts with one, XmlDocument throws and the empty Catch ignores it, so
                        ' the header is not duplicated.
                        obj_XmlDoc.InsertBefore(obj_XmlDoc.CreateXmlDeclaration("1.0", "ISO-8859-1", "yes"), obj_XmlDoc.ChildNodes(0)) 'Header einfügen
                    Catch ex As Exception

                    End Try

                    ' Creates the Settings root and Profile container when the file lacks them, so
                    ' the later SelectSingleNode calls find a parent to append to.
                    If obj_XmlDoc.DocumentElement Is Nothing Then
                        obj_XmlDoc.AppendChild(obj_XmlDoc.CreateElement("Settings")) 'wenn eigene oberstes Element mit Namen setzen
                    End If
                    If obj_XmlDoc.SelectSingleNode("Settings/Profile") Is Nothing Then
                        obj_XmlDoc.SelectSingleNode("Settings").AppendChild(obj_XmlDoc.CreateElement("Profile")) 'Profilverwaltung
                    End If

                    Dim obj_XmlELEM As Xml.XmlElement = obj_XmlDoc.CreateElement("Profil")
                    obj_XmlELEM.SetAttribute("profilname", profilname)
                    obj_XmlELEM.SetAttribute("days", days)
                    obj_XmlELEM.SetAttribute("format", Format)
                    obj_XmlELEM.SetAttribute("path", Path)
                    ' SetAttribute takes a string, so the Boolean is stored as its text, e.g.
                    ' "True", which LoadFromXmlFile converts back.
                    obj_XmlELEM.SetAttribute("email", email)
                    obj_XmlELEM.SetAttribute("emailto", emailto)
                    obj_XmlELEM.SetAttribute("emailBetreff", emailBetreff)
                    obj_XmlELEM.SetAttribute("emailBody", emailBody)
                    obj_XmlELEM.SetAttribute("emailfrom", emailfrom)
                    obj_XmlELEM.SetAttribute("emailabsender", emailAbsender)
                    obj_XmlELEM.SetAttribute("emailsmtp", emailsmtp)
                    obj_XmlELEM.SetAttribute("emailuser", emailuser)
                    obj_XmlELEM.SetAttribute("emailPW", emailPW)
                    obj_XmlELEM.SetAttribute("emailbest", emailbest)
                    ' The file gets a fixed start value for lastExport, while the in-memory copy
                    ' built below gets an empty string; the two agree only after the next
                    ' LoadFromXmlFile.
                    obj_XmlELEM.SetAttribute("lastExport", "01.01.1990")
                    obj_XmlELEM.SetAttribute("sqlanweisung", SQLAnweisung)

                    obj_XmlDoc.SelectSingleNode("Settings/Profile").AppendChild(obj_XmlELEM)
                    obj_XmlDoc.Save(xmlConfigFile)

                    ' Count is the current length n, so ReDim to upper bound n gives length n+1,
                    ' and Count - 1 is then the new last slot. For example, 2 profiles become
                    ' indices 0 to 2 with the new one at 2; an empty list gives length 1 and index
                    ' 0. This runs only after the file was saved, so a failed save leaves the list
                    ' unchanged.
                    ReDim Preserve _profiles(Count)
                    _profiles(Count - 1) = New ClassBWProfilExport(profilname, SQLAnweisung, days, Format, Path, email, emailto, emailBetreff, emailBody, emailfrom, emailAbsender, emailsmtp, emailuser, emailPW, emailbest, "")
                    MsgBox("Das Profil '" & profilname & "' wurde erfolgreich angelegt!", MsgBoxStyle.Information, "Erfolgsmeldung:")
                End If
            End If
        Catch ex As Exception
            ' Any failure is shown to the user and not rethrown, so callers get no signal beyond
            ' the message box.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Anlegen eines Profils")
        End Try
    End Sub

    Public Shared Function DeleteProfil(ByVal profilname As String) As Boolean
        Dim boolDidDel As Boolean = False

        Try
            ' Presence is checked in memory by OriginalProfilname, while the file is searched by
            ' its profilname attribute.
            If Exists(profilname) Then
                Dim obj_XmlDoc As New Xml.XmlDocument
                If IsXmlAccessable() Then
                    obj_XmlDoc.Load(xmlConfigFile)
                    Dim xNode As Xml.XmlElement = Nothing
                    For Each profilNode As Xml.XmlElement In obj_XmlDoc.SelectNodes("Settings/Profile/Profil")
                        ' Takes the first element with exactly this attribute value; any later
                        ' element with the same name stays in the file.
                        If profilNode.GetAttribute("profilname") = profilname Then
                            xNode = profilNode
                            Exit For
                        End If
                    Next
                    'xNode einlesen und Knoten löschen
                    If Not xNode Is Nothing Then
                        xNode.ParentNode.RemoveChild(xNode)
                        obj_XmlDoc.Save(xmlConfigFile)
                    End If
                    'Testen, ob das Profil noch im Array steht
                    If Exists(profilname) Then
                        'Int. Array einlesen und neu setzen ohne das zu löschende Profil
                        Dim tmpProfile() As ClassBWProfilExport
                        ' Rebuilds the array without every entry whose OriginalProfilname matches,
                        ' keeping the order of the rest. Removing the only profile leaves
                        ' _profiles as Nothing, so Count returns 0. This also runs when no file
                        ' element matched, so True means the memory list changed, not necessarily
                        ' the file.
                        tmpProfile = _profiles
                        _profiles = Nothing
                        Dim intProfilid As Integer = 0
                        For Each Profil As ClassBWProfilExport In tmpProfile
                            'Falls Profilname nicht gleich dann einlesen.
                            If Profil.OriginalProfilname <> profilname Then
                                ReDim Preserve _profiles(intProfilid)
                                _profiles(intProfilid) = Profil
                                intProfilid = intProfilid + 1
                            End If
                        Next

                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Löschen eines Profils")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Linear search over OriginalProfilname, the name last loaded or saved, so an unsaved rename
    ''' in Profilname is not seen here. Count guards the loop because _profiles is Nothing when
    ''' empty.
    ''' </summary>
    Public Shared Function Exists(ByVal profilname As String)
        If Count > 0 Then
            For Each Prof As ClassBWProfilExport In _profiles
                If Prof.OriginalProfilname = profilname Then
                    Return True
                End If
            Next
        End If
        Return False
    End Function

    ''' <summary>
    ''' Matches the edited Profilname rather than OriginalProfilname. After an unsaved rename, a
    ''' profile is found here by its new name but by Exists only under its old one. Returns the
    ''' first match, or Nothing when none matches.
    ''' </summary>
    Public Shared Function getProfilByName(ByVal profilname As String) As ClassBWProfilExport
        If _profiles Is Nothing Then
            Return Nothing
        End If
        For Each prof As ClassBWProfilExport In _profiles
            If prof.Profilname = profilname Then
                Return prof
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Eigenschaften"
    ''' <summary>
    ''' Returns the shared array itself, so callers edit the same instances the list holds; it
    ''' returns Nothing when no profile is loaded.
    ''' </summary>
    Public Shared ReadOnly Property Profile() As ClassBWProfilExport()
        Get
            Return _profiles
        End Get
    End Property

    Public Shared ReadOnly Property Count() As Integer
        Get
            If Not _profiles Is Nothing Then
                Return _profiles.Length
            Else
                Return 0
            End If
        End Get
    End Property
#End Region


End Class

''' <summary>
''' Holds one profile's settings twice. The original fields mirror the file's last known state and
''' identify the XML element, while the plain fields hold edits. Setters of edited values clear
''' _saved; Save copies edits to the originals and the file, and SetBackToOriginal copies the other
''' way.
''' </summary>
Public Class ClassBWProfilExport

#Region "Membervariablen"
    Private _originalProfilname As String
    Private _originalSQLAnweisung As String
    Private _originaldays As String
    Private _originalFormat As String
    Private _originalPath As String
    Private _originalEmail As Boolean
    Private _originalEmailto As String
    Private _originalEmailAbsender As String
    Private _originalEmailBetreff As String
    Private _originalEmailBody As String
    Private _originalemailfrom As String
    Private _originalemailsmtp As String
    Private _originalemailuser As String
    Private _originalemailPW As String
    Private _originalemailbest As String
    Private _originallastExport As String


    Private _profilname As String
    Private _SQLAnweisung As String
    Private _days As String
    Private _Format As String
    Private _Path As String
    Private _Email As Boolean
    Private _Emailto As String
    Private _EmailBetreff As String
    Private _EmailBody As String
    Private _emailfrom As String
    Private _EmailAbsender As String
    Private _emailsmtp As String
    Private _emailuser As String
    Private _emailPW As String
    Private _emailbest As String
    ''' <summary>
    ''' Public field; assigning it directly skips setChanged, unlike the lastExport property.
    ''' </summary>
    Public _lastExport As String

    ''' <summary>
    ''' Becomes False after any edited-value setter or setChanged. Becomes True after the value
    ''' constructor, a successful Save or setSaved. Save writes only while it is False.
    ''' </summary>
    Private _saved As Boolean
#End Region

#Region "Konstruktor"
    ''' <summary>
    ''' Fuer alle Profile, die in der xml-Datei hinterlegt sind.
    ''' </summary>
    ''' <param name="profilname"></param>
    ''' <param name="SQLAnweisung"></param>
    ''' <param name="days"></param>
    ''' <param name="Format"></param>
    ''' <param name="Pfad"></param>
    Public Sub New(ByVal profilname As String, ByVal SQLAnweisung As String, ByVal days As String, ByVal Format As String, ByVal Pfad As String, ByVal email As Boolean, ByVal emailto As String, ByVal emailBetreff As String, ByVal emailBody As String, ByVal emailfrom As String, ByVal emailAbsender As String, ByVal emailsmtp As String, ByVal emailuser As String, ByVal emailPW As String, ByVal emailbest As String, ByVal lastExport As String)

        ' Both copies start equal and _saved is True, so a freshly loaded profile reports no
        ' changes and Save does nothing until a setter runs.
        _originalProfilname = profilname
        _originalSQLAnweisung = SQLAnweisung
        _originaldays = days
        _originalFormat = Format
        _originalPath = Pfad
        _originalEmail = email
        _originalEmailto = emailto
        _originalEmailBetreff = emailBetreff
        _originalEmailBody = emailBody
        _originalemailfrom = emailfrom
        _originalEmailAbsender = emailAbsender
        _originalemailsmtp = emailsmtp
        _originalemailuser = emailuser
        _originalemailPW = emailPW
        _originalemailbest = emailbest
        _originallastExport = lastExport

        _profilname = profilname
        _SQLAnweisung = SQLAnweisung
        _days = days
        _Format = Format
        _Path = Pfad
        _Email = email
        _Emailto = emailto
        _EmailBetreff = emailBetreff
        _EmailBody = emailBody
        _emailfrom = emailfrom
        _EmailAbsender = emailAbsender
        _emailsmtp = emailsmtp
        _emailuser = emailuser
        _emailPW = emailPW
        _emailbest = emailbest
        _lastExport = lastExport
        _saved = True

    End Sub
    ''' <summary>
    ''' Parameterloser Konstruktor.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
    End Sub

#End Region

#Region "Methoden"
    ''' <summary>
    ''' Returns False without writing when IsSaved is True, so a call after setSaved or after an
    ''' earlier successful Save does nothing. Otherwise it locates the element by
    ''' _originalProfilname, which lets a rename be written to the element that still carries the
    ''' old name.
    ''' </summary>
    Public Function Save(ByVal mitMeldung As Boolean)
        Try
            If Not IsSaved Then
                ' And evaluates both sides; both names must be set, which holds for instances
                ' built by the value constructor but not by the parameterless one.
                If Not _profilname Is Nothing And Not _originalProfilname Is Nothing Then
                    Dim xmlDocument As New Xml.XmlDocument
                    xmlDocument.Load(ClassBWProfileExport.xmlConfigFile)
                    Dim xmlElement As Xml.XmlElement = Nothing
                    ' The leading // matches Profil elements under a Settings element anywhere in
                    ' the document, whereas the shared class queries from the root only.
                    For Each profilNode As Xml.XmlElement In xmlDocument.SelectNodes("//Settings/Profile/Profil")
                        If profilNode.GetAttribute("profilname") = _originalProfilname Then
                            xmlElement = profilNode
                            Exit For
                        End If
                    Next
                    If xmlElement Is Nothing Then
                        Return False
                    End If

                    ' The originals are updated before the attributes are written and saved. If a
                    ' later step throws, HasChanges already reports no changes while IsSaved stays
                    ' False. Because the shared list holds this same instance, Exists sees a new
                    ' name at once.
                    _originalProfilname = _profilname
                    _originalSQLAnweisung = _SQLAnweisung
                    _originaldays = _days
                    _originalemailbest = _emailbest
                    _originalFormat = _Format
                    _originalPath = _Path
                    _originalEmail = _Email
                    _originalEmailto = _Emailto
                    _originalEmailBetreff = _EmailBetreff
                    _originalEmailBody = _EmailBody
                    _originalemailfrom = _emailfrom
                    _originalEmailAbsender = _EmailAbsender
                    _originalemailsmtp = _emailsmtp
                    _originalemailuser = _emailuser
                    _originalemailPW = _emailPW
                    _originallastExport = _lastExport

                    ' Each attribute must already exist on the element; a missing one has no
                    ' Attributes entry, its Value access throws, and the Catch below reports the
                    ' error. The email Boolean is written as its text.
                    xmlElement.Attributes("profilname").Value = _profilname
                    xmlElement.Attributes("sqlanweisung").Value = _SQLAnweisung
                    xmlElement.Attributes("days").Value = _days
                    xmlElement.Attributes("format").Value = _Format
                    xmlElement.Attributes("path").Value = _Path
                    xmlElement.Attributes("email").Value = _Email
                    xmlElement.Attributes("emailto").Value = _Emailto
                    xmlElement.Attributes("emailBetreff").Value = _EmailBetreff
                    xmlElement.Attributes("emailBody").Value = _EmailBody
                    xmlElement.Attributes("emailfrom").Value = _emailfrom
                    xmlElement.Attributes("emailabsender").Value = _EmailAbsender
                    xmlElement.Attributes("emailsmtp").Value = _emailsmtp
                    xmlElement.Attributes("emailuser").Value = _emailuser
                    xmlElement.Attributes("emailPW").Value = _emailPW
                    xmlElement.Attributes("emailbest").Value = _emailbest
                    xmlElement.Attributes("lastExport").Value = _lastExport

                    xmlDocument.Save(ClassBWProfileExport.xmlConfigFile)

                    _saved = True
                    If mitMeldung Then
                        MsgBox("Das Profil '" & _originalProfilname & "' wurde erfolgreich gespeichert.", MsgBoxStyle.Information, "Profil gespeichert")
                    End If
                    Return True
                Else
                    If mitMeldung Then
                        MsgBox("Es wurde kein Profilname für das Profil definiert.", MsgBoxStyle.Information, "Profil konnte nicht gespeichert werden")
                    End If
                    Return False
                End If
            Else
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Speichern eines Profils")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Discards edits by copying every original back. _saved is left alone, so after a revert
    ''' IsSaved can still be False and a later Save rewrites the same values.
    ''' </summary>
    Public Sub SetBackToOriginal()
        _profilname = _originalProfilname
        _SQLAnweisung = _originalSQLAnweisung
        _days = _originaldays
        _Format = _originalFormat
        _Path = _originalPath
        _Email = _originalEmail
        _Emailto = _originalEmailto
        _EmailBetreff = _originalEmailBetreff
        _EmailBody = _originalEmailBody
        _emailfrom = _originalemailfrom
        _EmailAbsender = _originalEmailAbsender
        _emailsmtp = _originalemailsmtp
        _emailuser = _originalemailuser
        _emailPW = _originalemailPW
        _emailbest = _originalemailbest
        _lastExport = _originallastExport

        _originalProfilname = _profilname
    End Sub

    Public Sub setChanged()
        _saved = False
    End Sub

    ''' <summary>
    ''' Marks the profile as saved without writing the file, so a following Save returns False.
    ''' </summary>
    Public Sub setSaved()
        _saved = True
    End Sub


#End Region

#Region "Eigenschaften"
    Public ReadOnly Property HasChanges() As Boolean
        Get
            ' Compares every edited field with its original. VB string comparison treats Nothing
            ' as empty, so an instance from the parameterless constructor reports no changes. The
            ' result is independent of IsSaved: setting a value back to its original makes
            ' HasChanges False while IsSaved stays False.
            If _profilname = _originalProfilname And _days = _originaldays And _Format = _originalFormat And _Path = _originalPath And _SQLAnweisung = _originalSQLAnweisung And _Email = _originalEmail And _EmailAbsender = _originalEmailAbsender And _Emailto = _originalEmailto And _EmailBetreff = _originalEmailBetreff And _EmailBody = _originalEmailBody And _emailfrom = _originalemailfrom And _emailsmtp = _originalemailsmtp And _emailuser = _originalemailuser And _emailPW = _originalemailPW And _emailbest = _originalemailbest And _lastExport = _originallastExport Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

    Public ReadOnly Property IsSaved() As Boolean
        Get
            Return _saved
        End Get
    End Property


    'Originalvalues
    Public Property OriginalProfilname() As String
        Get
            Return _originalProfilname
        End Get
        Set(ByVal value As String)
            ' Original setters change only the reference copy and leave _saved alone; assigning
            ' OriginalProfilname changes which XML element Save updates and the name Exists
            ' matches.
            _originalProfilname = value
        End Set
    End Property
    Public Property Profilname() As String
        Get
            Return _profilname
        End Get
        Set(ByVal value As String)
            ' Renaming changes only the edited name; Exists, DeleteProfil and the XML lookup in
            ' Save keep using the original until Save succeeds.
            _profilname = value
            setChanged()
        End Set
    End Property


    'originalvSQLAnweisung
    Public Property OriginalvSQL_Anweisung() As String
        Get
            Return _originalSQLAnweisung
        End Get
        Set(ByVal value As String)
            _originalSQLAnweisung = value
        End Set
    End Property
    Public Property vSQL_Anweisung() As String
        Get
            Return _SQLAnweisung
        End Get
        Set(ByVal value As String)
            _SQLAnweisung = value
            setChanged()
        End Set
    End Property
    'Originaldays
    Public Property originaldays() As String
        Get
            Return _originaldays
        End Get
        Set(ByVal value As String)
            _originaldays = value
        End Set
    End Property

    Public Property Days() As String
        Get
            Return _days
        End Get
        Set(ByVal value As String)
            _days = value
            setChanged()
        End Set
    End Property


    'originalFormat
    Public Property originalFormat() As String
        Get
            Return _originalFormat
        End Get
        Set(ByVal value As String)
            _originalFormat = value
        End Set
    End Property
    Public Property Format() As String
        Get
            Return _Format
        End Get
        Set(ByVal value As String)
            _Format = value
            setChanged()
        End Set
    End Property

    'originalpath
    Public Property originalpath() As String
        Get
            Return _originalPath
        End Get
        Set(ByVal value As String)
            _originalPath = value
        End Set
    End Property
    Public Property Path() As String
        Get
            Return _Path
        End Get
        Set(ByVal value As String)
            _Path = value
            setChanged()
        End Set
    End Property

    'originalEmail
    Public Property originalEmail() As String
        Get
            ' The field is Boolean behind a String property, so the getter returns "True" or
            ' "False", and the setter converts text implicitly; a value such as "abc" throws
            ' InvalidCastException.
            Return _originalEmail
        End Get
        Set(ByVal value As String)
            _originalEmail = value
        End Set
    End Property
    Public Property Email() As String
        Get
            Return _Email
        End Get
        Set(ByVal value As String)
            ' Same implicit String-to-Boolean conversion as originalEmail, plus setChanged.
            _Email = value
            setChanged()
        End Set
    End Property

    'OriginalEmailabsender
    Public Property originalEmailabsender() As String
        Get
            Return _originalEmailAbsender
        End Get
        Set(ByVal value As String)
            _originalEmailAbsender = value
        End Set
    End Property
    Public Property EmailAbsender() As String
        Get
            Return _EmailAbsender
        End Get
        Set(ByVal value As String)
            _EmailAbsender = value
            setChanged()
        End Set
    End Property


    'originalEmailto
    Public Property originalEmailto() As String
        Get
            Return _originalEmailto
        End Get
        Set(ByVal value As String)
            _originalEmailto = value
        End Set
    End Property
    Public Property Emailto() As String
        Get
            Return _Emailto
        End Get
        Set(ByVal value As String)
            _Emailto = value
            setChanged()
        End Set
    End Property
    'originalEmailBetreff
    Public Property originalEmailBetreff() As String
        Get
            Return _originalEmailBetreff
        End Get
        Set(ByVal value As String)
            _originalEmailBetreff = value
        End Set
    End Property
    Public Property EmailBetreff() As String
        Get
            Return _EmailBetreff
        End Get
        Set(ByVal value As String)
            _EmailBetreff = value
            setChanged()
        End Set
    End Property
    'originalEmailBody
    Public Property originalEmailBody() As String
        Get
            Return _originalEmailBody
        End Get
        Set(ByVal value As String)
            _originalEmailBody = value
        End Set
    End Property
    Public Property EmailBody() As String
        Get
            Return _EmailBody
        End Get
        Set(ByVal value As String)
            _EmailBody = value
            setChanged()
        End Set
    End Property

    'Emailfrom
    Public Property originalEmailfrom() As String
        Get
            Return _originalemailfrom
        End Get
        Set(ByVal value As String)
            _originalemailfrom = value
        End Set
    End Property
    Public Property Emailfrom() As String
        Get
            Return _emailfrom
        End Get
        Set(ByVal value As String)
            _emailfrom = value
            setChanged()
        End Set
    End Property
    'originalEmailsmtp
    Public Property originalEmailSMTP() As String
        Get
            Return _originalemailsmtp
        End Get
        Set(ByVal value As String)
            _originalemailsmtp = value
        End Set
    End Property
    Public Property EmailSMTP() As String
        Get
            Return _emailsmtp
        End Get
        Set(ByVal value As String)
            _emailsmtp = value
            setChanged()
        End Set
    End Property
    'originalEmailuser
    Public Property originalEmailUser() As String
        Get
            Return _originalemailuser
        End Get
        Set(ByVal value As String)
            _originalemailuser = value
        End Set
    End Property
    Public Property EmailUser() As String
        Get
            Return _emailuser
        End Get
        Set(ByVal value As String)
            _emailuser = value
            setChanged()
        End Set
    End Property
    'originalEmailPW
    Public Property originalEmailPW() As String
        Get
            Return _originalemailPW
        End Get
        Set(ByVal value As String)
            _originalemailPW = value
        End Set
    End Property
    Public Property EmailPW() As String
        Get
            Return _emailPW
        End Get
        Set(ByVal value As String)
            _emailPW = value
            setChanged()
        End Set
    End Property
    'Originalemailbest
    Public Property originalEmailBest() As String
        Get
            Return _originalemailbest
        End Get
        Set(ByVal value As String)
            _originalemailbest = value
        End Set
    End Property
    Public Property emailbest() As String
        Get
            Return _emailbest
        End Get
        Set(ByVal value As String)
            _emailbest = value
            setChanged()
        End Set
    End Property

    'LastExport
    Public Property lastExport() As String
        Get
            Return _lastExport
        End Get
        Set(ByVal value As String)
            ' Updating the export time through this property marks the profile unsaved, so the new
            ' value reaches the file only when Save runs.
            _lastExport = value
            setChanged()
        End Set
    End Property

#End Region

End Class
