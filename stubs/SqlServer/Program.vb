' Stand-in for SQL Server: a small TDS server on localhost that Mono's System.Data.SqlClient
' connects to. It hands the program's T-SQL to SQLite (Microsoft.Data.Sqlite).
' Usage: SqlServer <port> <userid> <password> <database-file.sqlite> <schema.sql>
Module Program
    Public UserId As String
    Public Password As String
    Public DbFile As String
    ' One request at a time touches the database, so the per-connection SQLite handles never wait
    ' on each other's locks.
    Public ReadOnly DbLock As New Object

    Function Main(args As String()) As Integer
        If args.Length < 5 Then
            Console.Error.WriteLine("usage: SqlServer <port> <userid> <password> <database-file.sqlite> <schema.sql>")
            Return 2
        End If
        Dim port = CInt(args(0))
        UserId = args(1)
        Password = args(2)
        DbFile = Path.GetFullPath(args(3))
        Dim isNew = Not File.Exists(DbFile) OrElse New FileInfo(DbFile).Length = 0
        Using c = SqlRunner.Open()
            If isNew Then
                Console.WriteLine("Creating " & DbFile & " from " & args(4))
                Schema.Run(c, File.ReadAllText(args(4)))
            End If
            SqlRunner.LoadDateColumns(c)
        End Using

        Dim listeners As New List(Of Net.Sockets.TcpListener)
        For Each a In Net.Dns.GetHostAddresses("localhost")
            Try
                Dim l As New Net.Sockets.TcpListener(a, port)
                l.Start()
                listeners.Add(l)
            Catch ex As Net.Sockets.SocketException
                Console.Error.WriteLine("cannot listen on " & a.ToString() & ": " & ex.Message)
            End Try
        Next
        If listeners.Count = 0 Then Return 1
        Console.WriteLine("SQL Server stand-in listening on localhost:" & port & ", database " & DbFile)
        For Each l In listeners
            Dim lis = l
            Dim t As New Threading.Thread(Sub() AcceptLoop(lis))
            t.Start()
        Next
        Return 0
    End Function

    Private Sub AcceptLoop(l As Net.Sockets.TcpListener)
        Do
            Dim client = l.AcceptTcpClient()
            client.NoDelay = True
            Dim t As New Threading.Thread(Sub() Call New TdsConnection(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Sub
End Module

' Stand-in for SQL Server: builds the SQLite tables from the T-SQL schema file.
Module Schema
    Sub Run(c As Microsoft.Data.Sqlite.SqliteConnection, text As String)
        Exec(c, "CREATE TABLE IF NOT EXISTS tds_stamp (n INTEGER); INSERT INTO tds_stamp SELECT 0 WHERE NOT EXISTS (SELECT 1 FROM tds_stamp)")
        For Each st In SqlRunner.Split(text)
            Try
                If Regex.IsMatch(st, "^\s*CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then
                    For Each q In CreateTable(st)
                        Exec(c, q)
                    Next
                Else
                    SqlRunner.Run(c, st, New List(Of KeyValuePair(Of String, Object)))
                End If
            Catch ex As Exception
                Console.WriteLine("schema: " & ex.Message & " in: " & Left(st.Trim(), 80))
            End Try
        Next
    End Sub

    Private Sub Exec(c As Microsoft.Data.Sqlite.SqliteConnection, sql As String)
        Using cmd = c.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Bare(name As String) As String
        Dim parts = name.Trim().Split("."c)
        Return parts(parts.Length - 1).Trim("[]"" ".ToCharArray())
    End Function

    ' T-SQL CREATE TABLE to SQLite: IDENTITY becomes INTEGER PRIMARY KEY AUTOINCREMENT, (max)
    ' sizes are dropped, declared type names are kept (the server reads them back to type result
    ' columns), a number column refuses text that is not a number (as SQL Server refuses to
    ' convert it), and each timestamp column gets triggers that give it a new 8-byte value on every
    ' insert and update.
    Function CreateTable(st As String) As List(Of String)
        Dim m = Regex.Match(st, "^\s*CREATE\s+TABLE\s+(.+?)\s*\((.*)\)[^)]*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Dim table = Bare(m.Groups(1).Value)
        Dim items As New List(Of String), depth = 0, start = 0, body = m.Groups(2).Value
        For i = 0 To body.Length - 1
            If body(i) = "("c Then depth += 1
            If body(i) = ")"c Then depth -= 1
            If body(i) = ","c AndAlso depth = 0 Then items.Add(body.Substring(start, i - start)) : start = i + 1
        Next
        items.Add(body.Substring(start))
        Dim hasIdentity = Regex.IsMatch(body, "\bIDENTITY\b", RegexOptions.IgnoreCase)
        Dim cols As New List(Of String), stamps As New List(Of String)
        Const IC As RegexOptions = RegexOptions.IgnoreCase
        For Each it In items
            Dim t = it.Trim()
            If t = "" Then Continue For
            ' Table-level CONSTRAINT, UNIQUE, FOREIGN, CHECK and INDEX items are dropped here.
            ' Only a PRIMARY KEY is kept, and even that is dropped when any column is IDENTITY. So
            ' SQLite enforces none of these rules, unlike SQL Server.
            If Regex.IsMatch(t, "^(CONSTRAINT|PRIMARY|UNIQUE|FOREIGN|CHECK|INDEX)\b", IC) Then
                Dim pk = Regex.Match(t, "PRIMARY\s+KEY\s*(?:NON)?(?:CLUSTERED)?\s*\(([^)]*)\)", IC)
                If pk.Success AndAlso Not hasIdentity Then cols.Add("PRIMARY KEY (" & Regex.Replace(pk.Groups(1).Value, "\s+(ASC|DESC)\b", "", IC) & ")")
                Continue For
            End If
            Dim c = Regex.Match(t, "^(\[[^\]]+\]|""[^""]+""|\w+)\s+(\[?\w+\]?)\s*(\([\w\s,]+\))?(.*)$", RegexOptions.Singleline)
            Dim col = "[" & Bare(c.Groups(1).Value) & "]"
            Dim typ = c.Groups(2).Value.Trim("[]".ToCharArray()).ToLowerInvariant()
            Dim args = c.Groups(3).Value, rest = c.Groups(4).Value
            If args.ToLowerInvariant().Contains("max") Then args = ""
            If Regex.IsMatch(rest, "\bIDENTITY\b", IC) Then
                cols.Add(col & " INTEGER PRIMARY KEY AUTOINCREMENT")
            ElseIf typ = "timestamp" OrElse typ = "rowversion" Then
                cols.Add(col & " " & typ)
                stamps.Add(Bare(col))
            Else
                Dim s = col & " " & typ & args
                ' Of a column's own constraints, only NOT NULL, PRIMARY KEY, IDENTITY and DEFAULT
                ' are carried over. A column-level UNIQUE, CHECK or REFERENCES is silently lost,
                ' where SQL Server would enforce it.
                If Regex.IsMatch(rest, "\bNOT\s+NULL\b", IC) Then s &= " NOT NULL"
                If Regex.IsMatch(rest, "\bPRIMARY\s+KEY\b", IC) Then s &= " PRIMARY KEY"
                If Regex.IsMatch(typ, "int$|money$|^(decimal|numeric|float|real)$") Then s &= " CHECK (typeof(" & col & ") <> 'text')"
                Dim d = Regex.Match(rest, "\bDEFAULT\s*(\((?:[^()]|\((?:[^()]|\([^()]*\))*\))*\)|N?'(?:[^']|'')*'|[\w.+-]+)", IC)
                If d.Success Then s &= " DEFAULT (" & SqlRunner.Translate(d.Groups(1).Value, Nothing) & ")"
                cols.Add(s)
            End If
        Next
        Dim res As New List(Of String) From {"CREATE TABLE [" & table & "] (" & String.Join(", ", cols) & ")"}
        For Each s In stamps
            Dim body2 = " ON [" & table & "] BEGIN UPDATE tds_stamp SET n = n + 1; UPDATE [" & table & "] SET [" & s &
                "] = (SELECT unhex(printf('%016X', n)) FROM tds_stamp) WHERE rowid = NEW.rowid; END"
            res.Add("CREATE TRIGGER [" & table & "_" & s & "_ins] AFTER INSERT" & body2)
            res.Add("CREATE TRIGGER [" & table & "_" & s & "_upd] AFTER UPDATE" & body2)
        Next
        Return res
    End Function
End Module
