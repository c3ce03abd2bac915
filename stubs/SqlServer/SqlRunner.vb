' Stand-in for SQL Server: turns the program's T-SQL into SQLite SQL, runs it, and types the
' result columns from the declared column types (so the client gets Integer, Boolean, Decimal,
' Date, Byte() and String as it would from SQL Server).
Imports Microsoft.Data.Sqlite

Public Enum Kind
    Int
    Big
    Bit
    Dec
    Flt
    Dt
    Bin
    Str
End Enum

Public Class Column
    Public Name As String
    Public Kind As Kind
    Public Scale As Integer
    Public Long_ As Boolean ' sent as a (max) type
End Class

' What one statement gave back: a result set (Columns not Nothing) and/or a row count.
Public Class StatementResult
    Public Columns As List(Of Column)
    Public Rows As New List(Of Object())
    Public Count As Long
    Public CurCmd As Integer
    Public HasCount As Boolean
End Class

Module SqlRunner
    Const IC As RegexOptions = RegexOptions.IgnoreCase
    Const IsoFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ' Columns declared as a date type in any table: string literals compared with them are
    ' rewritten as ISO dates.
    Private DateColumns As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Function Open() As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & Program.DbFile & ";Default Timeout=30")
        c.Open()
        Return c
    End Function

    Sub LoadDateColumns(c As SqliteConnection)
        Dim tables As New List(Of String)
        Using cmd = c.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table'"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    tables.Add(r.GetString(0))
                End While
            End Using
            For Each t In tables
                cmd.CommandText = "PRAGMA table_info([" & t & "])"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        If r.GetString(2).ToLowerInvariant().Contains("date") Then DateColumns.Add(r.GetString(1))
                    End While
                End Using
            Next
        End Using
    End Sub

    ' Splits a batch at semicolons and GO lines outside quotes, brackets and comments.
    Function Split(sql As String) As List(Of String)
        sql = Regex.Replace(sql, "^\s*GO\s*;?\s*$", ";", IC Or RegexOptions.Multiline)
        Dim res As New List(Of String), sb As New StringBuilder, i = 0
        Dim close As Char = Nothing
        While i < sql.Length
            Dim ch = sql(i)
            If close <> Nothing Then
                If ch = close Then close = Nothing
            ElseIf ch = "'"c OrElse ch = """"c Then
                close = ch
            ElseIf ch = "["c Then
                close = "]"c
            ElseIf ch = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Dim e = sql.IndexOf(ControlChars.Lf, i)
                If e < 0 Then e = sql.Length
                i = e
                Continue While
            ElseIf ch = ";"c Then
                If sb.ToString().Trim() <> "" Then res.Add(sb.ToString())
                sb.Clear()
                i += 1
                Continue While
            End If
            sb.Append(ch)
            i += 1
        End While
        If sb.ToString().Trim() <> "" Then res.Add(sb.ToString())
        Return res
    End Function

    Private Function Bare(name As String) As String
        Dim parts = name.Trim().Split("."c)
        Return parts(parts.Length - 1).Trim("[]"" ".ToCharArray())
    End Function

    Private Function IsoDate(s As String) As String
        Dim d As DateTime
        Dim formats = {"M/d/yyyy", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt", "M/d/yyyy h:mm tt",
                       "yyyy-MM-dd", "yyyy-MM-dd HH:mm", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff",
                       "yyyy-MM-ddTHH:mm:ss", "yyyyMMdd"}
        If DateTime.TryParseExact(s.Trim(), formats, Inv, DateTimeStyles.None, d) Then Return d.ToString(IsoFormat, Inv)
        Return s
    End Function

    ' T-SQL to SQLite. Names of @parameters found in the code (outside literals) go into params.
    Function Translate(sql As String, params As List(Of String)) As String
        sql = Regex.Replace(sql, "\bIDENT_CURRENT\s*\(\s*N?'([^']*)'\s*\)",
            Function(m) "COALESCE((SELECT seq FROM sqlite_sequence WHERE name = '" & Bare(m.Groups(1).Value) & "'), 1)", IC)
        ' IDENT_INCR and IDENT_SEED always give 1 here, whatever the table's IDENTITY declares.
        ' SQL Server returns the declared increment and seed.
        sql = Regex.Replace(sql, "\bIDENT_(INCR|SEED)\s*\(\s*N?'[^']*'\s*\)", "1", IC)
        ' fn_listextendedproperty gives an empty result here, whereas SQL Server returns the
        ' extended properties stored for the object.
        sql = Regex.Replace(sql, "::\s*fn_listextendedproperty\s*\([^)]*\)", "(SELECT NULL AS value WHERE 0)", IC)
        ' Code and 'literal' pieces, alternately (even indexes are code).
        Dim parts As New List(Of String), sb As New StringBuilder, inLit = False, i = 0
        While i < sql.Length
            If sql(i) = "'"c Then
                If inLit AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "'"c Then
                    sb.Append("''") : i += 2 : Continue While
                End If
                If inLit Then sb.Append("'"c)
                parts.Add(sb.ToString()) : sb.Clear()
                If Not inLit Then sb.Append("'"c)
                inLit = Not inLit
            Else
                sb.Append(sql(i))
            End If
            i += 1
        End While
        parts.Add(sb.ToString())
        Dim limit = "", betweenCol = ""
        For p = 0 To parts.Count - 1 Step 2
            Dim s = parts(p)
            s = Regex.Replace(s, "(\[dbo\]|\bdbo)\s*\.\s*", "", IC)
            s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", IC)
            s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", "strftime('%Y-%m-%d %H:%M:%f', 'now', 'localtime')", IC)
            s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", IC)
            ' LENGTH counts trailing spaces, but T-SQL LEN ignores them. So LEN('ab ') gives 3
            ' here and 2 in SQL Server.
            s = Regex.Replace(s, "\bLEN\s*\(", "LENGTH(", IC)
            ' syscolumns is replaced by the numbers 1 to 1000 in a column i, not SQL Server's
            ' catalog of columns. Only its row count serves.
            s = Regex.Replace(s, "\bFROM\s+\[?syscolumns\]?",
                "FROM (WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 1000) SELECT i FROM n)", IC)
            ' TOP n PERCENT is removed with no limit, so every row comes back. Only the first
            ' plain TOP n is kept, and it becomes a LIMIT on the whole statement, even when it
            ' stood in a subquery.
            s = Regex.Replace(s, "\bTOP\s*\(?\s*(\d+)\s*\)?(\s+PERCENT)?",
                Function(m)
                    If limit = "" AndAlso Not m.Groups(2).Success Then limit = m.Groups(1).Value
                    Return ""
                End Function, IC)
            If p + 1 < parts.Count Then s = Regex.Replace(s, "(?<![\w@\]])[Nn]$", "")
            If params IsNot Nothing Then
                For Each m As Match In Regex.Matches(s, "(?<!@)@\w+")
                    params.Add(m.Value)
                Next
            End If
            parts(p) = s
            ' A literal compared with a date column is written as an ISO date, as the column stores them.
            If p + 1 < parts.Count Then
                Dim cm = Regex.Match(s, "(\w+)\]?\s*(=|<>|!=|<=|>=|<|>|\s+BETWEEN)\s*$", IC)
                Dim col = ""
                If cm.Success Then
                    col = cm.Groups(1).Value
                    betweenCol = If(cm.Groups(2).Value.Trim().ToUpperInvariant() = "BETWEEN", col, "")
                ElseIf betweenCol <> "" AndAlso Regex.IsMatch(s, "^\s*AND\s*$", IC) Then
                    col = betweenCol : betweenCol = ""
                End If
                If col <> "" AndAlso DateColumns.Contains(col) Then
                    Dim lit = parts(p + 1)
                    parts(p + 1) = "'" & IsoDate(lit.Substring(1, lit.Length - 2)) & "'"
                End If
            End If
        Next
        sql = String.Join("", parts)
        If limit <> "" Then sql = sql.TrimEnd() & " LIMIT " & limit
        Return sql
    End Function

    ' A parameter value as SQLite stores it: dates as ISO text, booleans 0/1, decimals as REAL.
    Private Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is DateTime Then Return CDate(v).ToString(IsoFormat, Inv)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CDbl(v)
        Return v
    End Function

    Function Run(c As SqliteConnection, stmt As String, args As List(Of KeyValuePair(Of String, Object))) As StatementResult
        Dim res As New StatementResult
        Dim first = Regex.Match(stmt, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
        ' SET, USE and PRINT do nothing here. USE does not switch database and PRINT sends no
        ' message, unlike SQL Server.
        If first = "SET" OrElse first = "USE" OrElse first = "PRINT" Then Return res
        Dim names As New List(Of String)
        Using cmd = c.CreateCommand()
            cmd.CommandText = Translate(stmt, names)
            For Each n In names
                If cmd.Parameters.Contains(n) Then Continue For
                For Each a In args
                    If String.Equals(a.Key, n, StringComparison.OrdinalIgnoreCase) Then
                        cmd.Parameters.AddWithValue(n, ToSqlite(a.Value))
                        Exit For
                    End If
                Next
            Next
            Using r = cmd.ExecuteReader()
                If r.FieldCount = 0 Then
                    While r.Read()
                    End While
                    Select Case first
                        Case "INSERT" : res.CurCmd = &HC3
                        Case "UPDATE" : res.CurCmd = &HC5
                        Case "DELETE" : res.CurCmd = &HC4
                    End Select
                    res.HasCount = res.CurCmd <> 0
                    res.Count = Math.Max(0, r.RecordsAffected)
                    Return res
                End If
                Dim decl(r.FieldCount - 1) As String
                res.Columns = New List(Of Column)
                For i = 0 To r.FieldCount - 1
                    res.Columns.Add(New Column With {.Name = r.GetName(i)})
                    decl(i) = r.GetDataTypeName(i).ToLowerInvariant()
                Next
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    r.GetValues(row)
                    res.Rows.Add(row)
                End While
                For i = 0 To res.Columns.Count - 1
                    SetKind(res.Columns(i), decl(i), res.Rows, i)
                Next
                res.CurCmd = &HC1
                res.HasCount = True
                res.Count = res.Rows.Count
            End Using
        End Using
        Return res
    End Function

    ' Column type from the declared type, or from the values when there is none; the row values
    ' are converted to the column's .NET type in place.
    Private Sub SetKind(col As Column, decl As String, rows As List(Of Object()), i As Integer)
        Select Case decl
            Case "int", "integer", "smallint", "tinyint" : col.Kind = Kind.Int
            Case "bigint" : col.Kind = Kind.Big
            Case "bit" : col.Kind = Kind.Bit
            Case "money", "smallmoney" : col.Kind = Kind.Dec : col.Scale = 4
            Case "decimal", "numeric" : col.Kind = Kind.Dec : col.Scale = -1
            Case "float", "real", "double" : col.Kind = Kind.Flt
            Case "datetime", "smalldatetime", "date", "datetime2" : col.Kind = Kind.Dt
            Case "timestamp", "rowversion", "image", "varbinary", "binary" : col.Kind = Kind.Bin
            ' With no declared type, the kind is guessed from the first non-null value, e.g. a
            ' Long makes the column Int.
            Case "blob", ""
                col.Kind = Kind.Str
                For Each row In rows
                    If TypeOf row(i) Is Long Then col.Kind = Kind.Int : Exit For
                    If TypeOf row(i) Is Double Then col.Kind = Kind.Flt : Exit For
                    If TypeOf row(i) Is Byte() Then col.Kind = Kind.Bin : Exit For
                    If TypeOf row(i) Is String Then Exit For
                Next
            Case Else : col.Kind = Kind.Str
        End Select
        For Each row In rows
            Dim v = row(i)
            If TypeOf v Is DBNull Then Continue For
            Try
                Select Case col.Kind
                    Case Kind.Int, Kind.Big
                        v = Convert.ToInt64(v, Inv)
                        If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then col.Kind = Kind.Big
                    Case Kind.Bit
                        If TypeOf v Is String Then v = (CStr(v).Trim() = "1" OrElse CStr(v).Trim().ToLowerInvariant() = "true") Else v = Convert.ToDouble(v, Inv) <> 0
                    Case Kind.Dec
                        v = Convert.ToDecimal(v, Inv)
                        ' The scale of decimal and numeric columns comes from the values, capped
                        ' at 10, not from the declared scale as in SQL Server. For example, values
                        ' 1.5 and 2.25 give scale 2.
                        If col.Scale <> 4 Then col.Scale = Math.Min(10, Math.Max(col.Scale, (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF))
                    Case Kind.Flt : v = Convert.ToDouble(v, Inv)
                    Case Kind.Dt
                        Dim d As DateTime
                        ' A stored date that does not parse as a string becomes NULL rather than
                        ' raising an error.
                        If TypeOf v Is String AndAlso DateTime.TryParse(CStr(v), Inv, DateTimeStyles.None, d) Then v = d Else v = DBNull.Value
                    Case Kind.Bin
                        If TypeOf v Is String Then v = Encoding.UTF8.GetBytes(CStr(v))
                        If Not TypeOf v Is Byte() Then v = DBNull.Value
                    Case Kind.Str
                        If TypeOf v Is Byte() Then v = Encoding.UTF8.GetString(CType(v, Byte())) Else v = Convert.ToString(v, Inv)
                End Select
            Catch ex As Exception
                v = DBNull.Value
            End Try
            row(i) = v
            If col.Kind = Kind.Str AndAlso TypeOf v Is String AndAlso CStr(v).Length > 4000 Then col.Long_ = True
            If col.Kind = Kind.Bin AndAlso TypeOf v Is Byte() AndAlso CType(v, Byte()).Length > 8000 Then col.Long_ = True
        Next
        If col.Scale < 0 Then col.Scale = 0
        If decl = "image" OrElse decl = "varbinary" OrElse decl = "text" OrElse decl = "ntext" Then col.Long_ = True
    End Sub
End Module
