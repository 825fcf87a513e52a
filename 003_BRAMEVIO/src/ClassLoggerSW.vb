' Writes log lines to one text file per day, named folder\prefix plus the date as yyyy_MM_dd plus
' .txt, through shared state only. Init must run first: it fixes the folder, prefix and file name,
' creates the file if it is missing, and does a trial open. Each Add overload then opens a shared
' StreamWriter in append mode, writes one formatted line and closes the writer again. Any open or
' write failure is swallowed and only sets a shared flag through ShowErrorMessage, so logging
' never throws to the caller.
Imports System.IO
Imports System.Text

Public Class ClassLoggerSW


    ''' <summary>
    ''' Stays Nothing until SetSpeicherort runs, and OpenFile will not create a writer while it is
    ''' unset.
    ''' </summary>
    Private Shared DateiSpeicherort As String = Nothing
    Private Shared DateiPrefix As String = ""
    Private Shared Datei As FileInfo = Nothing
    ''' <summary>
    ''' Built once in Init, so the date in it is fixed at that moment and writes keep going to that
    ''' day's file until Init runs again.
    ''' </summary>
    Private Shared Dateiname As String = ""
    ''' <summary>
    ''' The one writer shared by all calls; it is only non-Nothing between OpenFile and CloseFile
    ''' inside a single write.
    ''' </summary>
    Private Shared StreamWriter As System.IO.StreamWriter = Nothing


    Private Shared _Helper As New ClassHelper
    ''' <summary>
    ''' Set on the first failure and never cleared in this class.
    ''' </summary>
    Private Shared HasInformedAboutError As Boolean = False


    'Eigener Dateiname bestimmen
    Public Shared Sub Init(speicherort As String, Optional prefix As String = "", Optional appendFile As Boolean = True)

        'Eigenen Speicherort festlegen
        SetSpeicherort(speicherort)

        'Eigenes Dateiprefix festlegen
        If prefix <> "" Then
            SetPrefix(prefix)
        End If


        ' Example: Init("C:\Logs", "App_") gives "C:\Logs\App_" plus today's yyyy_MM_dd plus
        ' ".txt".
        Dateiname = DateiSpeicherort & "\" & DateiPrefix & System.DateTime.Now.ToString("yyyy_MM_dd") & ".txt"

        'Datei erstellen, falls sie nicht existiert
        If (Not _Helper.FileExists(DateiSpeicherort & "\" & DateiPrefix & System.DateTime.Now.ToString("yyyy_MM_dd") & ".txt")) Then
            ' Runs only when the file is absent, so an existing log for the day is never emptied
            ' here.
            My.Computer.FileSystem.WriteAllText(Dateiname, String.Empty, False)
        End If

        If (Not appendFile) Then
        End If

        ' The Boolean result is discarded; a failure here only sets the error flag.
        CheckIsLogWritable()
    End Sub


    Public Shared Sub SetSpeicherort(speicherort As String)
        Dim DirectoryInfo = New DirectoryInfo(My.Application.Info.DirectoryPath & "\Log")

        ' An empty folder means the Log folder beside the executable, which is created if needed;
        ' a given folder is used as is and is not created.
        If (speicherort = "") Then
            If (Not DirectoryInfo.Exists) Then
                System.IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Log")
            End If

            DateiSpeicherort = My.Application.Info.DirectoryPath & "\Log\"
        Else
            DateiSpeicherort = speicherort
        End If
    End Sub


    Public Shared Sub SetPrefix(prefix As String)
        DateiPrefix = prefix
    End Sub


    Public Shared Sub Add(information As String, Optional mit_prefix As Boolean = True)
        If (OpenFile()) Then

            Try
                If (mit_prefix) Then
                    ' The timestamp uses DateTime's default string conversion, so its format
                    ' follows the current culture.
                    StreamWriter.WriteLine("Nachricht (" & System.DateTime.Now & "): " & information)
                Else
                    StreamWriter.WriteLine(information)
                End If

                ' Closing after every line flushes it to disk and releases the file between
                ' writes.
                CloseFile()
            Catch ex As Exception
                ShowErrorMessage()
                ' Clears the shared writer even if closing fails, so the next call starts fresh.
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub


    Public Shared Sub Add(ClassFunction As String, information As String)
        If (OpenFile()) Then

            Try
                StreamWriter.WriteLine("Exception (" & System.DateTime.Now & "): " & ClassFunction & " => " & information)

                CloseFile()
            Catch ex As Exception
                ShowErrorMessage()
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub


    Public Shared Sub Add(ex As Exception)
        If (OpenFile()) Then

            Try
                StreamWriter.WriteLine("Exception (" & System.DateTime.Now & "): " & ex.Message & " [" & ex.Source & "]")

                CloseFile()
            Catch exLogging As Exception
                ShowErrorMessage()
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub


    Public Shared Sub Add(ClassFunction As String, ex As Exception)
        If (OpenFile()) Then

            Try
                ' Example: Add("Main.Load", ex) writes "Exception (<now>): <message> [<source>] =>
                ' Main.Load".
                StreamWriter.WriteLine("Exception (" & System.DateTime.Now & "): " & ex.Message & " [" & ex.Source & "] => " & ClassFunction)

                CloseFile()
            Catch exLogging As Exception
                ShowErrorMessage()
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub


    Public Shared Sub Add(ClassFunction As String, information As String, ex As Exception)
        If (OpenFile()) Then
            Try
                StreamWriter.WriteLine("Exception (" & System.DateTime.Now & "): " & ex.Message & " [" & ex.Source & "] => " & ClassFunction & " => " & information)

                CloseFile()
            Catch exLogging As Exception
                ShowErrorMessage()
                CloseFileQuietly()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub


    Private Shared Function OpenFile()
        Try
            ' In VB, a String compared with Nothing is treated as empty, so both Nothing and ""
            ' skip opening.
            If (DateiSpeicherort <> Nothing) Then
                Dim _Dateiname = Dateiname
                ' Appending an empty string creates the file if it has vanished since Init,
                ' without touching existing content.
                My.Computer.FileSystem.WriteAllText(_Dateiname, String.Empty, True)

                StreamWriter = New IO.StreamWriter(_Dateiname, True, Encoding.UTF8)
            End If

            ' When the folder is unset, the result depends on a leftover writer, which CloseFile
            ' and CloseFileQuietly reset to Nothing.
            If (StreamWriter IsNot Nothing) Then Return True

            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' These parameters hide the shared fields inside this function, so the file name comes
    ''' from the given folder and prefix.
    ''' </summary>
    Private Shared Function OpenFile(DateiSpeicherort As String, DateiPrefix As String)
        Try
            If (DateiSpeicherort <> Nothing) Then
                ' Unlike the shared Dateiname, the date here is taken anew on each call.
                Dim _Dateiname = DateiSpeicherort & "\" & DateiPrefix & System.DateTime.Now.ToString("yyyy_MM_dd") & ".txt"
                My.Computer.FileSystem.WriteAllText(_Dateiname, String.Empty, True)

                StreamWriter = New IO.StreamWriter(_Dateiname, True, Encoding.UTF8)
            End If

            If (StreamWriter IsNot Nothing) Then Return True

            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function


    Private Shared Sub CloseFileQuietly()
        Try
            CloseFile()
        Catch
        Finally
            ' Finally clears the field even when Close throws, so OpenFile cannot later report a
            ' broken writer as open.
            StreamWriter = Nothing
        End Try
    End Sub


    Private Shared Sub CloseFile()
        If (StreamWriter IsNot Nothing) Then
            StreamWriter.Close()
            StreamWriter = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Returns True only if both the open and the close succeed; the log gains no content.
    ''' </summary>
    Public Shared Function CheckIsLogWritable()
        If (OpenFile()) Then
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


    Public Shared Function CheckIsLogWritable(vDateiSpeicherort As String, vDateiPrefix As String)
        ' Tests another folder and prefix without changing the shared settings, though it does use
        ' the shared writer.
        If (OpenFile(vDateiSpeicherort, vDateiPrefix)) Then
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


    Private Shared Sub ShowErrorMessage()
        ' Only records that a failure happened; nothing is shown or logged, and later failures
        ' leave the flag as it is.
        If (Not HasInformedAboutError) Then
            HasInformedAboutError = True
        End If
    End Sub

End Class
