' Stand-in for Microsoft SQL Server: maps the T-SQL forms that the program and its schema script use
' onto SQLite, runs each statement, and writes its result set or row count as TDS tokens.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Module SqlText

    Private Const Ic As RegexOptions = RegexOptions.IgnoreCase
    Private Const DateFormat = "yyyy-MM-dd HH:mm:ss.fff"
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Function Open(path As String) As SqliteConnection
        Dim c = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = path, .DefaultTimeout = 30, .ForeignKeys = True}.ToString())
        c.Open()
        Return c
    End Function

    ' Builds the SQLite file from the T-SQL script, dates stored as the stand-in writes them.
    Sub CreateDatabase(script As String, path As String)
        Dim text = File.ReadAllText(script)
        Using c = Open(path)
            Using cmd = c.CreateCommand()
                cmd.CommandText = "PRAGMA journal_mode=WAL"
                cmd.ExecuteNonQuery()
            End Using
            Using tx = c.BeginTransaction()
                For Each stmt In Statements(text)
                    Using cmd = c.CreateCommand()
                        cmd.Transaction = tx
                        cmd.CommandText = Translate(stmt)
                        Try
                            cmd.ExecuteNonQuery()
                        Catch ex As SqliteException
                            Throw New InvalidDataException(ex.Message & " in: " & cmd.CommandText, ex)
                        End Try
                    End Using
                Next
                For Each table In Query(c, tx, "SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%'")
                    For Each col In Query(c, tx, "SELECT name FROM pragma_table_info('" & table & "') WHERE type LIKE '%date%'")
                        Dim q = """" & col & """"
                        Using cmd = c.CreateCommand()
                            cmd.Transaction = tx
                            cmd.CommandText = "UPDATE """ & table & """ SET " & q & " = strftime('%Y-%m-%d %H:%M:%f', " & q & ") WHERE strftime('%Y-%m-%d', " & q & ") IS NOT NULL"
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                Next
                tx.Commit()
            End Using
        End Using
    End Sub

    Private Function Query(c As SqliteConnection, tx As SqliteTransaction, sql As String) As List(Of String)
        Dim list = New List(Of String)
        Using cmd = c.CreateCommand()
            cmd.Transaction = tx
            cmd.CommandText = sql
            Using r = cmd.ExecuteReader()
                While r.Read()
                    list.Add(r.GetString(0))
                End While
            End Using
        End Using
        Return list
    End Function

    ' Index just past the quoted text (a 'literal', [name] or "name") that starts at i.
    Private Function EndOfQuoted(s As String, i As Integer) As Integer
        Dim close = If(s(i) = "["c, "]"c, s(i))
        Dim j = i + 1
        While j < s.Length
            If s(j) = close Then
                If j + 1 < s.Length AndAlso s(j + 1) = close Then j += 2 : Continue While
                Return j + 1
            End If
            j += 1
        End While
        Return s.Length
    End Function

    ' Splits a batch at semicolons outside quotes and parentheses, dropping comments.
    Function Statements(sql As String) As List(Of String)
        Dim list = New List(Of String)
        Dim cur = New StringBuilder()
        Dim flush = Sub()
                        Dim s = cur.ToString().Trim()
                        If s <> "" Then list.Add(s)
                        cur.Clear()
                    End Sub
        Dim depth = 0
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            Dim nxt = If(i + 1 < sql.Length, sql(i + 1), ControlChars.NullChar)
            If c = "'"c OrElse c = "["c OrElse c = """"c Then
                Dim j = EndOfQuoted(sql, i)
                cur.Append(sql, i, j - i)
                i = j
                Continue While
            ElseIf c = "-"c AndAlso nxt = "-"c Then
                While i < sql.Length AndAlso sql(i) <> ControlChars.Lf
                    i += 1
                End While
                Continue While
            ElseIf c = "/"c AndAlso nxt = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, sql.Length, j + 2)
                cur.Append(" "c)
                Continue While
            ElseIf c = ";"c AndAlso depth = 0 Then
                flush() : i += 1
                Continue While
            End If
            If c = "("c Then depth += 1
            If c = ")"c Then depth -= 1
            cur.Append(c)
            i += 1
        End While
        flush()
        Return list
    End Function

    ' Applies f to the text outside 'literals'; N'...' becomes '...'.
    Private Function MapCode(sql As String, f As Func(Of String, String)) As String
        Dim sb = New StringBuilder()
        Dim code = New StringBuilder()
        Dim i = 0
        While i < sql.Length
            If sql(i) = "'"c Then
                Dim s = code.ToString()
                If Regex.IsMatch(s, "(^|[^\w@#])N$", Ic) Then s = s.Substring(0, s.Length - 1)
                sb.Append(f(s)) : code.Clear()
                Dim j = EndOfQuoted(sql, i)
                sb.Append(sql, i, j - i)
                i = j
            Else
                code.Append(sql(i)) : i += 1
            End If
        End While
        sb.Append(f(code.ToString()))
        Return sb.ToString()
    End Function

    ' T-SQL forms used by the program's statements and its schema script, in SQLite's words.
    Function Translate(stmt As String) As String
        Dim s = MapCode(stmt, Function(code)
                                  code = Regex.Replace(code, "(\[dbo\]|\bdbo)\s*\.\s*", "", Ic)
                                  ' Both forms become last_insert_rowid(), which reports the rowid
                                  ' of the latest insert into any ordinary table on this
                                  ' connection, where SQL Server's SCOPE_IDENTITY and @@IDENTITY
                                  ' report only identity values, and SCOPE_IDENTITY only from the
                                  ' current scope.
                                  code = Regex.Replace(code, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", Ic)
                                  ' GETDATE gives local time with the milliseconds always .000,
                                  ' where SQL Server's value carries fractions of a second.
                                  Return Regex.Replace(code, "\bGETDATE\s*\(\s*\)", "strftime('%Y-%m-%d %H:%M:%S.000','now','localtime')", Ic)
                              End Function)
        Dim top = Regex.Match(s, "^\s*SELECT\s+(DISTINCT\s+)?TOP\s*\(?\s*(\d+)\s*\)?\s", Ic)
        ' Only a TOP straight after the statement's first SELECT is rewritten, into a LIMIT at the
        ' end; a TOP in a subquery or with PERCENT stays as T-SQL, which SQLite does not accept.
        If top.Success Then s = "SELECT " & top.Groups(1).Value & s.Substring(top.Length) & " LIMIT " & top.Groups(2).Value
        If Regex.IsMatch(s, "^\s*CREATE\s+TABLE\s", Ic) Then s = CreateTable(s)
        Return s
    End Function

    ' Splits at commas outside parentheses and quotes.
    Private Function SplitTop(s As String) As List(Of String)
        Dim parts = New List(Of String)
        Dim depth = 0, start = 0, i = 0
        While i < s.Length
            Select Case s(i)
                Case "'"c, "["c, """"c : i = EndOfQuoted(s, i) : Continue While
                Case "("c : depth += 1
                Case ")"c : depth -= 1
                Case ","c
                    If depth = 0 Then parts.Add(s.Substring(start, i - start)) : start = i + 1
            End Select
            i += 1
        End While
        parts.Add(s.Substring(start))
        Return parts
    End Function

    ' Column types keep their T-SQL names (the result sets' types come from them); an IDENTITY column
    ' becomes INTEGER PRIMARY KEY AUTOINCREMENT; text compares case-insensitively as in SQL Server.
    Private Function CreateTable(stmt As String) As String
        Dim open = stmt.IndexOf("("c)
        Dim inner = SplitTop(stmt.Substring(open + 1))
        Dim last = inner(inner.Count - 1)
        inner(inner.Count - 1) = last.Substring(0, last.LastIndexOf(")"c))
        Dim identity = inner.Any(Function(p) Regex.IsMatch(p, "\bIDENTITY\b", Ic))
        Dim cols = New List(Of String)
        For Each p In inner
            If Regex.IsMatch(p, "^\s*(CONSTRAINT\s+\S+\s+)?(PRIMARY\s+KEY|UNIQUE|FOREIGN\s+KEY|CHECK)\b", Ic) Then
                If Not (identity AndAlso Regex.IsMatch(p, "\bPRIMARY\s+KEY\b", Ic)) Then cols.Add(p)
                Continue For
            End If
            Dim m = Regex.Match(p, "^\s*(\[[^\]]+\]|""[^""]+""|\w+)\s+\[?(\w+)\]?\s*(\([\w\s,]*\))?(.*)$", RegexOptions.Singleline)
            If Not m.Success Then cols.Add(p) : Continue For
            Dim type = m.Groups(2).Value
            Dim size = m.Groups(3).Value
            Dim rest = m.Groups(4).Value
            If identity Then rest = Regex.Replace(rest, "\bPRIMARY\s+KEY\b", "", Ic)
            If Regex.IsMatch(rest, "\bIDENTITY\b", Ic) Then
                cols.Add(m.Groups(1).Value & " INTEGER PRIMARY KEY AUTOINCREMENT " & Regex.Replace(rest, "\bIDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?", "", Ic))
            Else
                ' NOCASE folds only the ASCII letters A to Z, so accented and other non-ASCII
                ' letters still compare by case, unlike SQL Server's case-insensitive collations.
                Dim nocase = If(Regex.IsMatch(type, "^n?(var)?char$|^n?text$", Ic), " COLLATE NOCASE", "")
                cols.Add(m.Groups(1).Value & " " & type & size & nocase & " " & rest)
            End If
        Next
        Return stmt.Substring(0, open) & "(" & String.Join(",", cols) & ")"
    End Function

    ' Runs a batch (or the statement of sp_executesql with its parameters) and writes its answer:
    ' per statement a result set and/or DONE (DONEINPROC inside an RPC, which ends with DONEPROC).
    Sub Execute(db As SqliteConnection, sql As String, pars As List(Of KeyValuePair(Of String, Object)), t As TokenWriter, inProc As Boolean, last As Boolean)
        Dim doneToken As Byte = If(inProc, &HFF, &HFD)
        Dim final = If(inProc OrElse Not last, 1, 0)
        Dim failed = False
        Dim stmts = Statements(sql)
        For i = 0 To stmts.Count - 1
            Dim more = If(i < stmts.Count - 1, 1, final)
            Dim verb = Regex.Match(stmts(i), "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
            Try
                Using cmd = db.CreateCommand()
                    cmd.CommandText = Translate(stmts(i))
                    If pars IsNot Nothing Then Bind(cmd, pars)
                    Using r = cmd.ExecuteReader()
                        If r.FieldCount > 0 Then
                            Dim result = New TokenWriter()
                            Dim count = WriteResult(r, result)
                            t.W.Write(result.Buffer.ToArray())
                            t.Done(doneToken, &H10 Or more, &HC1, count)
                        ElseIf verb = "INSERT" OrElse verb = "UPDATE" OrElse verb = "DELETE" Then
                            t.Done(doneToken, &H10 Or more, If(verb = "INSERT", &HC3, If(verb = "DELETE", &HC4, &HC5)), r.RecordsAffected)
                        Else
                            t.Done(doneToken, more, 0, 0)
                        End If
                    End Using
                End Using
            Catch ex As Exception
                t.ErrorToken(ErrorNumber(ex), 1, 16, ex.Message)
                t.Done(doneToken, 2 Or final, 0, 0)
                failed = True
                ' The first failing statement ends the rest of the batch, where SQL Server, for
                ' errors such as a key violation, ends only that statement and runs the ones after
                ' it.
                Exit For
            End Try
        Next
        If stmts.Count = 0 Then t.Done(doneToken, final, 0, 0)
        If inProc Then
            t.ReturnStatus(If(failed, -6, 0))
            t.Done(&HFE, If(failed, 2, 0) Or If(last, 0, 1), 0, 0)
        End If
    End Sub

    ''' <summary>
    ''' Error numbers are guessed from SQLite's code and message, so a UNIQUE or CHECK violation
    ''' (code 19 without NOT NULL or FOREIGN KEY in the text) comes out as 2627, though SQL Server
    ''' reports a CHECK violation as 547.
    ''' </summary>
    Private Function ErrorNumber(ex As Exception) As Integer
        Dim e = TryCast(ex, SqliteException)
        If e Is Nothing Then Return 50000
        If ex.Message.Contains("NOT NULL") Then Return 515
        If ex.Message.Contains("FOREIGN KEY") Then Return 547
        If e.SqliteErrorCode = 19 Then Return 2627
        If ex.Message.Contains("no such table") Then Return 208
        If ex.Message.Contains("no such column") Then Return 207
        If ex.Message.Contains("syntax error") Then Return 102
        Return 50000
    End Function

    ' Each parameter is bound under every spelling the statement uses (T-SQL names ignore case).
    Private Sub Bind(cmd As SqliteCommand, pars As List(Of KeyValuePair(Of String, Object)))
        For Each p In pars
            Dim name = If(p.Key.StartsWith("@"), p.Key, "@" & p.Key)
            Dim value = p.Value
            If TypeOf value Is DateTime Then
                value = CDate(value).ToString(DateFormat, Inv)
            ElseIf TypeOf value Is Decimal OrElse TypeOf value Is Single Then
                ' Decimal and Single values are stored as Double, so digits past about 15 to 17
                ' significant places are lost, unlike SQL Server's exact decimal columns.
                value = Convert.ToDouble(value)
            ElseIf TypeOf value Is Boolean Then
                value = If(CBool(value), 1L, 0L)
            End If
            For Each spelling In Regex.Matches(cmd.CommandText, "(?<![\w@#])" & Regex.Escape(name) & "(?!\w)", Ic).Select(Function(m) m.Value).Distinct()
                cmd.Parameters.AddWithValue(spelling, value)
            Next
        Next
    End Sub

    ' Column kinds sent to the client: from the declared type, else from the values.
    Private Function Kind(declared As String, rows As List(Of Object()), col As Integer) As String
        Dim values = rows.Select(Function(r) r(col)).Where(Function(x) Not TypeOf x Is DBNull).ToList()
        Dim longText = values.Any(Function(x) TypeOf x Is String AndAlso CStr(x).Length > 4000)
        Dim d = declared.Replace("[", "").Split("("c)(0).Trim().ToLowerInvariant()
        If declared = "INTEGER" OrElse declared = "REAL" OrElse declared = "TEXT" OrElse declared = "BLOB" Then d = ""
        Select Case d
            Case "int", "integer" : Return "int4"
            Case "smallint" : Return "int2"
            Case "tinyint" : Return "int1"
            Case "bigint" : Return "int8"
            Case "bit", "money", "smallmoney", "float", "real", "image" : Return d
            Case "decimal", "numeric" : Return "decimal"
            Case "datetime", "smalldatetime", "date", "datetime2" : Return "datetime"
            Case "nvarchar", "varchar", "nchar", "char", "sysname", "uniqueidentifier" : Return If(longText, "ntext", "nvarchar")
            Case "ntext", "text", "xml" : Return "ntext"
            Case "varbinary", "binary" : Return "image"
        End Select
        If values.Count = 0 Then Return "int4"
        Dim v = values(0)
        If TypeOf v Is Long Then Return If(values.All(Function(x) TypeOf x Is Long AndAlso CLng(x) >= Integer.MinValue AndAlso CLng(x) <= Integer.MaxValue), "int4", "int8")
        If TypeOf v Is Double Then Return "float"
        If TypeOf v Is Byte() Then Return "image"
        Return If(longText, "ntext", "nvarchar")
    End Function

    Private Function Scale(d As Decimal) As Integer
        Return (Decimal.GetBits(d / 1.0000000000000000000000000000D)(3) >> 16) And &HFF
    End Function

    ' COLMETADATA and one ROW token a row; returns the number of rows.
    Private Function WriteResult(r As SqliteDataReader, t As TokenWriter) As Long
        Dim n = r.FieldCount
        Dim declared = New String(n - 1) {}
        For i = 0 To n - 1
            Try
                declared(i) = r.GetDataTypeName(i)
            Catch ex As Exception
                declared(i) = ""
            End Try
        Next
        Dim rows = New List(Of Object())
        While r.Read()
            Dim v = New Object(n - 1) {}
            r.GetValues(v)
            rows.Add(v)
        End While
        Dim kinds = New String(n - 1) {}
        Dim scales = New Integer(n - 1) {}
        Dim w = t.W
        w.Write(CByte(&H81)) : w.Write(CUShort(n))
        For i = 0 To n - 1
            kinds(i) = Kind(declared(i), rows, i)
            w.Write(0UI) : w.Write(CUShort(&H9)) ' user type; flags: nullable, updatable unknown
            Select Case kinds(i)
                Case "int1", "int2", "int4", "int8" : w.Write(CByte(&H26)) : w.Write(CByte(Val(kinds(i).Substring(3))))
                Case "bit" : w.Write(New Byte() {&H68, 1})
                Case "money", "smallmoney" : w.Write(New Byte() {&H6E, If(kinds(i) = "money", 8, 4)})
                Case "float", "real" : w.Write(New Byte() {&H6D, If(kinds(i) = "float", 8, 4)})
                Case "datetime" : w.Write(New Byte() {&H6F, 8})
                Case "decimal"
                    Dim col = i
                    ' Precision is always 38 and the scale is the largest one among the values,
                    ' capped at 10, where SQL Server reports the column's declared precision and
                    ' scale.
                    scales(i) = Math.Min(10, rows.Select(Function(row) If(TypeOf row(col) Is DBNull, 0, Scale(Convert.ToDecimal(row(col), Inv)))).DefaultIfEmpty(0).Max())
                    w.Write(New Byte() {&H6A, 17, 38, CByte(scales(i))})
                ' Every text column is described with the nvarchar maximum of 8000 bytes rather
                ' than its declared length.
                Case "nvarchar" : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(TokenWriter.Collation)
                Case "ntext", "image"
                    w.Write(CByte(If(kinds(i) = "ntext", &H63, &H22))) : w.Write(Integer.MaxValue - 1)
                    If kinds(i) = "ntext" Then w.Write(TokenWriter.Collation)
                    w.Write(CByte(1)) : t.UsVarChar("t") ' table name: one part
            End Select
            Dim name = r.GetName(i)
            ' A column name with characters other than letters, digits, underscore and space, or
            ' longer than 128, is sent empty, where SQL Server sends the name or alias as written.
            t.BVarChar(If(Regex.IsMatch(name, "^[\w ]{1,128}$"), name, ""))
        Next
        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To n - 1
                WriteValue(w, kinds(i), scales(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    Private Sub WriteValue(w As BinaryWriter, kind As String, scale As Integer, v As Object)
        If TypeOf v Is DBNull Then
            If kind = "nvarchar" Then w.Write(UShort.MaxValue) Else w.Write(CByte(0))
            Return
        End If
        Select Case kind
            Case "int1" : w.Write(CByte(1)) : w.Write(Convert.ToByte(v, Inv))
            Case "int2" : w.Write(CByte(2)) : w.Write(Convert.ToInt16(v, Inv))
            Case "int4" : w.Write(CByte(4)) : w.Write(Convert.ToInt32(v, Inv))
            Case "int8" : w.Write(CByte(8)) : w.Write(Convert.ToInt64(v, Inv))
            Case "bit"
                Dim s = Convert.ToString(v, Inv).Trim().ToLowerInvariant()
                w.Write(CByte(1)) : w.Write(CByte(If(s = "0" OrElse s = "false" OrElse s = "", 0, 1)))
            Case "float" : w.Write(CByte(8)) : w.Write(Convert.ToDouble(v, Inv))
            Case "real" : w.Write(CByte(4)) : w.Write(Convert.ToSingle(v, Inv))
            Case "money"
                Dim m = CLng(Decimal.Round(Convert.ToDecimal(v, Inv) * 10000D))
                w.Write(CByte(8)) : w.Write(CInt(m >> 32)) : w.Write(CUInt(m And &HFFFFFFFFL))
            Case "smallmoney" : w.Write(CByte(4)) : w.Write(CInt(Decimal.Round(Convert.ToDecimal(v, Inv) * 10000D)))
            Case "decimal"
                Dim d = Decimal.Truncate(Decimal.Round(Convert.ToDecimal(v, Inv), scale) * CDec(Math.Pow(10, scale)))
                Dim bits = Decimal.GetBits(Math.Abs(d))
                w.Write(CByte(17)) : w.Write(CByte(If(d < 0, 0, 1)))
                w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
            Case "datetime"
                Dim dt = If(TypeOf v Is String, If(CStr(v).Trim() = "", New DateTime(1900, 1, 1), DateTime.Parse(CStr(v), Inv)), Convert.ToDateTime(v, Inv))
                Dim days = (dt.Date - New DateTime(1900, 1, 1)).Days
                Dim ticks = CLng(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
            Case "nvarchar"
                Dim b = Encoding.Unicode.GetBytes(Convert.ToString(v, Inv))
                w.Write(CUShort(b.Length)) : w.Write(b)
            Case Else ' ntext, image: text pointer, timestamp, then the data
                Dim b = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(v, Inv)))
                w.Write(CByte(16)) : w.Write(New Byte(15) {}) : w.Write(New Byte(7) {})
                w.Write(b.Length) : w.Write(b)
        End Select
    End Sub

End Module
