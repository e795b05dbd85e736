' Stand-in for Microsoft SQL Server (not the product): listens for TDS on 127.0.0.1 and hands every
' statement to SQLite through Microsoft.Data.Sqlite. Only the OPD database exists; every login to
' another database (the licence server's) is refused.
' Command line: SqlServer [port] [scriptPath] [dbFilePath]
'   port        TCP port on 127.0.0.1 (1433)
'   scriptPath  T-SQL script that builds the database when the file is absent (VeldaBex/src/Data/OPD.sql)
'   dbFilePath  the SQLite file (opd.sqlite in the temporary folder)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program

    Public DbPath As String

    Function Main(args As String()) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim script = If(args.Length > 1, args(1), Path.Combine("VeldaBex", "src", "Data", "OPD.sql"))
        DbPath = Path.GetFullPath(If(args.Length > 2, args(2), Path.Combine(Path.GetTempPath(), "opd.sqlite")))
        If Not File.Exists(DbPath) Then
            Try
                SqlText.CreateDatabase(script, DbPath)
            Catch ex As Exception
                Microsoft.Data.Sqlite.SqliteConnection.ClearAllPools()
                File.Delete(DbPath)
                Console.Error.WriteLine("Cannot build " & DbPath & " from " & script & ": " & ex.Message)
                Return 1
            End Try
        End If
        Dim listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", database " & DbPath)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session = New Session(client)
            Dim t = New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

End Module
