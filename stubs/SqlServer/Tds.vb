' Stand-in for Microsoft SQL Server: the TDS token stream it writes (after MS-TDS) and the
' RPC parameter values it reads.
Imports System.IO
Imports System.Text

''' <summary>
''' Builds TDS response tokens into an in-memory buffer and reads RPC parameter values from a byte
''' array. Length-prefixed tokens are first written by a nested writer so that their size is known.
''' Parameters are read by advancing one shared position through each TYPE_INFO and the value that
''' follows it.
''' </summary>
Class TokenWriter

    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case/kana/width insensitive, sort id 52
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public ReadOnly Buffer As New MemoryStream()
    Public ReadOnly W As New BinaryWriter(Buffer)

    Sub BVarChar(s As String)
        W.Write(CByte(s.Length))
        W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub UsVarChar(s As String)
        W.Write(CUShort(s.Length))
        W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ' A token whose body starts with its own 2-byte length.
    Private Sub Sized(token As Byte, body As Action(Of TokenWriter))
        Dim inner = New TokenWriter()
        body(inner)
        W.Write(token)
        W.Write(CUShort(inner.Buffer.Length))
        W.Write(inner.Buffer.ToArray())
    End Sub

    Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Sized(&HE3, Sub(t)
                        t.W.Write(type) : t.BVarChar(newValue) : t.BVarChar(oldValue)
                    End Sub)
    End Sub

    Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Sized(&HE3, Sub(t)
                        t.W.Write(type)
                        t.W.Write(CByte(newValue.Length)) : t.W.Write(newValue)
                        t.W.Write(CByte(oldValue.Length)) : t.W.Write(oldValue)
                    End Sub)
    End Sub

    Sub LoginAck(tdsVersion As Byte())
        Sized(&HAD, Sub(t)
                        t.W.Write(CByte(1)) : t.W.Write(tdsVersion)
                        t.BVarChar("Microsoft SQL Server")
                        t.W.Write(New Byte() {16, 0, 7, &HD0})
                    End Sub)
    End Sub

    Sub ErrorToken(number As Integer, state As Byte, severity As Byte, message As String)
        Sized(&HAA, Sub(t)
                        t.W.Write(number) : t.W.Write(state) : t.W.Write(severity)
                        t.UsVarChar(message) : t.BVarChar("127.0.0.1") : t.BVarChar("")
                        t.W.Write(1)
                    End Sub)
    End Sub

    ' token: DONE 0xFD, DONEPROC 0xFE, DONEINPROC 0xFF; status: 1 more, 2 error, 0x10 count, 0x20 attention
    Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        W.Write(token) : W.Write(CUShort(status)) : W.Write(CUShort(curCmd)) : W.Write(count)
    End Sub

    Sub ReturnStatus(value As Integer)
        W.Write(CByte(&H79)) : W.Write(value)
    End Sub

End Class

' Reads the parameters of an RPC request: TYPE_INFO followed by the value.
Class ParamReader

    Public Pos As Integer
    Private ReadOnly d As Byte()
    Private Shared ReadOnly Base As New DateTime(1900, 1, 1)

    Sub New(data As Byte(), start As Integer)
        d = data : Pos = start
    End Sub

    Function B() As Byte
        Pos += 1
        Return d(Pos - 1)
    End Function

    Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(d, Pos - 2)
    End Function

    Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(d, Pos - 4)
    End Function

    Function Bytes(n As Integer) As Byte()
        Dim r = New Byte(n - 1) {}
        Array.Copy(d, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Function Str(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    Function Value() As Object
        Dim type = B()
        Select Case type
            Case &H1F : Return DBNull.Value                                   ' NULLTYPE
            Case &H30, &H32 : Return Fixed(If(type = &H30, &H26, &H68), 1)  ' INT1, BIT
            Case &H34 : Return Fixed(&H26, 2)                                ' INT2
            Case &H38, &H7F : Return Fixed(&H26, If(type = &H38, 4, 8))     ' INT4, INT8
            Case &H3B, &H3E : Return Fixed(&H6D, If(type = &H3B, 4, 8))     ' FLT4, FLT8
            Case &H7A, &H3C : Return Fixed(&H6E, If(type = &H7A, 4, 8))     ' MONEY4, MONEY
            Case &H3A, &H3D : Return Fixed(&H6F, If(type = &H3A, 4, 8))     ' DATETIM4, DATETIME
            Case &H26, &H68, &H6D, &H6E, &H6F                                ' INTN BITN FLTN MONEYN DATETIMN
                B()
                Dim n = B()
                Return If(n = 0, DBNull.Value, Fixed(type, n))
            Case &H6A, &H6C                                                  ' DECIMALN, NUMERICN
                B() : B()
                Dim scale = B()
                Dim n = B()
                If n = 0 Then Return DBNull.Value
                Dim negative = B() = 0
                Dim m = New Byte(15) {}
                Array.Copy(Bytes(n - 1), m, n - 1)
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), negative, scale)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD                          ' NVARCHAR NCHAR VARCHAR CHAR VARBINARY BINARY
                Dim max = U16()
                If type <> &HA5 AndAlso type <> &HAD Then Bytes(5)
                Dim raw As Byte()
                If max = &HFFFF Then
                    raw = Plp()
                Else
                    Dim n = U16()
                    raw = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                Return If(raw Is Nothing, DBNull.Value, Decode(type, raw))
            Case &H63, &H23, &H22                                            ' NTEXT TEXT IMAGE
                I32()
                If type <> &H22 Then Bytes(5)
                Dim n = I32()
                Return If(n = -1, DBNull.Value, Decode(type, Bytes(n)))
            Case Else
                ' Types outside this list, such as uniqueidentifier or date, fail here, while SQL
                ' Server accepts them as RPC parameters.
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
        End Select
    End Function

    Private Function Fixed(type As Byte, n As Integer) As Object
        Select Case type
            Case &H68 : Return B() <> 0
            Case &H26
                Select Case n
                    Case 1 : Return B()
                    Case 2 : Pos += 2 : Return BitConverter.ToInt16(d, Pos - 2)
                    Case 4 : Return I32()
                    Case Else : Pos += 8 : Return BitConverter.ToInt64(d, Pos - 8)
                End Select
            Case &H6D
                If n = 4 Then Pos += 4 : Return BitConverter.ToSingle(d, Pos - 4)
                Pos += 8 : Return BitConverter.ToDouble(d, Pos - 8)
            Case &H6E
                If n = 4 Then Return I32() / 10000D
                Dim hi = CLng(I32())
                Dim lo = CLng(CUInt(I32() And &HFFFFFFFFL))
                Return ((hi << 32) Or lo) / 10000D
            Case Else
                If n = 4 Then
                    Dim days = U16()
                    Return Base.AddDays(days).AddMinutes(U16())
                End If
                Dim day = I32()
                Dim ticks300 = CLng(I32()) And &HFFFFFFFFL
                Return Base.AddDays(day).AddMilliseconds(Math.Round(ticks300 * 10 / 3.0))
        End Select
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(d, Pos)
        Pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms = New MemoryStream()
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(Bytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function Decode(type As Byte, raw As Byte()) As Object
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(raw)
            ' Single-byte text is always read as code page 1252, ignoring the collation bytes
            ' skipped earlier, whereas SQL Server decodes it by the parameter's collation.
            Case &HA7, &HAF, &H23 : Return Encoding.GetEncoding(1252).GetString(raw)
            Case Else : Return raw
        End Select
    End Function

End Class
