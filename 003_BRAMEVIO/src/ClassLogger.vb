''' <summary>
''' Writes timestamped text lines to a daily UTF-8 log file held in shared state. Init fixes the
''' folder, prefix and file name and creates the file. Each Add overload then opens a StreamWriter
''' in append mode, writes one line and closes it, so no handle stays open between entries. Until a
''' folder is set, OpenFile fails and Add writes nothing. Errors never propagate to the caller. They
''' end in ShowErrorMessage, and the shared writer is reset.
''' </summary>
Public Class ClassLogger

    ''' <summary>
    ''' Nothing until SetSpeicherort runs. OpenFile treats Nothing or an empty value as "not
    ''' initialised".
    ''' </summary>
    Private Shared DateiSpeicherort As String = Nothing
    Private Shared DateiPrefix As String = ""
    Private Shared Datei As String = Nothing
    Private Shared Dateiname As String = ""
    ''' <summary>
    ''' Holds a writer only between OpenFile and CloseFile within one call, and is Nothing
    ''' otherwise.
    ''' </summary>
    Private Shared StreamWriter As System.IO.StreamWriter = Nothing
    Private Shared _Helper As New ClassHelper
    Private Shared HasInformedAboutError As Boolean = False

    ''' <summary>
    ''' An empty prefix leaves any earlier prefix in place instead of clearing it.
    ''' </summary>
    Public Shared Sub Init(ByVal speicherort As String, Optional ByVal prefix As String = "", Optional ByVal appendFile As Boolean = True)
        SetSpeicherort(speicherort)
        If Not (prefix = "") Then
            SetPrefix(prefix)
        End If

        ' Example: speicherort "D" and prefix "P_" give D\P_ followed by the current date as
        ' yyyy_MM_dd and ".txt". The name is computed only here, so entries keep going to this
        ' file after the date changes, until Init runs again.
        Dateiname = DateiSpeicherort & "\" & DateiPrefix & Date.Now.ToString("yyyy_MM_dd") & ".txt"

        If Not _Helper.FileExists(DateiSpeicherort & "\" & DateiPrefix & Date.Now.ToString("yyyy_MM_dd") & ".txt") Then
            My.Computer.FileSystem.WriteAllText(Dateiname, String.Empty, False) ' Wenn Datei nicht existiert, anlegen.
        End If

        If Not appendFile Then ' Wenn die Protokolldatei überschrieben werden soll
        End If

        CheckIsLogWritable()
    End Sub

    Public Shared Sub SetSpeicherort(ByVal speicherort As String)
        Dim vDirInfo As New System.IO.DirectoryInfo(My.Application.Info.DirectoryPath & "\Log")
        ' An empty argument selects a Log folder beside the executable and creates it if missing.
        ' Any other path is stored as given, without checking or creating it.
        If speicherort = "" Then
            If Not vDirInfo.Exists Then
                IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Log")
            End If
            DateiSpeicherort = My.Application.Info.DirectoryPath & "\Log\"
        Else
            DateiSpeicherort = speicherort
        End If
    End Sub

    Public Shared Sub SetPrefix(ByVal prefix As String)
        DateiPrefix = prefix
    End Sub

    ' Normale Meldung in Datei schreiben
    Public Shared Sub Add(ByVal information As String, Optional ByVal mit_prefix As Boolean = True)
        If OpenFile() Then
            Try
                ' With mit_prefix, the line starts with "Nachricht" and the current time. Without
                ' it, the text is written unchanged.
                If mit_prefix = True Then
                    StreamWriter.WriteLine("Nachricht (" & DateTime.Now & "): " & information)
                Else
                    StreamWriter.WriteLine(information)
                End If
                CloseFile()
            Catch ex As Exception
                ShowErrorMessage()
                ' Runs after a failed write so the broken writer is dropped and the next Add opens
                ' a fresh one.
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    ' Exception mit benutzerdefinierter Beschreibung schreiben
    Public Shared Sub Add(ByVal ClassFunction As String, ByVal information As String)
        If OpenFile() Then
            Try
                StreamWriter.WriteLine("Exception (" & DateTime.Now & "): " & ClassFunction & " => " & information)
                CloseFile()
            Catch ex As Exception
                ShowErrorMessage()
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    ' Normale Exception schreiben
    Public Shared Sub Add(ByVal ex As Exception)
        If OpenFile() Then
            Try
                ' Only Message and Source are recorded. The stack trace and inner exceptions are
                ' not written.
                StreamWriter.WriteLine("Exception (" & DateTime.Now & "): " & ex.Message & " [" & ex.Source & "]")
                CloseFile()
            Catch ex2 As Exception
                ShowErrorMessage()
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    ' Exception mit Klassenbezug schreiben
    Public Shared Sub Add(ByVal ClassFunction As String, ByVal ex As Exception)
        If OpenFile() Then
            Try
                StreamWriter.WriteLine("Exception (" & DateTime.Now & "): " & ex.Message & " [" & ex.Source & "] => " & ClassFunction)
                CloseFile()
            Catch ex2 As Exception
                ShowErrorMessage()
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    ' Exception mit benutzerdefinierter Beschreibung
    Public Shared Sub Add(ByVal ClassFunction As String, ByVal information As String, ByVal ex As Exception)
        If OpenFile() Then
            Try
                StreamWriter.WriteLine("Exception (" & DateTime.Now & "): " & ex.Message & " [" & ex.Source & "] => " & ClassFunction & " => " & information)
                CloseFile()
            Catch ex2 As Exception
                ShowErrorMessage()
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only if a writer exists afterwards. With no folder set it creates nothing and
    ''' returns False, and any IO exception also becomes False.
    ''' </summary>
    Private Shared Function OpenFile()
        Try
            If Not DateiSpeicherort = Nothing Then
                Dim CurrentLogFilename As String = Dateiname
                ' Appending empty text creates a missing file and leaves an existing one
                ' untouched.
                My.Computer.FileSystem.WriteAllText(CurrentLogFilename, String.Empty, True) ' Wenn Datei nicht existiert, anlegen.
                StreamWriter = New System.IO.StreamWriter(CurrentLogFilename, True, System.Text.Encoding.UTF8)
            End If
            If StreamWriter IsNot Nothing Then
                Return True
            Else
                Return False
            End If
        Catch exx As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds the name from the given folder, prefix and today's date instead of using Dateiname.
    ''' Its parameters shadow the shared fields of the same names.
    ''' </summary>
    Private Shared Function OpenFile(ByVal DateiSpeicherort As String, ByVal DateiPrefix As String)
        Try
            If Not DateiSpeicherort = Nothing Then
                Dim CurrentLogFilename As String = DateiSpeicherort & "\" & DateiPrefix & Date.Now.ToString("yyyy_MM_dd") & ".txt"
                My.Computer.FileSystem.WriteAllText(CurrentLogFilename, String.Empty, True) ' Wenn Datei nicht existiert, anlegen.
                StreamWriter = New System.IO.StreamWriter(CurrentLogFilename, True, System.Text.Encoding.UTF8)
            End If
            If StreamWriter IsNot Nothing Then
                Return True
            Else
                Return False
            End If
        Catch exx As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Ignores any exception from Close and always clears StreamWriter in Finally.
    ''' </summary>
    Private Shared Sub CloseFileQuietly()
        Try
            CloseFile()
        Catch
        Finally
            StreamWriter = Nothing
        End Try
    End Sub

    Private Shared Sub CloseFile()
        If StreamWriter IsNot Nothing Then
            StreamWriter.Close()
            StreamWriter = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Returns True if the current log file can be opened and closed, otherwise False. It writes no
    ''' text.
    ''' </summary>
    Public Shared Function CheckIsLogWritable()
        If OpenFile() Then
            Try
                CloseFile()
            Catch ex As Exception
                ShowErrorMessage()
                Return False
            End Try
        Else
            ShowErrorMessage()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Tests another folder and prefix without storing them, but it uses the same shared
    ''' StreamWriter.
    ''' </summary>
    Public Shared Function CheckIsLogWritable(ByVal vDateiSpeicherort As String, ByVal vDateiPrefix As String)
        If OpenFile(vDateiSpeicherort, vDateiPrefix) Then
            Try
                CloseFile()
            Catch ex As Exception
                ShowErrorMessage()
                Return False
            End Try
        Else
            ShowErrorMessage()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Only sets HasInformedAboutError to True. Repeated calls change nothing further.
    ''' </summary>
    Private Shared Sub ShowErrorMessage()
        If Not HasInformedAboutError Then HasInformedAboutError = True

    End Sub

End Class
