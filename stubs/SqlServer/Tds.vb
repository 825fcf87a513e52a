' Stand-in for SQL Server: the TDS 7.4 wire format as SqlClient uses it — packets, reading requests
' (LOGIN7, SQL batch, RPC parameters, transaction requests) and writing the response tokens.
Imports System.IO
Imports System.Text

Friend Module TdsConst
    ' packet types
    Public Const PktBatch As Byte = &H1, PktRpc As Byte = &H3, PktReply As Byte = &H4, PktAttention As Byte = &H6
    Public Const PktTransaction As Byte = &HE, PktLogin7 As Byte = &H10, PktPrelogin As Byte = &H12
    ' DONE status bits and commands
    Public Const DoneMore As UShort = &H1, DoneError As UShort = &H2, DoneCount As UShort = &H10, DoneAttn As UShort = &H20
    Public Const CmdSelect As UShort = &HC1, CmdInsert As UShort = &HC3, CmdDelete As UShort = &HC4, CmdUpdate As UShort = &HC5
    ' data types
    Public Const TNull As Byte = &H1F, TInt1 As Byte = &H30, TBit As Byte = &H32, TInt2 As Byte = &H34, TInt4 As Byte = &H38
    Public Const TDateTim4 As Byte = &H3A, TFlt4 As Byte = &H3B, TMoney As Byte = &H3C, TDateTime As Byte = &H3D
    Public Const TFlt8 As Byte = &H3E, TMoney4 As Byte = &H7A, TInt8 As Byte = &H7F
    Public Const TGuid As Byte = &H24, TIntN As Byte = &H26, TDecimal As Byte = &H37, TNumeric As Byte = &H3F
    Public Const TBitN As Byte = &H68, TDecimalN As Byte = &H6A, TNumericN As Byte = &H6C, TFltN As Byte = &H6D
    Public Const TMoneyN As Byte = &H6E, TDateTimeN As Byte = &H6F, TDateN As Byte = &H28, TTimeN As Byte = &H29
    Public Const TDateTime2N As Byte = &H2A, TImage As Byte = &H22, TText As Byte = &H23, TNText As Byte = &H63
    Public Const TBigVarBinary As Byte = &HA5, TBigVarChar As Byte = &HA7, TBigBinary As Byte = &HAD
    Public Const TBigChar As Byte = &HAF, TNVarChar As Byte = &HE7, TNChar As Byte = &HEF
    Public Const Plp As Integer = &HFFFF
    ' Latin1_General_CI_AS: varchar values travel in code page 1252
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H0}
    Public ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)
    Public ReadOnly Epoch1900 As New DateTime(1900, 1, 1)
End Module

''' <summary>A TDS data type: type byte, maximum length, precision and scale.</summary>
Friend Class TdsType
    Public Code As Byte, MaxLen As Integer, Precision As Byte, Scale As Byte
    Public Sub New(code As Byte, Optional maxLen As Integer = 0, Optional precision As Byte = 0, Optional scale As Byte = 0)
        Me.Code = code : Me.MaxLen = maxLen : Me.Precision = precision : Me.Scale = scale
    End Sub
End Class

Friend Module Packets
    ''' <summary>Reads packets up to the end of one message; Nothing when the client has gone.</summary>
    Public Function ReadMessage(s As Stream, ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream
        Dim first = True
        Do
            Dim header = ReadExactly(s, 8)
            If header Is Nothing Then Return Nothing
            If first Then type = header(0) : status = header(1) : first = False
            Dim length = header(2) * 256 + header(3)
            Dim data = ReadExactly(s, length - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExactly(s As Stream, n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = s.Read(buf, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return buf
    End Function

    Public Sub WriteMessage(s As Stream, data As Byte(), packetSize As Integer)
        Dim pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            ' In this stub every reply packet carries SPID 51 in bytes 4 and 5 and a window byte
            ' of 0, whatever the session. SQL Server puts the session's own SPID there.
            Dim header As Byte() = {PktReply, If(last, CByte(1), CByte(0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 51, id, 0}
            s.Write(header, 0, 8)
            s.Write(data, pos, n)
            pos += n : id = CByte((id + 1) And 255)
            If last Then Exit Do
        Loop
        s.Flush()
    End Sub
End Module

''' <summary>Reads the parts of a request message.</summary>
Friend Class TdsReader
    Private ReadOnly _b As Byte()
    Public Pos As Integer

    Public Sub New(b As Byte())
        _b = b
    End Sub

    Public ReadOnly Property Length As Integer
        Get
            Return _b.Length
        End Get
    End Property

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= _b.Length
        End Get
    End Property

    Public Function U8() As Byte
        Pos += 1 : Return _b(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(_b, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(_b, Pos - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(_b, Pos, r, 0, n) : Pos += n
        Return r
    End Function
    Public Function Unicode(chars As Integer) As String
        Pos += chars * 2 : Return Encoding.Unicode.GetString(_b, Pos - chars * 2, chars * 2)
    End Function
    Public Function BVarChar() As String
        Return Unicode(U8())
    End Function
    Public Sub SkipAllHeaders()
        Pos += BitConverter.ToInt32(_b, Pos)
    End Sub

    ''' <summary>TYPE_INFO of an RPC parameter.</summary>
    Public Function TypeInfo() As TdsType
        Dim t As New TdsType(U8())
        Select Case t.Code
            Case TNull, TInt1, TBit, TInt2, TInt4, TInt8, TDateTim4, TFlt4, TMoney, TDateTime, TFlt8, TMoney4, TDateN
            Case TGuid, TIntN, TBitN, TFltN, TMoneyN, TDateTimeN
                t.MaxLen = U8()
            Case TDecimal, TNumeric, TDecimalN, TNumericN
                t.MaxLen = U8() : t.Precision = U8() : t.Scale = U8()
            Case TTimeN, TDateTime2N
                t.Scale = U8()
            Case TBigVarBinary, TBigBinary
                t.MaxLen = U16()
            Case TBigVarChar, TBigChar, TNVarChar, TNChar
                t.MaxLen = U16() : Pos += 5
            Case TImage
                t.MaxLen = I32()
            Case TText, TNText
                t.MaxLen = I32() : Pos += 5
            Case Else
                ' In this stub any type code not listed above throws, for example xml, sql_variant
                ' or table-valued parameters. SQL Server accepts those parameter types.
                Throw New NotSupportedException($"Parameter type 0x{t.Code:X2} is not supported by the stand-in.")
        End Select
        Return t
    End Function

    ''' <summary>A parameter value of type t, as a .NET value (DBNull for NULL).</summary>
    Public Function Value(t As TdsType) As Object
        Dim len As Integer
        Select Case t.Code
            Case TNull : Return DBNull.Value
            Case TInt1 : len = 1
            Case TBit : len = 1
            Case TInt2 : len = 2
            Case TInt4, TDateTim4, TFlt4, TMoney4 : len = 4
            Case TInt8, TMoney, TDateTime, TFlt8 : len = 8
            Case TBigVarBinary, TBigBinary, TBigVarChar, TBigChar, TNVarChar, TNChar
                If t.MaxLen = Plp Then Return PlpValue(t)
                len = U16()
                If len = &HFFFF Then Return DBNull.Value
                Return Chars(t, Bytes(len))
            Case TImage, TText, TNText
                len = I32()
                If len = -1 Then Return DBNull.Value
                Return Chars(t, Bytes(len))
            Case Else
                len = U8()
                If len = 0 Then Return DBNull.Value
        End Select
        Dim v = Bytes(len)
        Select Case t.Code
            Case TInt1, TInt2, TInt4, TInt8, TIntN
                Select Case len
                    Case 1 : Return v(0)
                    Case 2 : Return BitConverter.ToInt16(v, 0)
                    Case 4 : Return BitConverter.ToInt32(v, 0)
                    Case Else : Return BitConverter.ToInt64(v, 0)
                End Select
            Case TBit, TBitN : Return v(0) <> 0
            Case TFlt4, TFlt8, TFltN : Return If(len = 4, CDbl(BitConverter.ToSingle(v, 0)), BitConverter.ToDouble(v, 0))
            Case TMoney, TMoney4, TMoneyN
                Dim units = If(len = 4, CLng(BitConverter.ToInt32(v, 0)), (CLng(BitConverter.ToInt32(v, 0)) << 32) Or BitConverter.ToUInt32(v, 4))
                Return units / 10000D
            Case TDateTime, TDateTim4, TDateTimeN
                If len = 4 Then Return Epoch1900.AddDays(BitConverter.ToUInt16(v, 0)).AddMinutes(BitConverter.ToUInt16(v, 2))
                Return Epoch1900.AddDays(BitConverter.ToInt32(v, 0)).AddTicks(CLng(Math.Round(BitConverter.ToUInt32(v, 4) * 10000000.0 / 300)))
            Case TDateN : Return DateFromDays(v, 0)
            Case TDateTime2N
                Return DateFromDays(v, len - 3).AddTicks(TimeTicks(v, len - 3, t.Scale))
            Case TTimeN : Return TimeSpan.FromTicks(TimeTicks(v, len, t.Scale))
            Case TDecimal, TNumeric, TDecimalN, TNumericN
                Dim mag(15) As Byte
                Array.Copy(v, 1, mag, 0, len - 1)
                Return New Decimal(BitConverter.ToInt32(mag, 0), BitConverter.ToInt32(mag, 4), BitConverter.ToInt32(mag, 8), v(0) = 0, t.Scale)
            Case TGuid : Return New Guid(v)
        End Select
        ' As in TypeInfo, this stub throws for any type it does not convert. SQL Server accepts
        ' more parameter types than this stub handles.
        Throw New NotSupportedException($"Parameter type 0x{t.Code:X2} is not supported by the stand-in.")
    End Function

    Private Function PlpValue(t As TdsType) As Object
        Dim total = BitConverter.ToInt64(_b, Pos) : Pos += 8
        If total = -1 Then Return DBNull.Value
        Dim ms As New MemoryStream
        Do
            Dim chunk = I32()
            If chunk = 0 Then Exit Do
            ms.Write(_b, Pos, chunk) : Pos += chunk
        Loop
        Return Chars(t, ms.ToArray())
    End Function

    Private Shared Function Chars(t As TdsType, v As Byte()) As Object
        Select Case t.Code
            Case TNVarChar, TNChar, TNText : Return Encoding.Unicode.GetString(v)
            Case TBigVarChar, TBigChar, TText : Return Ansi.GetString(v)
            Case Else : Return v
        End Select
    End Function

    Private Shared Function DateFromDays(v As Byte(), at As Integer) As DateTime
        Return DateTime.MinValue.AddDays(v(at) Or (CInt(v(at + 1)) << 8) Or (CInt(v(at + 2)) << 16))
    End Function

    Private Shared Function TimeTicks(v As Byte(), len As Integer, scale As Byte) As Long
        Dim units As Long = 0
        For i = len - 1 To 0 Step -1 : units = (units << 8) Or v(i) : Next
        For i = scale To 6 : units *= 10 : Next
        Return units
    End Function
End Class

''' <summary>Builds a response message from tokens.</summary>
Friend Class TdsWriter
    Private ReadOnly _ms As New MemoryStream
    Private ReadOnly _w As New BinaryWriter(_ms, Encoding.Unicode)
    Private _lastDone As Long = -1

    Public Function ToArray() As Byte()
        Return _ms.ToArray()
    End Function

    Public Sub Raw(b As Byte())
        _w.Write(b)
    End Sub

    Private Sub BVarChar(s As String)
        _w.Write(CByte(s.Length)) : _w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub UsVarChar(s As String)
        _w.Write(CUShort(s.Length)) : _w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ' Writes a token whose body starts with a 2-byte length.
    Private Sub WithLength(token As Byte, body As Action)
        _w.Write(token)
        Dim at = _ms.Position
        _w.Write(CUShort(0))
        body()
        Dim [end] = _ms.Position
        _ms.Position = at : _w.Write(CUShort([end] - at - 2)) : _ms.Position = [end]
    End Sub

    Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        WithLength(&HE3, Sub()
                             _w.Write(type) : BVarChar(newValue) : BVarChar(oldValue)
                         End Sub)
    End Sub

    Public Sub EnvChangeBytes(type As Byte, newValue As Byte(), oldValue As Byte())
        WithLength(&HE3, Sub()
                             _w.Write(type)
                             _w.Write(CByte(newValue.Length)) : _w.Write(newValue)
                             _w.Write(CByte(oldValue.Length)) : _w.Write(oldValue)
                         End Sub)
    End Sub

    Public Sub LoginAck()
        WithLength(&HAD, Sub()
                             _w.Write(CByte(1))
                             _w.Write(New Byte() {&H74, 0, 0, 4})       ' TDS 7.4
                             BVarChar("Microsoft SQL Server")
                             ' In this stub the login acknowledgement always reports TDS 7.4, the
                             ' fixed program name and server version 11.0 build 0. SQL Server
                             ' reports the TDS version it negotiated and its own build number.
                             _w.Write(New Byte() {11, 0, 0, 0})          ' version 11.0
                         End Sub)
    End Sub

    Public Sub [Error](number As Integer, message As String, Optional severity As Byte = 16)
        WithLength(&HAA, Sub()
                             _w.Write(number) : _w.Write(CByte(1)) : _w.Write(severity)
                             ' In this stub every error has state 1, a fixed server name, an empty
                             ' procedure name and line number 1. SQL Server fills these in from
                             ' the statement that failed.
                             UsVarChar(message) : BVarChar("stand-in") : BVarChar("") : _w.Write(1)
                         End Sub)
    End Sub

    ''' <summary>DONE (&amp;HFD), DONEPROC (&amp;HFE) or DONEINPROC (&amp;HFF).</summary>
    Public Sub Done(status As UShort, Optional cmd As UShort = 0, Optional count As Long = 0, Optional token As Byte = &HFD)
        _w.Write(token)
        _lastDone = _ms.Position
        _w.Write(status) : _w.Write(cmd) : _w.Write(count)
    End Sub

    ''' <summary>Clears DONE_MORE on the last DONE written, making it the final one.</summary>
    Public Sub EndLastDone()
        If _lastDone < 0 Then Done(0) : Return
        Dim at = _ms.Position
        _ms.Position = _lastDone
        Dim b = _ms.ReadByte()
        _ms.Position = _lastDone : _ms.WriteByte(CByte(b And Not DoneMore))
        _ms.Position = at
    End Sub

    Public Sub ReturnStatus(value As Integer)
        _w.Write(CByte(&H79)) : _w.Write(value)
    End Sub

    Public Sub ColMetadata(names As IList(Of String), types As IList(Of TdsType))
        _w.Write(CByte(&H81)) : _w.Write(CUShort(names.Count))
        For i = 0 To names.Count - 1
            Dim t = types(i)
            ' In this stub every column has user type 0 and only the nullable flag. SQL Server
            ' sends each column's actual nullability and other flags, such as identity or
            ' updateable.
            _w.Write(0) : _w.Write(CUShort(1)) : _w.Write(t.Code)   ' user type, flags: nullable
            Select Case t.Code
                Case TIntN, TBitN, TFltN, TDateTimeN : _w.Write(CByte(t.MaxLen))
                ' In this stub decimal columns always have a length of 17 bytes. SQL Server picks
                ' 5, 9, 13 or 17 bytes from the column's precision.
                Case TDecimalN : _w.Write(CByte(17)) : _w.Write(t.Precision) : _w.Write(t.Scale)
                Case TBigVarBinary : _w.Write(CUShort(t.MaxLen))
                Case TNVarChar : _w.Write(CUShort(t.MaxLen)) : _w.Write(Collation)
            End Select
            BVarChar(names(i))
        Next
    End Sub

    Public Sub Row(types As IList(Of TdsType), values As Object())
        Dim start = _ms.Position
        Try
            _w.Write(CByte(&HD1))
            For i = 0 To types.Count - 1
                Value(types(i), values(i))
            Next
        Catch
            _ms.SetLength(start)      ' no half row before the error that follows
            Throw
        End Try
    End Sub

    Private Sub Value(t As TdsType, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case t.Code
            Case TIntN, TBitN, TFltN, TDateTimeN, TDecimalN, TDateN
                If isNull Then _w.Write(CByte(0)) : Return
        End Select
        Select Case t.Code
            Case TIntN
                _w.Write(CByte(t.MaxLen))
                Select Case t.MaxLen
                    Case 2 : _w.Write(System.Convert.ToInt16(v))
                    Case 4 : _w.Write(System.Convert.ToInt32(v))
                    Case Else : _w.Write(System.Convert.ToInt64(v))
                End Select
            Case TBitN : _w.Write(CByte(1)) : _w.Write(If(System.Convert.ToBoolean(v), CByte(1), CByte(0)))
            Case TFltN
                _w.Write(CByte(t.MaxLen))
                If t.MaxLen = 4 Then _w.Write(System.Convert.ToSingle(v)) Else _w.Write(System.Convert.ToDouble(v))
            Case TDateTimeN
                Dim d = CDate(v)
                Dim days = (d.Date - Epoch1900).Days
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / 10000000))
                If ticks >= 300L * 86400 Then days += 1 : ticks = 0
                _w.Write(CByte(8)) : _w.Write(days) : _w.Write(CUInt(ticks))
            Case TDateN
                Dim days = (CDate(v).Date - DateTime.MinValue).Days
                _w.Write(CByte(3)) : _w.Write(CByte(days And 255)) : _w.Write(CByte((days >> 8) And 255)) : _w.Write(CByte(days >> 16))
            Case TDecimalN
                Dim d = SqlTypes.SqlDecimal.ConvertToPrecScale(New SqlTypes.SqlDecimal(System.Convert.ToDecimal(v)), t.Precision, t.Scale)
                _w.Write(CByte(17)) : _w.Write(If(d.IsPositive, CByte(1), CByte(0)))
                For Each part In d.Data : _w.Write(part) : Next
            Case TNVarChar, TBigVarBinary
                Dim b As Byte() = Nothing
                If Not isNull Then b = If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.Unicode.GetBytes(ToText(v)))
                If t.MaxLen <> Plp Then
                    If isNull Then _w.Write(UShort.MaxValue) Else _w.Write(CUShort(b.Length)) : _w.Write(b)
                ElseIf isNull Then
                    _w.Write(ULong.MaxValue)
                Else
                    _w.Write(CLng(b.Length))
                    If b.Length > 0 Then _w.Write(b.Length) : _w.Write(b)
                    _w.Write(0)
                End If
        End Select
    End Sub

    Private Shared Function ToText(v As Object) As String
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
        Return System.Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
