' Stand-in for Microsoft SQL Server: one client connection. Answers the TDS messages that SqlClient
' sends (pre-login, LOGIN7, SQL batch, RPC, attention) from its own SQLite connection.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Data.Sqlite

Class Session

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private packetSize As Integer = 4096
    Private tdsVersion As Byte() = {&H74, 0, 0, 4}
    Private db As SqliteConnection

    Sub New(c As TcpClient)
        client = c
        stream = c.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type, status As Byte
                Dim data = ReadMessage(type, status)
                If data Is Nothing Then Exit Do
                Dim t = New TokenWriter()
                Select Case type
                    Case 18 ' PRELOGIN
                        Send(PreloginAnswer())
                        Continue Do
                    Case 16 ' LOGIN7
                        If Not Login(data) Then Exit Do
                        Continue Do
                    Case 1, 3 ' SQL batch, RPC
                        If db Is Nothing Then Exit Do
                        ' A reset-connection flag only gets the ENVCHANGE 18 acknowledgement, and
                        ' nothing on the SQLite connection is reset, unlike SQL Server, which
                        ' clears the session's state.
                        If (status And &H18) <> 0 Then t.EnvChange(18, New Byte() {}, New Byte() {})
                        Try
                            If type = 1 Then Batch(data, t) Else Rpc(data, t)
                        Catch ex As Exception
                            t.ErrorToken(8009, 1, 16, ex.Message)
                            t.Done(&HFD, 2, 0, 0)
                        End Try
                    Case 6 ' attention: the request has already been answered in full
                        t.Done(&HFD, &H20, 0, 0)
                    Case Else
                        t.ErrorToken(40000, 1, 16, "The SQL Server stand-in does not handle TDS message type " & type & ".")
                        t.Done(&HFD, 2, 0, 0)
                End Select
                Send(t.Buffer.ToArray())
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection closed: " & ex.ToString())
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms = New MemoryStream()
        Dim first = True
        Do
            Dim head = ReadExact(8)
            If head Is Nothing Then Return Nothing
            If first Then type = head(0) : status = head(1) : first = False
            Dim body = ReadExact(((CInt(head(2)) << 8) Or head(3)) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (head(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadExact(n As Integer) As Byte()
        Dim b = New Byte(Math.Max(n, 0) - 1) {}
        Dim got = 0
        While got < n
            Dim k = stream.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ' Sends one message as packets of type 4 (tabular result).
    Private Sub Send(payload As Byte())
        Dim pos = 0
        Dim id = 1
        Do
            Dim n = Math.Min(packetSize - 8, payload.Length - pos)
            Dim last = pos + n >= payload.Length
            Dim p = New Byte(n + 7) {}
            p(0) = 4 : p(1) = If(last, 1, 0) : p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255)
            p(5) = &H33 : p(6) = CByte(id And 255)
            Array.Copy(payload, pos, p, 8, n)
            stream.Write(p, 0, p.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' Options VERSION, ENCRYPTION (2: not supported), INSTOPT, THREADID, MARS, then the terminator.
    Private Shared Function PreloginAnswer() As Byte()
        Dim opts = {New Byte() {16, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim ms = New MemoryStream()
        Dim offset = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            ms.Write(New Byte() {CByte(i), CByte(offset >> 8), CByte(offset And 255), 0, CByte(opts(i).Length)}, 0, 5)
            offset += opts(i).Length
        Next
        ms.WriteByte(&HFF)
        For Each o In opts
            ms.Write(o, 0, o.Length)
        Next
        Return ms.ToArray()
    End Function

    Private Shared Function LoginString(data As Byte(), at As Integer) As String
        Return Encoding.Unicode.GetString(data, BitConverter.ToUInt16(data, at), BitConverter.ToUInt16(data, at + 2) * 2)
    End Function

    ''' <summary>
    ''' Unlike SQL Server, no user name or password is checked: the login succeeds exactly when the
    ''' requested database is OPD, in any case, or none is named.
    ''' </summary>
    Private Function Login(data As Byte()) As Boolean
        tdsVersion = {data(7), data(6), data(5), data(4)}
        Dim t = New TokenWriter()
        Dim database = LoginString(data, 68)
        If database = "" Then database = "OPD"
        If Not database.Equals("OPD", StringComparison.OrdinalIgnoreCase) Then
            t.ErrorToken(4060, 1, 11, "Cannot open database """ & database & """ requested by the login. The login failed.")
            t.ErrorToken(18456, 1, 14, "Login failed for user '" & LoginString(data, 40) & "'.")
            t.Done(&HFD, 2, 0, 0)
            Send(t.Buffer.ToArray())
            Return False
        End If
        db = SqlText.Open(DbPath)
        Dim size = BitConverter.ToInt32(data, 8)
        If size < 512 OrElse size > 32767 Then size = 4096
        t.EnvChange(1, "OPD", "master")
        t.EnvChange(7, TokenWriter.Collation, New Byte() {})
        t.EnvChange(2, "us_english", "")
        t.EnvChange(4, size.ToString(), packetSize.ToString())
        t.LoginAck(tdsVersion)
        t.Done(&HFD, 0, 0, 0)
        Send(t.Buffer.ToArray())
        packetSize = size
        Return True
    End Function

    ' TDS 7.2 and later put ALL_HEADERS (its total length first) before a batch or RPC.
    Private Function HeadersLength(data As Byte()) As Integer
        If tdsVersion(0) < &H72 OrElse data.Length < 4 Then Return 0
        Return BitConverter.ToInt32(data, 0)
    End Function

    Private Sub Batch(data As Byte(), t As TokenWriter)
        Dim start = HeadersLength(data)
        SqlText.Execute(db, Encoding.Unicode.GetString(data, start, data.Length - start), Nothing, t, False, True)
    End Sub

    Private Sub Rpc(data As Byte(), t As TokenWriter)
        Dim r = New ParamReader(data, HeadersLength(data))
        Do While r.Pos < data.Length
            Dim nameLength = r.U16()
            Dim proc = If(nameLength = &HFFFF, "#" & r.U16(), r.Str(nameLength))
            r.U16() ' option flags
            Dim pars = New List(Of KeyValuePair(Of String, Object))
            Do While r.Pos < data.Length AndAlso data(r.Pos) <> &H80 AndAlso data(r.Pos) <> &HFE AndAlso data(r.Pos) <> &HFF
                Dim name = r.Str(r.B())
                r.B() ' status flags
                pars.Add(New KeyValuePair(Of String, Object)(name, r.Value()))
            Loop
            If r.Pos < data.Length Then r.Pos += 1 ' separator before the next call
            Dim last = r.Pos >= data.Length
            Dim p = proc.ToLowerInvariant().Replace("[", "").Replace("]", "")
            ' Only sp_executesql, by name or as procedure ID 10, is run; any other call, system
            ' procedures such as sp_prepare included, gets error 2812, where SQL Server would run
            ' it.
            If (p = "#10" OrElse p.EndsWith("sp_executesql")) AndAlso pars.Count > 0 Then
                SqlText.Execute(db, CStr(pars(0).Value), pars.Skip(2).ToList(), t, True, last)
            Else
                t.ErrorToken(2812, 62, 16, "Could not find stored procedure '" & proc & "'.")
                t.Done(&HFE, If(last, 2, 3), 0, 0)
            End If
        Loop
    End Sub

End Class
