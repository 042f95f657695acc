' Stand-in for Microsoft SQL Server, written for ObdeBex: listens on 127.0.0.1 and answers the TDS requests
' of System.Data.SqlClient (PRELOGIN, LOGIN7, SQL batches, RPC, transaction requests, attention).
' Start: dotnet SqlServer.dll --port <port> --data <folder>

Module Program
    ''' <summary>One request at a time over all sessions, so that SQLite sees one writer.</summary>
    Friend ReadOnly Gate As New Object()

    Sub Main(args As String())
        Dim port = 1433, data = "data"
        For i = 0 To args.Length - 2
            If args(i) = "--port" Then port = CInt(args(i + 1))
            If args(i) = "--data" Then data = args(i + 1)
        Next
        Directory.CreateDirectory(data)
        ' Binds only the loopback address, whereas SQL Server can listen on any network interface.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port & ", data in " & Path.GetFullPath(data))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New Session(client, Path.GetFullPath(data)).Run()) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module

''' <summary>One client connection.</summary>
Public Class Session
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly engine As Engine
    Private ReadOnly w As New TdsWriter()
    Private transaction As Long

    Public Sub New(client As TcpClient, folder As String)
        Me.client = client
        client.NoDelay = True
        stream = client.GetStream()
        engine = New Engine(folder) With {.Out = w}
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, reset As Boolean
                Dim payload = ReadMessage(type, reset)
                If payload Is Nothing Then Exit Do
                ' All sessions share one lock, so requests from different connections never run in
                ' parallel, unlike SQL Server, which serves sessions concurrently.
                SyncLock Gate
                    If reset Then engine.Reset()
                    If Not Handle(type, New TdsReader(payload)) Then Exit Do
                End SyncLock
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.WriteLine(ex)
        Finally
            SyncLock Gate
                engine.Close()
            End SyncLock
            client.Close()
        End Try
    End Sub

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = stream.Read(b, got, n - got)
            If k = 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>Reads packets up to end-of-message; Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef reset As Boolean) As Byte()
        Dim ms As New MemoryStream()
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : reset = (h(1) And &H18) <> 0 : first = False
            Dim body = ReadExact(((CInt(h(2)) << 8) Or h(3)) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    ''' <summary>Answers one request; False closes the connection.</summary>
    Private Function Handle(type As Byte, r As TdsReader) As Boolean
        Select Case type
            Case 18 : PreLogin()
            Case 16 : If Not Login(r) Then Return False
            Case 1
                r.SkipAllHeaders()
                Answer(&HFD, Sub() engine.RunBatch(r.Text((r.Data.Length - r.Pos) \ 2), New Scope()))
            Case 3 : Rpc(r)
            Case 14 : TransactionRequest(r)
            ' Attention only gets a DONE with the attention bit and cancels nothing, whereas SQL
            ' Server stops the running request.
            Case 6 : w.Done(&HFD, TdsWriter.DoneAttn, 0, 0)
            Case Else : Return False
        End Select
        w.Send(stream)
        Return True
    End Function

    ''' <summary>Runs the work; an error becomes an ERROR token and a DONE with the error bit.</summary>
    Private Sub Answer(doneToken As Byte, work As Action)
        Try
            work()
            If w.Length = 0 Then w.Done(doneToken, 0, 0, 0)
        Catch ex As SqlError
            Console.WriteLine("Error " & ex.Number & ": " & ex.Message)
            w.Message(True, ex.Number, 1, ex.Severity, ex.Message)
            w.Done(doneToken, TdsWriter.DoneError, 0, 0)
        Catch ex As Exception
            Console.WriteLine(ex)
            w.Message(True, 50000, 1, 16, ex.Message)
            w.Done(doneToken, TdsWriter.DoneError, 0, 0)
        End Try
    End Sub

    Private Sub PreLogin()
        ' Encryption is answered as not supported, so the connection never switches to TLS,
        ' whereas SQL Server can encrypt it.
        Dim options = New List(Of Byte()) From {
            New Byte() {16, 0, 7, &HD0, 0, 0},  ' version 16.0.2000
            New Byte() {2},                     ' encryption not supported
            New Byte() {0},                     ' instance
            New Byte() {0, 0, 0, 0},            ' thread id
            New Byte() {0}}                     ' MARS off
        Dim offset = options.Count * 5 + 1
        For i = 0 To options.Count - 1
            w.Byte1(i) : w.Byte1(offset >> 8) : w.Byte1(offset And &HFF) : w.Byte1(0) : w.Byte1(options(i).Length)
            offset += options(i).Length
        Next
        w.Byte1(&HFF)
        For Each o In options
            w.Raw(o)
        Next
    End Sub

    Private Function Login(r As TdsReader) As Boolean
        Dim d = r.Data
        Dim field = Function(at As Integer) Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, at), BitConverter.ToUInt16(d, at + 2) * 2)
        ' Only the user name and database are read from LOGIN7; the password is never checked, so
        ' any credentials log in, unlike SQL Server.
        Dim user = field(40), catalog = field(68)
        If catalog = "" Then catalog = "master"
        Try
            engine.Open(catalog)
        Catch ex As Exception
            Dim e = TryCast(ex, SqlError)
            If e Is Nothing Then Console.WriteLine(ex)
            w.Message(True, If(e Is Nothing, 4060, e.Number), 1, 11, If(e Is Nothing, "Cannot open database """ & catalog & """: " & ex.Message, e.Message))
            w.Message(True, 18456, 1, 14, "Login failed for user '" & user & "'.")
            w.Done(&HFD, TdsWriter.DoneError, 0, 0)
            w.Send(stream)
            Return False
        End Try
        w.EnvChange(1, catalog, "master")
        w.EnvChangeBytes(7, TdsType.Collation, {})
        ' Packet size is reported as 4096 whatever the client asked for in LOGIN7, whereas SQL
        ' Server honors the requested size.
        w.EnvChange(4, "4096", "4096")
        w.Token(&HAD, Sub(t)
                          t.Byte1(1) : t.Raw({d(7), d(6), d(5), d(4)})
                          t.BVarChar("Microsoft SQL Server") : t.Raw({16, 0, 7, &HD0})
                      End Sub)
        w.Done(&HFD, 0, 0, 0)
        Return True
    End Function

    Private Sub Rpc(r As TdsReader)
        Dim name As String = Nothing, status As Integer = 0
        Dim names As New List(Of String), raw As New List(Of String), types As New List(Of TdsType), values As New List(Of Object), isOut As New List(Of Boolean)
        Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Answer(&HFE, Sub()
                         r.SkipAllHeaders()
                         Dim nameLength = r.UShort2()
                         name = If(nameLength = &HFFFF, If(r.UShort2() = 10, "sp_executesql", "?"), r.Text(nameLength))
                         r.UShort2()
                         While Not r.AtEnd AndAlso r.Data(r.Pos) <> &H80 AndAlso r.Data(r.Pos) <> &HFF
                             Dim n = r.Text(r.Byte1())
                             Dim flags = r.Byte1()
                             Dim t = TdsType.Read(r)
                             names.Add(Translator.VarName(n)) : raw.Add(If(n.StartsWith("@"), n, "@" & n)) : types.Add(t) : values.Add(t.ReadValue(r)) : isOut.Add((flags And 1) <> 0)
                         End While
                         name = name.Trim().Split("."c).Last().Trim("["c, "]"c)
                         If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                             Dim sc As New Scope()
                             For i = 2 To names.Count - 1
                                 sc.Values(names(i)) = FromClient(values(i))
                             Next
                             engine.RunBatch(CStr(values(0)), sc, True)
                         Else
                             For i = 0 To names.Count - 1
                                 args(names(i)) = FromClient(values(i))
                             Next
                             status = engine.CallProc(name, args, Enumerable.Range(0, names.Count).Where(Function(i) isOut(i)).Select(Function(i) names(i)).ToList())
                         End If
                         w.Byte1(&H79) : w.UInt4(CUInt(status))
                         For i = 0 To names.Count - 1
                             ' Output parameters of sp_executesql get no RETURNVALUE token here,
                             ' whereas SQL Server returns them to the client.
                             If Not isOut(i) OrElse name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then Continue For
                             w.Byte1(&HAC) : w.UShort2(i) : w.BVarChar(raw(i)) : w.Byte1(1) : w.UInt4(0) : w.UShort2(1)
                             types(i).WriteInfo(w) : types(i).WriteValue(w, args(names(i)))
                         Next
                         w.Done(&HFE, 0, 0, 0)
                     End Sub)
    End Sub

    Private Sub TransactionRequest(r As TdsReader)
        r.SkipAllHeaders()
        Dim request = r.UShort2()
        Answer(&HFD, Sub()
                         ' Only begin, commit and rollback act; other requests, such as save
                         ' points, just get a DONE. Commit and rollback ignore the transaction
                         ' descriptor the client sends.
                         Select Case request
                             Case 5
                                 engine.Begin()
                                 transaction += 1
                                 w.EnvChangeBytes(8, BitConverter.GetBytes(transaction), {})
                             Case 7
                                 engine.Commit()
                                 w.EnvChangeBytes(9, {}, BitConverter.GetBytes(transaction))
                             Case 8
                                 engine.Rollback()
                                 w.EnvChangeBytes(10, {}, BitConverter.GetBytes(transaction))
                         End Select
                         w.Done(&HFD, 0, 0, 0)
                     End Sub)
    End Sub
End Class
