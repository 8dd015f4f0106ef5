' Stands in for Microsoft SQL Server for WelroRen on this machine: a small TDS 7.4 server on
' 127.0.0.1 only, that keeps the data in one SQLite file and answers what the program's
' System.Data.SqlClient sends (batches, sp_executesql, transactions). Start:
'   dotnet SqlServerStandIn.dll --port 14330 --db <file.sqlite> --schema <folder with *.sql>
' If the database file does not exist it is made from every *.sql file of the schema folder, in
' name order, batches separated by GO lines. BACKUP DATABASE ... TO [device] (or TO DISK = '...')
' writes a real copy of the database to <folder of the --db file>/<device>.bak (replaced each time);
' the log-shrink batch (USE, ALTER DATABASE, DBCC SHRINKFILE) runs VACUUM.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Module Program
    Public DbPath As String

    Function Main(args As String()) As Integer
        Dim port = 14330, schema = ""
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--db" : DbPath = Path.GetFullPath(args(i + 1))
                Case "--schema" : schema = args(i + 1)
            End Select
        Next
        If DbPath Is Nothing Then Console.Error.WriteLine("usage: --port N --db FILE --schema DIR") : Return 2
        If Not File.Exists(DbPath) AndAlso Not CreateDatabase(schema) Then Return 1
        Using cn = OpenDb()
            Using cmd As New SqliteCommand("SELECT name, target FROM __synonyms", cn), r = cmd.ExecuteReader()
                While r.Read() : TSql.Synonyms(r.GetString(0)) = r.GetString(1) : End While
            End Using
        End Using
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim s As New Session(client)
            Dim th As New Thread(AddressOf s.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    Public Function OpenDb(Optional file As String = Nothing) As SqliteConnection
        Dim cn As New SqliteConnection("Data Source=" & If(file, DbPath) & ";Pooling=False")
        cn.CreateCollation("TSQLDATE", AddressOf TSql.CompareDates)
        cn.CreateCollation("TSQLBIT", AddressOf TSql.CompareBits)
        cn.CreateFunction("tsql_date", Function(v As Object) TSql.NormDate(v), True)
        ' Text compares without case for every letter and without trailing spaces, as SQL Server does.
        cn.CreateCollation("NOCASE", Function(a As String, b As String) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        cn.CreateFunction("like", Function(p As Object, v As Object) TSql.SqlLike(p, v, Nothing), True)
        cn.CreateFunction("like", Function(p As Object, v As Object, e As Object) TSql.SqlLike(p, v, e), True)
        cn.Open()
        Using cmd As New SqliteCommand("PRAGMA busy_timeout=15000", cn) : cmd.ExecuteNonQuery() : End Using
        Return cn
    End Function

    ' Builds the database in a temporary file from the schema folder, then moves it in place.
    Private Function CreateDatabase(schema As String) As Boolean
        Dim tmp = DbPath & ".new"
        If File.Exists(tmp) Then File.Delete(tmp)
        Dim s As New Session(Nothing)
        s.Db = OpenDb(tmp)
        Dim ok = s.Exec("PRAGMA journal_mode=WAL") AndAlso s.Exec("CREATE TABLE __synonyms(name TEXT PRIMARY KEY COLLATE NOCASE, target TEXT)") AndAlso s.Exec("BEGIN")
        For Each f In Directory.GetFiles(schema, "*.sql").OrderBy(Function(x) Path.GetFileName(x), StringComparer.Ordinal)
            For Each batch In Regex.Split(File.ReadAllText(f), "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                If ok AndAlso Not s.RunSql(batch, Nothing, False) Then
                    Console.Error.WriteLine("schema error in " & Path.GetFileName(f) & ": " & s.LastError & vbLf & batch.Trim())
                    ok = False
                End If
            Next
        Next
        ok = ok AndAlso s.Exec("COMMIT")
        s.Db.Close()
        If Not ok Then File.Delete(tmp) : Return False
        File.Move(tmp, DbPath)
        Return True
    End Function
End Module
