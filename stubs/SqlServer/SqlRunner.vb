' Stands in for SQL Server: runs the cafe program's T-SQL on SQLite (Microsoft.Data.Sqlite).
' Only the T-SQL that the program's statements use and SQLite lacks is rewritten: TOP N,
' string concatenation with +, identity keys, INSERT without a column list, and the conversion
' error of a whole-number column that is given text that is not a number.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>One result set: column names, their SQL Server kinds and the rows.</summary>
Public Class ResultSet
    Public Names As String()
    ' "int", "bigint", "bit", "float", "datetime", "nvarchar" or "nvarcharmax"
    Public Kinds As String()
    Public Rows As New List(Of Object())
End Class

''' <summary>What one batch or sp_executesql call gave back.</summary>
Public Class BatchResult
    Public Sets As New List(Of ResultSet)
    Public Affected As Integer = -1
    Public ErrorText As String
    Public ErrorNumber As Integer = 50000
End Class

Public Module SqlRunner
    Private Db As SqliteConnection
    ' One SQLite connection serves every client, one statement at a time.
    Private ReadOnly Gate As New Object
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    ''' <summary>Opens the database file, creating it from cafedb.sql when it does not exist.</summary>
    Sub Open(file As String)
        Dim isNew = Not IO.File.Exists(file)
        Dim csb As New SqliteConnectionStringBuilder With {.DataSource = file, .ForeignKeys = True}
        Db = New SqliteConnection(csb.ToString())
        Db.Open()
        Db.CreateFunction(Of Object, Integer)("tds_int", AddressOf CheckInt, True)
        If Not isNew Then Return
        Try
            Dim script = IO.File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "cafedb.sql"))
            Using tx = Db.BeginTransaction(), cmd = Db.CreateCommand()
                cmd.Transaction = tx
                cmd.CommandText = SchemaToSqlite(script)
                cmd.ExecuteNonQuery()
                tx.Commit()
            End Using
        Catch
            Db.Close()
            SqliteConnection.ClearAllPools()
            IO.File.Delete(file)
            Throw
        End Try
    End Sub

    ''' <summary>The schema script's T-SQL in SQLite's words.</summary>
    Function SchemaToSqlite(script As String) As String
        Dim opt = RegexOptions.IgnoreCase Or RegexOptions.Multiline
        script = Regex.Replace(script, "^\s*go\s*$", "", opt)
        script = Regex.Replace(script, "\bint\s+identity\s*\(\s*\d+\s*,\s*\d+\s*\)\s+primary\s+key", "integer primary key autoincrement", opt)
        script = Regex.Replace(script, "\(\s*max\s*\)", "", opt)
        ' A whole-number column refuses text that is not a number, as SQL Server's conversion does.
        Return Regex.Replace(script, "\b(\w+)\s+int\b", "$1 int check (tds_int($1))", opt)
    End Function

    ''' <summary>The CHECK of a whole-number column: passes numbers, refuses other text.</summary>
    Private Function CheckInt(v As Object) As Integer
        Dim n As Long
        If TypeOf v Is String AndAlso Not Long.TryParse(CStr(v).Trim(), NumberStyles.Integer, Inv, n) Then
            Throw New Exception("Conversion failed when converting the nvarchar value '" & CStr(v) & "' to data type int.")
        End If
        Return 1
    End Function

    ''' <summary>Runs one batch with its parameters (name with @, value; Nothing is NULL).</summary>
    Function Execute(sql As String, params As Dictionary(Of String, Object)) As BatchResult
        Dim res As New BatchResult
        SyncLock Gate
            Try
                Using cmd = Db.CreateCommand()
                    cmd.CommandText = Translate(sql, params)
                    For Each p In params
                        cmd.Parameters.AddWithValue(p.Key, If(p.Value, DBNull.Value))
                    Next
                    Using r = cmd.ExecuteReader()
                        Do
                            If r.FieldCount > 0 Then res.Sets.Add(ReadSet(r))
                        Loop While r.NextResult()
                        res.Affected = r.RecordsAffected
                    End Using
                End Using
            Catch ex As Exception
                Dim m = Regex.Match(ex.Message, "^SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline)
                res.ErrorText = If(m.Success, m.Groups(1).Value, ex.Message)
                If res.ErrorText.StartsWith("Conversion failed") Then res.ErrorNumber = 245
            End Try
        End SyncLock
        Return res
    End Function

    ''' <summary>Rewrites the T-SQL that SQLite lacks; everything else stays as written.</summary>
    Function Translate(sql As String, params As Dictionary(Of String, Object)) As String
        ' TOP N (also in a subquery, with its ORDER BY) becomes LIMIT N at the end of that select.
        Dim topRe As New Regex("\bselect(\s+distinct)?\s+top\s*\(?\s*(\d+)\s*\)?", RegexOptions.IgnoreCase)
        Do
            Dim m = topRe.Match(sql)
            If Not m.Success Then Exit Do
            Dim a = m.Index + m.Length, e = EndOfSelect(sql, a)
            sql = sql.Substring(0, m.Index) & "select" & m.Groups(1).Value & " " & sql.Substring(a, e - a) &
                  " limit " & m.Groups(2).Value & " " & sql.Substring(e)
        Loop
        ' + between strings (a string literal or a string parameter on either side) becomes ||.
        Dim operand = "(@\w+|'(?:[^']|'')*')"
        sql = Regex.Replace(sql, operand & "\s*\+\s*(?=" & operand & ")",
            Function(m) If(IsText(m.Groups(1).Value, params) OrElse IsText(m.Groups(2).Value, params),
                           m.Groups(1).Value & " || ", m.Value))
        ' INSERT without a column list fills the columns after the identity key.
        Return Regex.Replace(sql, "\binsert\s+(?:into\s+)?\[?(\w+)\]?\s+(?=values\b|select\b|\(\s*select\b)",
            Function(m)
                Dim cols = ColumnsAfterIdentity(m.Groups(1).Value)
                Return If(cols.Count = 0, m.Value, m.Value.TrimEnd() & " (" & String.Join(", ", cols) & ") ")
            End Function, RegexOptions.IgnoreCase)
    End Function

    Private Function IsText(operand As String, params As Dictionary(Of String, Object)) As Boolean
        Dim v As Object = Nothing
        Return operand.StartsWith("'") OrElse (params.TryGetValue(operand, v) AndAlso TypeOf v Is String)
    End Function

    ''' <summary>Where a select that starts at i ends: its closing parenthesis, a ; or the end.</summary>
    Private Function EndOfSelect(sql As String, i As Integer) As Integer
        Dim depth = 0
        While i < sql.Length
            Select Case sql(i)
                Case "'"c
                    i = sql.IndexOf("'"c, i + 1)
                    If i < 0 Then Return sql.Length
                Case "("c
                    depth += 1
                Case ")"c
                    If depth = 0 Then Return i
                    depth -= 1
                Case ";"c
                    If depth = 0 Then Return i
            End Select
            i += 1
        End While
        Return sql.Length
    End Function

    Private Function ColumnsAfterIdentity(table As String) As List(Of String)
        Dim cols As New List(Of String)
        Using cmd = Db.CreateCommand()
            cmd.CommandText = "select name, type, pk from pragma_table_info(@t) order by cid"
            cmd.Parameters.AddWithValue("@t", table)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    If Not (r.GetInt32(2) > 0 AndAlso r.GetString(1).ToUpperInvariant() = "INTEGER") Then cols.Add(r.GetString(0))
                End While
            End Using
        End Using
        Return cols
    End Function

    ''' <summary>Reads a result set and types each column from its declared or actual type.</summary>
    Private Function ReadSet(r As SqliteDataReader) As ResultSet
        Dim n = r.FieldCount
        Dim rs As New ResultSet With {.Names = New String(n - 1) {}, .Kinds = New String(n - 1) {}}
        Dim decl(n - 1) As String
        For i = 0 To n - 1
            ' SQL Server leaves an expression's column unnamed.
            rs.Names(i) = If(Regex.IsMatch(r.GetName(i), "^\w+$"), r.GetName(i), "")
            Try
                decl(i) = r.GetDataTypeName(i)
            Catch
                decl(i) = ""
            End Try
        Next
        While r.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                row(i) = If(r.IsDBNull(i), Nothing, r.GetValue(i))
            Next
            rs.Rows.Add(row)
        End While
        For i = 0 To n - 1
            rs.Kinds(i) = KindOf(decl(i), rs.Rows, i)
            For Each row In rs.Rows
                row(i) = ToKind(row(i), rs.Kinds(i))
            Next
        Next
        Return rs
    End Function

    Private Function KindOf(decl As String, rows As List(Of Object()), i As Integer) As String
        Dim t = If(decl, "").ToUpperInvariant()
        Dim first = rows.Select(Function(x) x(i)).FirstOrDefault(Function(v) v IsNot Nothing)
        If t = "" OrElse t = "BLOB" Then
            t = If(TypeOf first Is Long, "INTEGER", If(TypeOf first Is Double, "REAL", "TEXT"))
        End If
        If t.Contains("BIT") Then Return "bit"
        If t.Contains("INT") Then
            Dim big = rows.Any(Function(x) TypeOf x(i) Is Long AndAlso (CLng(x(i)) > Integer.MaxValue OrElse CLng(x(i)) < Integer.MinValue))
            Return If(big, "bigint", "int")
        End If
        If t.Contains("DATE") OrElse t.Contains("TIME") Then Return "datetime"
        For Each k In {"REAL", "FLOA", "DOUB", "DEC", "NUM", "MONEY"}
            If t.Contains(k) Then Return "float"
        Next
        Return If(rows.Any(Function(x) TypeOf x(i) Is String AndAlso CStr(x(i)).Length > 4000), "nvarcharmax", "nvarchar")
    End Function

    Private Function ToKind(v As Object, kind As String) As Object
        If v Is Nothing Then Return Nothing
        Try
            Select Case kind
                Case "int" : Return Convert.ToInt32(v, Inv)
                Case "bigint" : Return Convert.ToInt64(v, Inv)
                Case "bit" : Return Convert.ToInt64(v, Inv) <> 0
                Case "float" : Return Convert.ToDouble(v, Inv)
                Case "datetime" : Return If(TypeOf v Is String, DateTime.Parse(CStr(v), Inv), Convert.ToDateTime(v, Inv))
                Case Else : Return Convert.ToString(v, Inv)
            End Select
        Catch
            Return Nothing
        End Try
    End Function
End Module
