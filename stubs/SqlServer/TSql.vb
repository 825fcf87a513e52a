' Stand-in for SQL Server: turns the T-SQL that the programs send into statements MariaDB runs under
' sql_mode=MSSQL. Only what MariaDB reads otherwise is rewritten:
'   ISNULL(a, b) -> IFNULL(a, b); GETDATE() -> NOW(); SCOPE_IDENTITY() -> LAST_INSERT_ID();
'   CONVERT(type, x[, style]) -> CAST / STR_TO_DATE / DATE_FORMAT (text dates dd.mm.yyyy both ways);
'   db.dbo.table -> db.table, dbo.name -> name; comments are dropped (T-SQL allows --comment without a
'   space, MariaDB does not). A batch is split at ; into its statements. @name stays a parameter.
Imports System.Text

''' <summary>
''' Tokenize cuts text into spaces, comments, string literals, quoted names, words and single
''' punctuation characters; Translate splits that list at semicolons outside parentheses and has
''' Rewrite print each slice back. For CONVERT, Rewrite collects the top-level arguments, rewriting
''' each recursively, and ConvertCall builds the MariaDB expression from them. FirstWord serves
''' Session in choosing a statement's DONE command code.
''' </summary>
Friend Module TSql

    Private Enum Kind
        Space
        Comment
        Text        ' 'string'
        Quoted      ' [name] or "name"
        Word        ' keyword, name, number, @parameter
        Other       ' one punctuation character
    End Enum

    Private Structure Token
        Public Kind As Kind
        Public Text As String
        Public ReadOnly Property Name As String
            Get
                If Kind = Kind.Quoted Then Return Text.Substring(1, Text.Length - 2)
                Return Text
            End Get
        End Property
    End Structure

    ''' <summary>The statements of a batch, translated for MariaDB.</summary>
    Public Function Translate(batch As String) As List(Of String)
        Dim toks = Tokenize(batch)
        Dim result As New List(Of String)
        Dim start = 0, depth = 0
        For i = 0 To toks.Count
            If i < toks.Count Then
                If toks(i).Kind <> Kind.Other Then Continue For
                If toks(i).Text = "(" Then depth += 1
                If toks(i).Text = ")" Then depth -= 1
                ' Statements are split only at ';': T-SQL statements written one after another
                ' without it reach MariaDB as one statement, where SQL Server runs them
                ' separately.
                If toks(i).Text <> ";" OrElse depth > 0 Then Continue For
            End If
            Dim stmt = Rewrite(toks, start, i).Trim()
            If stmt <> "" Then result.Add(stmt)
            start = i + 1
        Next
        Return result
    End Function

    ''' <summary>The first word of a statement (SELECT, INSERT …), upper case.</summary>
    Public Function FirstWord(stmt As String) As String
        For Each t In Tokenize(stmt)
            If t.Kind = Kind.Word Then Return t.Text.ToUpperInvariant()
            If t.Kind <> Kind.Space AndAlso t.Kind <> Kind.Comment Then Return ""
        Next
        Return ""
    End Function

    Private Function Tokenize(s As String) As List(Of Token)
        Dim toks As New List(Of Token)
        Dim i = 0
        While i < s.Length
            Dim c = s(i), j = i + 1, k As Kind
            If Char.IsWhiteSpace(c) Then
                k = Kind.Space
                While j < s.Length AndAlso Char.IsWhiteSpace(s(j)) : j += 1 : End While
            ElseIf c = "-"c AndAlso j < s.Length AndAlso s(j) = "-"c Then
                k = Kind.Comment
                While j < s.Length AndAlso s(j) <> ControlChars.Lf : j += 1 : End While
            ElseIf c = "/"c AndAlso j < s.Length AndAlso s(j) = "*"c Then
                k = Kind.Comment
                Dim nest = 1 : j += 1
                While j < s.Length AndAlso nest > 0
                    If s(j) = "/"c AndAlso j + 1 < s.Length AndAlso s(j + 1) = "*"c Then nest += 1 : j += 1
                    If s(j) = "*"c AndAlso j + 1 < s.Length AndAlso s(j + 1) = "/"c Then nest -= 1 : j += 1
                    j += 1
                End While
            ElseIf c = "'"c OrElse c = """"c OrElse c = "["c Then
                k = If(c = "'"c, Kind.Text, Kind.Quoted)
                Dim close = If(c = "["c, "]"c, c)
                Do
                    While j < s.Length AndAlso s(j) <> close : j += 1 : End While
                    j += 1
                    If j < s.Length AndAlso s(j) = close Then j += 1 Else Exit Do
                Loop
                j = Math.Min(j, s.Length)
            ElseIf IsWordChar(c) Then
                k = Kind.Word
                While j < s.Length AndAlso IsWordChar(s(j)) : j += 1 : End While
            Else
                k = Kind.Other
            End If
            toks.Add(New Token With {.Kind = k, .Text = s.Substring(i, j - i)})
            i = j
        End While
        Return toks
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse c = "$"c
    End Function

    ' Index of the next token that is not space or comment (or [end]).
    Private Function NextTok(toks As List(Of Token), i As Integer, [end] As Integer) As Integer
        i += 1
        While i < [end] AndAlso (toks(i).Kind = Kind.Space OrElse toks(i).Kind = Kind.Comment) : i += 1 : End While
        Return i
    End Function

    Private Function IsText(toks As List(Of Token), i As Integer, [end] As Integer, text As String) As Boolean
        Return i < [end] AndAlso toks(i).Kind = Kind.Other AndAlso toks(i).Text = text
    End Function

    ' Tokens [from, end) as MariaDB text.
    Private Function Rewrite(toks As List(Of Token), from As Integer, [end] As Integer) As String
        Dim sb As New StringBuilder
        Dim i = from
        While i < [end]
            Dim t = toks(i)
            Dim n = NextTok(toks, i, [end])
            If t.Kind = Kind.Comment Then
                sb.Append(" "c)
            ElseIf (t.Kind = Kind.Word OrElse t.Kind = Kind.Quoted) AndAlso t.Name.ToUpperInvariant() = "DBO" AndAlso IsText(toks, n, [end], ".") Then
                i = n + 1 : Continue While           ' db.dbo.table -> db.table, dbo.name -> name
            ElseIf t.Kind = Kind.Word AndAlso IsText(toks, n, [end], "(") Then
                Select Case t.Text.ToUpperInvariant()
                    Case "ISNULL" : sb.Append("IFNULL")
                    Case "GETDATE" : sb.Append("NOW")
                    Case "SCOPE_IDENTITY" : sb.Append("LAST_INSERT_ID")
                    Case "CONVERT"
                        Dim close = n, depth = 0
                        Dim args As New List(Of String)
                        Dim argStart = n + 1
                        Do
                            If toks(close).Kind = Kind.Other Then
                                Select Case toks(close).Text
                                    Case "(" : depth += 1
                                    Case ")" : depth -= 1
                                    Case "," : If depth = 1 Then args.Add(Rewrite(toks, argStart, close).Trim()) : argStart = close + 1
                                End Select
                            End If
                            If depth = 0 Then Exit Do
                            close += 1
                        Loop While close < [end]
                        args.Add(Rewrite(toks, argStart, Math.Min(close, [end])).Trim())
                        sb.Append(ConvertCall(args))
                        i = close + 1 : Continue While
                    Case Else : sb.Append(t.Text)
                End Select
            Else
                sb.Append(t.Text)
            End If
            i += 1
        End While
        Return sb.ToString()
    End Function

    ' CONVERT(type, x[, style]). Text dates are dd.mm.yyyy (style 104, and what a German SQL Server
    ' login reads without a style); anything else goes through CAST.
    Private Function ConvertCall(args As List(Of String)) As String
        If args.Count < 2 Then Return "CONVERT(" & String.Join(", ", args) & ")"
        Dim type = args(0), x = "(" & args(1) & ")"
        Dim style = If(args.Count > 2, args(2), "")
        Dim baseType = type.Split("("c)(0).Trim().ToUpperInvariant()
        Dim isText = x & " LIKE '%.%.%'"
        Select Case baseType
            Case "DATE"
                Return $"(CASE WHEN {isText} THEN STR_TO_DATE({x}, '%d.%m.%Y') ELSE CAST({x} AS DATE) END)"
            Case "DATETIME", "SMALLDATETIME", "DATETIME2"
                Return $"(CASE WHEN {isText} THEN STR_TO_DATE({x}, '%d.%m.%Y %H:%i:%s') ELSE CAST({x} AS DATETIME) END)"
            Case "VARCHAR", "NVARCHAR", "CHAR", "NCHAR"
                If style = "104" Then Return $"(CASE WHEN {isText} THEN {x} ELSE DATE_FORMAT({x}, '%d.%m.%Y') END)"
                Dim size = type.Substring(baseType.Length).Trim()
                If size.ToUpperInvariant().Contains("MAX") Then size = ""
                Return $"CAST({x} AS CHAR{size})"
            ' Every listed target becomes a signed 64-bit value: an out-of-range value raises no
            ' overflow, and BIT keeps values other than 0 and 1, unlike SQL Server.
            Case "INT", "BIGINT", "SMALLINT", "TINYINT", "BIT"
                Return $"CAST({x} AS SIGNED)"
            Case "FLOAT", "REAL"
                Return $"CAST({x} AS DOUBLE)"
            Case Else
                Return $"CAST({x} AS {type})"
        End Select
    End Function

End Module
