' Stand-in for Microsoft SQL Server, written for ObdeBex: the TDS 7.4 wire format (types, values and tokens)
' that System.Data.SqlClient reads and writes.

''' <summary>A column or parameter type as it goes over the wire.</summary>
Public Class TdsType
    Public Code As Byte
    Public Size As Integer          ' length byte of fixed types, byte length of var types (&HFFFF = max)
    Public Precision As Byte
    Public Scale As Byte

    Public Const INTN As Byte = &H26, BITN As Byte = &H68, DECIMALN As Byte = &H6A, NUMERICN As Byte = &H6C
    Public Const MONEYN As Byte = &H6E, FLTN As Byte = &H6D, DATETIMN As Byte = &H6F, DATEN As Byte = &H28
    Public Const TIMEN As Byte = &H29, DATETIME2N As Byte = &H2A, DATETIMEOFFSETN As Byte = &H2B
    Public Const NVARCHAR As Byte = &HE7, NCHAR As Byte = &HEF, VARCHAR As Byte = &HA7, CHARTYPE As Byte = &HAF
    Public Const VARBINARY As Byte = &HA5, BINARY As Byte = &HAD, NULLTYPE As Byte = &H1F
    Public Const NTEXT As Byte = &H63, TEXT As Byte = &H23, IMAGE As Byte = &H22

    ''' <summary>
    ''' Every character column and parameter is described with this one collation, whereas SQL
    ''' Server sends each column's own.
    ''' </summary>
    Public Shared ReadOnly Collation As Byte() = {&H1B, &H4, &HD0, &H0, &H0}  ' Slovak_CI_AS, code page 1250
    Public Shared ReadOnly CodePage As Encoding = GetCodePage()

    Private Shared Function GetCodePage() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1250)
    End Function

    Public Sub New(code As Byte, size As Integer, Optional precision As Byte = 0, Optional scale As Byte = 0)
        Me.Code = code : Me.Size = size : Me.Precision = precision : Me.Scale = scale
    End Sub

    ''' <summary>The wire type for a declared SQL type: text always goes out as nvarchar.</summary>
    Public Shared Function FromSql(t As SqlType) As TdsType
        Select Case t.Name
            Case "int", "integer" : Return New TdsType(INTN, 4)
            Case "bigint" : Return New TdsType(INTN, 8)
            Case "smallint" : Return New TdsType(INTN, 2)
            Case "tinyint" : Return New TdsType(INTN, 1)
            Case "bit" : Return New TdsType(BITN, 1)
            Case "decimal", "numeric" : Return New TdsType(DECIMALN, 17, CByte(If(t.Precision = 0, 18, t.Precision)), CByte(t.Scale))
            ' smallmoney goes out as 8-byte money, so clients see a money column rather than the
            ' 4-byte smallmoney SQL Server sends.
            Case "money", "smallmoney" : Return New TdsType(MONEYN, 8)
            Case "float" : Return New TdsType(FLTN, 8)
            Case "real" : Return New TdsType(FLTN, 4)
            ' smalldatetime goes out as 8-byte datetime, so clients see datetime rather than the
            ' 4-byte smalldatetime SQL Server sends.
            Case "datetime", "smalldatetime" : Return New TdsType(DATETIMN, 8)
            Case "date" : Return New TdsType(DATEN, 3)
            Case "time" : Return New TdsType(TIMEN, 5, 0, 7)
            ' datetimeoffset is described as datetime2, so its offset is dropped, whereas SQL
            ' Server keeps the datetimeoffset type.
            Case "datetime2", "datetimeoffset" : Return New TdsType(DATETIME2N, 8, 0, 7)
            ' timestamp and rowversion go out as varbinary(8000) rather than the binary(8) SQL
            ' Server uses.
            Case "varbinary", "binary", "image", "timestamp", "rowversion"
                Return New TdsType(VARBINARY, If(t.Length = -1 OrElse t.Name = "image", &HFFFF, 8000))
            Case Else
                Return New TdsType(NVARCHAR, If(t.Length = -1 OrElse t.Length > 4000 OrElse t.Name = "ntext" OrElse t.Name = "text" OrElse t.Name = "xml", &HFFFF, 8000))
        End Select
    End Function

    Public ReadOnly Property IsPlp As Boolean
        Get
            Return Size = &HFFFF AndAlso (Code = NVARCHAR OrElse Code = VARCHAR OrElse Code = VARBINARY)
        End Get
    End Property

    Private Shared Function TimeBytes(scale As Integer) As Integer
        Return If(scale <= 2, 3, If(scale <= 4, 4, 5))
    End Function

    Public Shared ReadOnly Epoch1900 As New DateTime(1900, 1, 1)

    ''' <summary>Reads a TYPE_INFO.</summary>
    Public Shared Function Read(r As TdsReader) As TdsType
        Dim code = r.Byte1()
        Select Case code
            Case &H30 : Return New TdsType(INTN, 1)
            Case &H34 : Return New TdsType(INTN, 2)
            Case &H38 : Return New TdsType(INTN, 4)
            Case &H7F : Return New TdsType(INTN, 8)
            Case &H32 : Return New TdsType(BITN, 1)
            Case &H3B : Return New TdsType(FLTN, 4)
            Case &H3E : Return New TdsType(FLTN, 8)
            Case &H3C : Return New TdsType(MONEYN, 8)
            Case &H7A : Return New TdsType(MONEYN, 4)
            Case &H3D : Return New TdsType(DATETIMN, 8)
            Case &H3A : Return New TdsType(DATETIMN, 4)
            Case NULLTYPE : Return New TdsType(NULLTYPE, 0)
            Case INTN, BITN, MONEYN, FLTN, DATETIMN : Return New TdsType(code, r.Byte1())
            Case DECIMALN, NUMERICN, &H37, &H3F
                Dim size = r.Byte1(), p = r.Byte1(), s = r.Byte1()
                Return New TdsType(DECIMALN, size, p, s)
            Case DATEN : Return New TdsType(DATEN, 3)
            Case TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim s = r.Byte1()
                Return New TdsType(code, TimeBytes(s), 0, s)
            Case NVARCHAR, NCHAR, VARCHAR, CHARTYPE
                Dim size = r.UShort2()
                r.Bytes(5)
                Return New TdsType(code, size)
            Case VARBINARY, BINARY : Return New TdsType(code, r.UShort2())
            Case NTEXT, TEXT, IMAGE
                Dim t As New TdsType(code, CInt(r.UInt4() And &H7FFFFFFF))
                If code <> IMAGE Then r.Bytes(5)
                Return t
            Case Else : Throw New NotSupportedException("TDS type 0x" & code.ToString("X2"))
        End Select
    End Function

    ''' <summary>Reads one value of this type; DBNull for NULL. Dates come back as DateTime, text as String.</summary>
    Public Function ReadValue(r As TdsReader) As Object
        If Code = NULLTYPE Then Return DBNull.Value
        If IsPlp Then
            Dim total = r.ULong8()
            If total = &HFFFFFFFFFFFFFFFFUL Then Return DBNull.Value
            Dim ms As New MemoryStream()
            Do
                Dim chunk = CInt(r.UInt4())
                If chunk = 0 Then Exit Do
                ms.Write(r.Bytes(chunk), 0, chunk)
            Loop
            Return Decode(ms.ToArray())
        End If
        Select Case Code
            Case NTEXT, TEXT, IMAGE
                Dim n = r.UInt4()
                If n = &HFFFFFFFFUI Then Return DBNull.Value
                Return Decode(r.Bytes(CInt(n)))
            Case NVARCHAR, NCHAR, VARCHAR, CHARTYPE, VARBINARY, BINARY
                Dim n = r.UShort2()
                If n = &HFFFF Then Return DBNull.Value
                Return Decode(r.Bytes(n))
        End Select
        Dim len = r.Byte1()
        If len = 0 Then Return DBNull.Value
        Dim b = r.Bytes(len)
        Select Case Code
            Case INTN
                Select Case len
                    Case 1 : Return CLng(b(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case BITN : Return b(0) <> 0
            Case DECIMALN, NUMERICN
                Dim mag As New BigInteger(b.Skip(1).Concat(New Byte() {0}).ToArray())
                Dim d = CDec(mag) / CDec(Math.Pow(10, Scale))
                Return If(b(0) = 0, -d, d)
            Case MONEYN
                If len = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case FLTN : Return If(len = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case DATETIMN
                If len = 4 Then Return Epoch1900.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return Epoch1900.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
            Case DATEN : Return DateTime.MinValue.AddDays(Int3(b, 0))
            Case TIMEN : Return DateTime.MinValue.Add(Time(b, 0, b.Length))
            Case DATETIME2N, DATETIMEOFFSETN
                Dim tl = TimeBytes(Scale)
                ' The offset bytes of a datetimeoffset value are never read, so the result carries
                ' no offset, whereas SQL Server keeps it.
                Return DateTime.MinValue.AddDays(Int3(b, tl)).Add(Time(b, 0, tl))
        End Select
        Return DBNull.Value
    End Function

    Private Function Decode(b As Byte()) As Object
        Select Case Code
            Case VARBINARY, BINARY, IMAGE : Return b
            Case VARCHAR, CHARTYPE, TEXT : Return CodePage.GetString(b)
            Case Else : Return Encoding.Unicode.GetString(b)
        End Select
    End Function

    Private Shared Function Int3(b As Byte(), i As Integer) As Integer
        Return b(i) Or (CInt(b(i + 1)) << 8) Or (CInt(b(i + 2)) << 16)
    End Function

    Private Function Time(b As Byte(), start As Integer, count As Integer) As TimeSpan
        Dim v As Long = 0
        For i = count - 1 To 0 Step -1
            v = (v << 8) Or b(start + i)
        Next
        Return TimeSpan.FromTicks(v * CLng(Math.Pow(10, 7 - Scale)))
    End Function

    Public Sub WriteInfo(w As TdsWriter)
        w.Byte1(Code)
        Select Case Code
            Case INTN, BITN, MONEYN, FLTN, DATETIMN : w.Byte1(CByte(Size))
            ' Decimal length is always 17 bytes, whereas SQL Server sizes it by precision as 5, 9,
            ' 13 or 17.
            Case DECIMALN, NUMERICN : w.Byte1(17) : w.Byte1(Precision) : w.Byte1(Scale)
            Case TIMEN, DATETIME2N, DATETIMEOFFSETN : w.Byte1(Scale)
            Case NVARCHAR, NCHAR, VARCHAR, CHARTYPE : w.UShort2(Size) : w.Raw(Collation)
            Case VARBINARY, BINARY : w.UShort2(Size)
        End Select
    End Sub

    ''' <summary>Writes one value (engine form: Long, Double, String, Byte(), DBNull) in this type.</summary>
    Public Sub WriteValue(w As TdsWriter, value As Object)
        Dim isNull = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case Code
            Case NVARCHAR, NCHAR, VARCHAR, CHARTYPE, VARBINARY, BINARY
                Dim b As Byte() = Nothing
                If Not isNull Then
                    If Code = VARBINARY OrElse Code = BINARY Then
                        b = If(TypeOf value Is Byte(), DirectCast(value, Byte()), Encoding.UTF8.GetBytes(Values.ToText(value)))
                    Else
                        b = If(Code = VARCHAR OrElse Code = CHARTYPE, CodePage, Encoding.Unicode).GetBytes(Values.ToText(value))
                    End If
                End If
                If IsPlp Then
                    If isNull Then w.ULong8(&HFFFFFFFFFFFFFFFFUL) : Return
                    w.ULong8(CULng(b.Length))
                    If b.Length > 0 Then w.UInt4(CUInt(b.Length)) : w.Raw(b)
                    w.UInt4(0)
                Else
                    If isNull Then w.UShort2(&HFFFF) : Return
                    w.UShort2(b.Length) : w.Raw(b)
                End If
                Return
        End Select
        If isNull Then w.Byte1(0) : Return
        Select Case Code
            Case INTN
                Dim v = CLng(Values.ToNumber(value))
                w.Byte1(CByte(Size))
                Select Case Size
                    Case 1 : w.Byte1(CByte(v))
                    Case 2 : w.Raw(BitConverter.GetBytes(CShort(v)))
                    Case 4 : w.Raw(BitConverter.GetBytes(CInt(v)))
                    Case Else : w.Raw(BitConverter.GetBytes(v))
                End Select
            Case BITN : w.Byte1(1) : w.Byte1(If(Values.ToBool(value), 1, 0))
            Case DECIMALN, NUMERICN
                Dim d = Math.Round(CDec(Values.ToNumber(value)), Scale, MidpointRounding.AwayFromZero)
                Dim mag = New BigInteger(Math.Abs(d) * CDec(Math.Pow(10, Scale))).ToByteArray()
                Dim b(15) As Byte
                Array.Copy(mag, b, Math.Min(16, mag.Length))
                w.Byte1(17) : w.Byte1(If(d < 0, 0, 1)) : w.Raw(b)
            Case MONEYN
                Dim v = CLng(Math.Round(CDec(Values.ToNumber(value)) * 10000D))
                If Size = 4 Then w.Byte1(4) : w.Raw(BitConverter.GetBytes(CInt(v))) : Return
                w.Byte1(8) : w.Raw(BitConverter.GetBytes(CInt(v >> 32))) : w.Raw(BitConverter.GetBytes(CUInt(v And &HFFFFFFFFL)))
            Case FLTN
                Dim v = CDbl(Values.ToNumber(value))
                If Size = 4 Then w.Byte1(4) : w.Raw(BitConverter.GetBytes(CSng(v))) Else w.Byte1(8) : w.Raw(BitConverter.GetBytes(v))
            Case DATETIMN
                Dim d = Values.ToDate(value)
                If Size = 4 Then
                    w.Byte1(4) : w.Raw(BitConverter.GetBytes(CUShort((d.Date - Epoch1900).Days))) : w.Raw(BitConverter.GetBytes(CUShort(d.TimeOfDay.TotalMinutes)))
                Else
                    w.Byte1(8) : w.Raw(BitConverter.GetBytes((d.Date - Epoch1900).Days))
                    w.Raw(BitConverter.GetBytes(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))))
                End If
            Case DATEN
                w.Byte1(3) : WriteInt3(w, (Values.ToDate(value).Date - DateTime.MinValue).Days)
            Case TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim d = Values.ToDate(value), tl = TimeBytes(Scale)
                w.Byte1(CByte(If(Code = TIMEN, tl, tl + If(Code = DATETIMEOFFSETN, 5, 3))))
                Dim t = d.TimeOfDay.Ticks \ CLng(Math.Pow(10, 7 - Scale))
                For i = 0 To tl - 1
                    w.Byte1(CByte((t >> (8 * i)) And &HFF))
                Next
                If Code <> TIMEN Then WriteInt3(w, (d.Date - DateTime.MinValue).Days)
                ' The offset is always written as zero, whereas SQL Server sends the offset that
                ' was stored.
                If Code = DATETIMEOFFSETN Then w.UShort2(0)
        End Select
    End Sub

    Private Shared Sub WriteInt3(w As TdsWriter, v As Integer)
        w.Byte1(CByte(v And &HFF)) : w.Byte1(CByte((v >> 8) And &HFF)) : w.Byte1(CByte((v >> 16) And &HFF))
    End Sub
End Class

''' <summary>Reads the payload of one request message.</summary>
Public Class TdsReader
    Public ReadOnly Data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte())
        Me.Data = data
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property

    Public Function Byte1() As Byte
        Pos += 1
        Return Data(Pos - 1)
    End Function

    Public Function UShort2() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function

    Public Function UInt4() As UInteger
        Pos += 4
        Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function

    Public Function ULong8() As ULong
        Pos += 8
        Return BitConverter.ToUInt64(Data, Pos - 8)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function

    ''' <summary>UTF-16 text of n characters.</summary>
    Public Function Text(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    Public Sub SkipAllHeaders()
        Dim total = BitConverter.ToUInt32(Data, Pos)
        Pos += CInt(total)
    End Sub
End Class

''' <summary>Collects the tokens of one response and sends them as packets.</summary>
Public Class TdsWriter
    Private ReadOnly buf As New MemoryStream()
    Private lastDone As Long = -1

    Public Sub Byte1(b As Integer)
        buf.WriteByte(CByte(b))
    End Sub

    Public Sub UShort2(v As Integer)
        Raw(BitConverter.GetBytes(CUShort(v)))
    End Sub

    Public Sub UInt4(v As UInteger)
        Raw(BitConverter.GetBytes(v))
    End Sub

    Public Sub ULong8(v As ULong)
        Raw(BitConverter.GetBytes(v))
    End Sub

    Public Sub Raw(b As Byte())
        buf.Write(b, 0, b.Length)
    End Sub

    Public Sub BVarChar(s As String)
        Byte1(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub USVarChar(s As String)
        UShort2(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>Writes a token whose body is given, prefixed by its 2-byte length.</summary>
    Public Sub Token(tokenType As Byte, body As Action(Of TdsWriter))
        Dim inner As New TdsWriter()
        body(inner)
        Dim b = inner.buf.ToArray()
        Byte1(tokenType) : UShort2(b.Length) : Raw(b)
    End Sub

    Public Sub EnvChange(kind As Byte, newValue As String, oldValue As String)
        Token(&HE3, Sub(t)
                        t.Byte1(kind) : t.BVarChar(newValue) : t.BVarChar(oldValue)
                    End Sub)
    End Sub

    Public Sub EnvChangeBytes(kind As Byte, newValue As Byte(), oldValue As Byte())
        Token(&HE3, Sub(t)
                        t.Byte1(kind) : t.Byte1(newValue.Length) : t.Raw(newValue) : t.Byte1(oldValue.Length) : t.Raw(oldValue)
                    End Sub)
    End Sub

    Public Sub Message(isError As Boolean, number As Integer, state As Byte, severity As Byte, text As String, Optional proc As String = "")
        Token(If(isError, &HAA, &HAB), Sub(t)
                                           t.UInt4(CUInt(number)) : t.Byte1(state) : t.Byte1(severity)
                                           ' Server name and line number are the same for every
                                           ' message, whereas SQL Server reports its own name and
                                           ' the real line.
                                           t.USVarChar(text) : t.BVarChar("ObdeBex") : t.BVarChar(proc) : t.UInt4(1)
                                       End Sub)
    End Sub

    Public Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10, DoneAttn As Integer = &H20

    ''' <summary>DONE (&HFD), DONEPROC (&HFE) or DONEINPROC (&HFF); the last one of a response gets its MORE bit cleared at Send.</summary>
    Public Sub Done(tokenType As Byte, status As Integer, curCmd As Integer, count As Long)
        lastDone = buf.Position
        Byte1(tokenType) : UShort2(status Or DoneMore) : UShort2(curCmd) : ULong8(CULng(Math.Max(count, 0)))
    End Sub

    Public Sub Columns(names As IList(Of String), types As IList(Of TdsType))
        Byte1(&H81) : UShort2(names.Count)
        For i = 0 To names.Count - 1
            UInt4(0) : UShort2(1)           ' user type, flags: nullable
            types(i).WriteInfo(Me)
            BVarChar(names(i))
        Next
    End Sub

    Public Sub Row(values As Object(), types As IList(Of TdsType))
        Byte1(&HD1)
        For i = 0 To values.Length - 1
            types(i).WriteValue(Me, values(i))
        Next
    End Sub

    Public Function Bytes() As Byte()
        Return buf.ToArray()
    End Function

    Public ReadOnly Property Length As Long
        Get
            Return buf.Length
        End Get
    End Property

    ''' <summary>Sends the collected tokens as tabular-result packets (type 4) and clears the buffer.</summary>
    Public Sub Send(s As Stream)
        If lastDone >= 0 Then
            buf.Position = lastDone + 1
            Dim status = buf.ReadByte() And Not DoneMore
            buf.Position = lastDone + 1 : buf.WriteByte(CByte(status))
        End If
        Dim data = buf.ToArray()
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(4096 - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            ' Every packet carries SPID 51, whereas SQL Server puts each session's own id there.
            Dim packet As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 51, CByte(id And &HFF), 0}
            Array.Resize(packet, n + 8)
            Array.Copy(data, pos, packet, 8, n)
            s.Write(packet, 0, packet.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
        s.Flush()
        buf.SetLength(0) : lastDone = -1
    End Sub
End Class
