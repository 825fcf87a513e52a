' Stands in for the Excel program driven through Microsoft.Office.Interop.Excel, which cannot be had
' here (no Excel, no COM). Only the members 003_BRAMEVIO uses. It keeps the cells the code writes; while
' it is visible with screen updating on, it shows the active sheet by writing it as a CSV file (";"
' separated, UTF-8) into the temp folder, prints that path once and keeps it in Application.LastFile.
' CreateObject("Excel.Application") finds this Application through its ProgId.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlRangeAutoFormat
        xlRangeAutoFormatSimple
    End Enum

    <ProgId("Excel.Application")>
    Public Class Application
        Private _visible As Boolean
        Private _screenUpdating As Boolean = True
        Private file As String

        ' The CSV file written last by any Application.
        Public Shared Property LastFile As String

        Public ReadOnly Property Workbooks As New Workbooks(Me)
        Public Property ActiveSheet As Object

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Show()
            End Set
        End Property

        Public Property ScreenUpdating As Boolean
            Get
                Return _screenUpdating
            End Get
            Set(value As Boolean)
                _screenUpdating = value
                Show()
            End Set
        End Property

        Public ReadOnly Property Range(cell As String) As Range
            Get
                Return DirectCast(ActiveSheet, Worksheet).Range(cell)
            End Get
        End Property

        Friend Sub Show()
            Dim sheet = TryCast(ActiveSheet, Worksheet)
            If Not (_visible AndAlso _screenUpdating) OrElse sheet Is Nothing Then Return
            If file Is Nothing Then
                Dim name = String.Join("_", sheet.Name.Split(Path.GetInvalidFileNameChars()))
                file = Path.Combine(Path.GetTempPath(), name & "_" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".csv")
                Console.WriteLine("Excel: " & file)
            End If
            System.IO.File.WriteAllText(file, sheet.ToCsv(), New UTF8Encoding(True))
            LastFile = file
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly app As Application

        Friend Sub New(app As Application)
            Me.app = app
        End Sub

        Public Function Add() As Workbook
            app.ActiveSheet = New Worksheet(app) With {.Name = "Tabelle1"}
            Return New Workbook()
        End Function
    End Class

    Public Class Workbook
    End Class

    Public Class Worksheet
        Friend ReadOnly App As Application
        Friend ReadOnly Cells As New Dictionary(Of (Row As Integer, Col As Integer), Object)

        Friend Sub New(app As Application)
            Me.App = app
        End Sub

        Public Property Name As String

        ' Cell address such as "A1".
        Public ReadOnly Property Range(cell As String) As Range
            Get
                Dim letters = cell.TakeWhile(Function(ch) Char.IsLetter(ch)).ToArray()
                Dim col = 0
                For Each ch In letters
                    col = col * 26 + (AscW(Char.ToUpperInvariant(ch)) - AscW("A"c) + 1)
                Next
                Return New Range(Me, Integer.Parse(cell.Substring(letters.Length)), col, 1, 1)
            End Get
        End Property

        Friend Function ToCsv() As String
            Dim rows = If(Cells.Count = 0, 0, Cells.Keys.Max(Function(k) k.Row))
            Dim cols = If(Cells.Count = 0, 0, Cells.Keys.Max(Function(k) k.Col))
            Dim sb As New StringBuilder()
            For r = 1 To rows
                Dim line As New List(Of String)
                For c = 1 To cols
                    Dim v As Object = Nothing
                    Cells.TryGetValue((r, c), v)
                    Dim s = If(v Is Nothing OrElse v Is DBNull.Value, "", Convert.ToString(v))
                    If s.IndexOfAny({";"c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then s = """" & s.Replace("""", """""") & """"
                    line.Add(s)
                Next
                sb.AppendLine(String.Join(";", line))
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly row, col, rows, cols As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, col As Integer, rows As Integer, cols As Integer)
            Me.sheet = sheet
            Me.row = row
            Me.col = col
            Me.rows = rows
            Me.cols = cols
        End Sub

        ' A one-dimensional array fills each row of the range from it; any other value goes into every cell.
        Public WriteOnly Property Value As Object
            Set(value As Object)
                Dim list = TryCast(value, Array)
                For r = 0 To rows - 1
                    For c = 0 To cols - 1
                        If list Is Nothing Then
                            sheet.Cells((row + r, col + c)) = value
                        ElseIf c < list.Length Then
                            sheet.Cells((row + r, col + c)) = list.GetValue(list.GetLowerBound(0) + c)
                        End If
                    Next
                Next
                sheet.App.Show()
            End Set
        End Property

        Public Function Offset(Optional RowOffset As Integer = 0, Optional ColumnOffset As Integer = 0) As Range
            Return New Range(sheet, row + RowOffset, col + ColumnOffset, rows, cols)
        End Function

        Public Function Resize(RowSize As Integer, ColumnSize As Integer) As Range
            Return New Range(sheet, row, col, RowSize, ColumnSize)
        End Function

        ' A CSV file holds neither filter buttons nor cell formats: both are accepted and change no cell.
        Public Sub AutoFilter()
        End Sub

        Public Sub AutoFormat(Format As XlRangeAutoFormat)
        End Sub
    End Class

End Namespace
