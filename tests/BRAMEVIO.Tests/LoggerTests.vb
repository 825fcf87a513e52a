Imports System.IO

''' <summary>Day-file loggers of 003: ClassLogger and ClassLoggerSW.</summary>
<Collection("UI")>
Public Class LoggerTests

    ''' <summary>
    ''' Builds the day file path as prefix + Date.Now as yyyy_MM_dd + ".txt", e.g.
    ''' "Test_&lt;yyyy_MM_dd&gt;.txt". The date is taken at call time, so a test running past
    ''' midnight would look in the next day's file.
    ''' </summary>
    Private Shared Function DayFile(folder As String, prefix As String) As String
        Return Path.Combine(folder, prefix & Date.Now.ToString("yyyy_MM_dd") & ".txt")
    End Function

    Private Shared Function NewFolder() As String
        ' A new Guid folder per test, so each day file holds only that test's lines.
        Dim folder = Path.Combine(Path.GetTempPath(), "bramevio_log_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    <Fact>
    Public Sub ClassLogger_writes_lines_into_the_day_file()
        Dim folder = NewFolder()
        ClassLogger.Init(folder, "Test_", False)
        ClassLogger.Add("erste Zeile")
        ClassLogger.Add("ohne Prefix", False)
        ClassLogger.Add("Funktion", New InvalidOperationException("kaputt"))
        ' Three Add calls give three lines: a "Nachricht (…): " prefixed line, the bare text, and
        ' an exception line ending in "=> Funktion".
        Dim lines = File.ReadAllLines(DayFile(folder, "Test_"))
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("Nachricht (", lines(0))
        Assert.EndsWith("): erste Zeile", lines(0))
        Assert.Equal("ohne Prefix", lines(1))
        Assert.Contains("kaputt", lines(2))
        Assert.EndsWith("=> Funktion", lines(2))
        Assert.True(ClassLogger.CheckIsLogWritable())
    End Sub

    <Fact>
    Public Sub ClassLoggerSW_writes_lines_into_the_day_file()
        Dim folder = NewFolder()
        ClassLoggerSW.Init(folder, "Supply_Watch", False)
        ClassLoggerSW.Add("Datei verarbeitet")
        ' The two-string Add writes an "Exception (" line ending in "XMLReader => Vertrag fehlt".
        ClassLoggerSW.Add("XMLReader", "Vertrag fehlt")
        Dim lines = File.ReadAllLines(DayFile(folder, "Supply_Watch"))
        Assert.Equal(2, lines.Length)
        Assert.EndsWith("): Datei verarbeitet", lines(0))
        Assert.StartsWith("Exception (", lines(1))
        Assert.EndsWith("): XMLReader => Vertrag fehlt", lines(1))
    End Sub

    <Fact>
    Public Sub Logger_without_folder_name_writes_into_Log_beside_the_program()
        ClassLoggerSW.Init("", "Leer_", False)
        ClassLoggerSW.Add("im Standardordner")
        ' With an empty folder name, the day file lands in a Log folder beside the program.
        Dim folder = Path.Combine(My.Application.Info.DirectoryPath, "Log")
        Assert.Contains("im Standardordner", File.ReadAllText(DayFile(folder, "Leer_")))
    End Sub

    <Fact>
    Public Sub Missing_folder_is_reported_as_the_code_reports_it()
        ' The Guid name makes sure the folder does not exist.
        Dim missing = Path.Combine(Path.GetTempPath(), "bramevio_missing_" & Guid.NewGuid().ToString("N"))
        ' Init creates the day file outside any Try, so a folder that does not exist throws there.
        Assert.ThrowsAny(Of IOException)(Sub() ClassLogger.Init(missing, "X_"))
        Assert.ThrowsAny(Of IOException)(Sub() ClassLoggerSW.Init(missing, "X_"))
        ' Afterwards the logger cannot open its file: CheckIsLogWritable says so and Add drops the line.
        Assert.False(ClassLoggerSW.CheckIsLogWritable())
        ClassLoggerSW.Add("geht verloren")
        ' Neither Init nor Add created the folder.
        Assert.False(Directory.Exists(missing))
    End Sub
End Class
