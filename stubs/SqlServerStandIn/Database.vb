' A small SQL Server stand-in for this machine (SQL Server can't be had here), not a real SQL Server.
' This part runs the T-SQL it is sent on SQLite, rewriting only what SQLite spells differently.

' What one statement gave back: rows (Columns set) or a count of changed rows.
Public Class StatementResult
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public Command As Integer   ' the TDS CurCmd: &HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE, 0 other
    Public Count As Long
End Class

' Kind is "int", "bigint", "decimal", "datetime", "float" or "string".
Public Class ResultColumn
    Public Name As String
    Public Kind As String
    Public Precision As Integer = 18
    Public Scale As Integer
End Class

Public Class Database
    Implements IDisposable

    Private Const Opts As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    Private ReadOnly conn As SqliteConnection
    Private ReadOnly declaredTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(file As String)
        conn = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file}.ToString())
        conn.Open()
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA foreign_keys=ON; " &
                "CREATE TABLE IF NOT EXISTS StandInProcedures (Name TEXT PRIMARY KEY COLLATE NOCASE, Body TEXT)"
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' A script: batches separated by GO lines.
    Public Sub RunScript(script As String)
        For Each batch In Regex.Split(script, "^\s*GO\s*$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
            RunBatch(batch, New Dictionary(Of String, Object), New List(Of StatementResult))
        Next
    End Sub

    ' Runs a batch statement by statement, adding each statement's result to results; throws on the first error.
    Public Sub RunBatch(sql As String, params As Dictionary(Of String, Object), results As List(Of StatementResult))
        Dim statements = SplitStatements(sql)
        If statements.Count = 0 Then Return

        ' CREATE PROCEDURE name AS body: the body is kept and run when the procedure is called.
        Dim m = Regex.Match(statements(0), "^CREATE\s+(?:OR\s+ALTER\s+)?PROC(?:EDURE)?\s+(?:\[?dbo\]?\.)?\[?(\w+)\]?\s+AS\b(.*)$", Opts)
        ' A procedure's body is stored here as text and only run when called, so a syntax error
        ' surfaces at the call; SQL Server parses the body at CREATE PROCEDURE and rejects such
        ' errors there.
        If m.Success Then
            statements(0) = m.Groups(2).Value
            Dim body = String.Join(";" & vbLf, statements).Trim()
            body = Regex.Replace(body, "^BEGIN\b(.*)\bEND$", "$1", Opts)
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "INSERT OR REPLACE INTO StandInProcedures (Name, Body) VALUES (@name, @body)"
                cmd.Parameters.AddWithValue("@name", m.Groups(1).Value)
                cmd.Parameters.AddWithValue("@body", body)
                cmd.ExecuteNonQuery()
            End Using
            results.Add(New StatementResult)
            Return
        End If

        For Each statement In statements
            RunStatement(statement, params, results)
        Next
    End Sub

    ' Runs a stored procedure by name; False when there is none of that name.
    Public Function RunProcedure(name As String, params As Dictionary(Of String, Object), results As List(Of StatementResult)) As Boolean
        Dim body As Object
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT Body FROM StandInProcedures WHERE Name = @name"
            cmd.Parameters.AddWithValue("@name", Regex.Replace(name, "^(\[?dbo\]?\.)|[\[\]]", "", RegexOptions.IgnoreCase))
            body = cmd.ExecuteScalar()
        End Using
        If body Is Nothing Then Return False
        RunBatch(CStr(body), params, results)
        Return True
    End Function

    Private Sub RunStatement(statement As String, params As Dictionary(Of String, Object), results As List(Of StatementResult))
        ' Every SET statement is ignored here, so SET NOCOUNT ON does not stop row counts being
        ' reported, whereas SQL Server applies the setting.
        If Regex.IsMatch(statement, "^SET\s", Opts) Then Return   ' SET NOCOUNT ON and the like

        ' A statement that is just a procedure's name, or EXEC name.
        Dim m = Regex.Match(statement, "^(EXEC(?:UTE)?\s+)?((?:\[?dbo\]?\.)?\[?\w+\]?)$", Opts)
        If m.Success Then
            If RunProcedure(m.Groups(2).Value, params, results) Then Return
            If m.Groups(1).Success Then Throw New Exception("Could not find stored procedure '" & m.Groups(2).Value & "'.")
        End If

        Dim result As New StatementResult
        Using cmd = conn.CreateCommand()
            cmd.CommandText = Rewrite(statement)
            For Each p In params
                cmd.Parameters.AddWithValue(p.Key, p.Value)
            Next
            Using reader = cmd.ExecuteReader()
                If reader.FieldCount > 0 Then
                    Do While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        reader.GetValues(row)
                        result.Rows.Add(row)
                    Loop
                    result.Columns = DescribeColumns(reader, result.Rows)
                    For Each row In result.Rows
                        For i = 0 To row.Length - 1
                            row(i) = ToKind(row(i), result.Columns(i))
                        Next
                    Next
                    result.Command = &HC1
                    result.Count = result.Rows.Count
                Else
                    Select Case Regex.Match(statement, "^\w+").Value.ToUpperInvariant()
                        Case "INSERT" : result.Command = &HC3
                        Case "DELETE" : result.Command = &HC4
                        Case "UPDATE" : result.Command = &HC5
                    End Select
                    result.Count = reader.RecordsAffected
                End If
            End Using
        End Using
        results.Add(result)
    End Sub

    ' What SQLite spells differently from T-SQL.
    Private Shared Function Rewrite(sql As String) As String
        Const arg = "([^,()]+(?:\([^()]*\))?)"
        sql = Regex.Replace(sql, "\bint\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)\s+(?:NOT\s+NULL\s+)?PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", Opts)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", Opts)
        ' Only the day unit of DATEDIFF is rewritten; SQL Server also takes units such as month or
        ' hour, which reach SQLite unchanged here.
        sql = Regex.Replace(sql, "\bDATEDIFF\s*\(\s*(?:day|dd|d)\s*,\s*" & arg & "\s*,\s*" & arg & "\s*\)",
                            "CAST(julianday(date($2)) - julianday(date($1)) AS INTEGER)", Opts)
        ' GETDATE() becomes a text value here, so a selected GETDATE() with no table column behind
        ' it is typed as a string by DescribeColumns, while SQL Server returns datetime.
        sql = Regex.Replace(sql, "\bGETDATE\s*\(\s*\)", "strftime('%Y-%m-%d %H:%M:%S.000', 'now', 'localtime')", Opts)
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\s*\.\s*", "", Opts)
        ' SQL Server compares strings without regard to case (its default collation); so do these columns.
        If Regex.IsMatch(sql, "^CREATE\s+TABLE\b", Opts) Then sql = Regex.Replace(sql, "\b(n?(?:var)?char\s*\(\s*\d+\s*\))", "$1 COLLATE NOCASE", Opts)
        Return sql
    End Function

    ' Splits on semicolons outside quotes and brackets, leaving out comments and empty statements.
    Private Shared Function SplitStatements(sql As String) As List(Of String)
        Dim list As New List(Of String)
        Dim sb As New StringBuilder
        Dim i = 0
        Do While i < sql.Length
            Dim c = sql(i)
            Dim nextC = If(i + 1 < sql.Length, sql(i + 1), ChrW(0))
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim j = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                If j < 0 Then j = sql.Length - 1
                sb.Append(sql, i, j - i + 1)
                i = j + 1
            ElseIf c = "-"c AndAlso nextC = "-"c Then
                Dim j = sql.IndexOf(vbLf, i)
                i = If(j < 0, sql.Length, j)
            ElseIf c = "/"c AndAlso nextC = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2)
                i = If(j < 0, sql.Length, j + 2)
                sb.Append(" "c)
            ElseIf c = ";"c Then
                If sb.ToString().Trim() <> "" Then list.Add(sb.ToString().Trim())
                sb.Clear()
                i += 1
            Else
                sb.Append(c)
                i += 1
            End If
        Loop
        If sb.ToString().Trim() <> "" Then list.Add(sb.ToString().Trim())
        Return list
    End Function

    ' The TDS type of each column: from the table column's declared type, else from the values.
    Private Function DescribeColumns(reader As SqliteDataReader, rows As List(Of Object())) As List(Of ResultColumn)
        Dim columns As New List(Of ResultColumn)
        Dim schema = reader.GetSchemaTable()
        For i = 0 To reader.FieldCount - 1
            Dim column As New ResultColumn With {.Name = reader.GetName(i)}
            Dim table = Convert.ToString(schema.Rows(i)("BaseTableName"))
            Dim declared = If(table = "", "", DeclaredType(table, Convert.ToString(schema.Rows(i)("BaseColumnName"))))
            Dim m = Regex.Match(declared, "^\s*(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\))?")
            Select Case m.Groups(1).Value.ToLowerInvariant()
                Case "int", "integer", "smallint", "tinyint" : column.Kind = "int"
                Case "bigint" : column.Kind = "bigint"
                Case "decimal", "numeric"
                    column.Kind = "decimal"
                    If m.Groups(2).Success Then column.Precision = Integer.Parse(m.Groups(2).Value)
                    If m.Groups(3).Success Then column.Scale = Integer.Parse(m.Groups(3).Value)
                Case "money" : column.Kind = "decimal" : column.Precision = 19 : column.Scale = 4
                Case "datetime", "date", "smalldatetime", "datetime2" : column.Kind = "datetime"
                Case "float", "real" : column.Kind = "float"
                Case "nvarchar", "varchar", "nchar", "char", "text", "ntext" : column.Kind = "string"
                ' An expression column such as SUM over a decimal column has no declared type, so
                ' it is typed from SQLite's values as int or float here, whereas SQL Server
                ' returns decimal for it.
                Case Else : column.Kind = KindOfValues(rows, i)
            End Select
            columns.Add(column)
        Next
        Return columns
    End Function

    Private Shared Function KindOfValues(rows As List(Of Object()), i As Integer) As String
        Dim kind = ""
        For Each row In rows
            Dim v = row(i)
            If TypeOf v Is Long Then
                If kind = "" OrElse kind = "int" Then kind = If(CLng(v) < Integer.MinValue OrElse CLng(v) > Integer.MaxValue, "bigint", "int")
            ElseIf TypeOf v Is Double Then
                If kind <> "string" Then kind = "float"
            ElseIf v IsNot DBNull.Value Then
                kind = "string"
            End If
        Next
        Return If(kind = "", "string", kind)
    End Function

    ' A value as the .NET type its column is sent as.
    Private Shared Function ToKind(value As Object, column As ResultColumn) As Object
        Dim inv = CultureInfo.InvariantCulture
        If value Is DBNull.Value Then Return value
        Select Case column.Kind
            Case "int" : Return Convert.ToInt32(value, inv)
            Case "bigint" : Return Convert.ToInt64(value, inv)
            Case "float" : Return Convert.ToDouble(value, inv)
            Case "decimal" : Return Math.Round(Convert.ToDecimal(value, inv), column.Scale, MidpointRounding.AwayFromZero)
            Case "datetime" : Return If(TypeOf value Is String, DateTime.Parse(CStr(value), inv), Convert.ToDateTime(value, inv))
            Case Else : Return Convert.ToString(value, inv)
        End Select
    End Function

    Private Function DeclaredType(table As String, column As String) As String
        Dim key = table & "." & column
        If Not declaredTypes.ContainsKey(key) Then
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT name, type FROM pragma_table_info(@table)"
                cmd.Parameters.AddWithValue("@table", table)
                Using reader = cmd.ExecuteReader()
                    Do While reader.Read()
                        declaredTypes(table & "." & reader.GetString(0)) = reader.GetString(1)
                    Loop
                End Using
            End Using
        End If
        Return If(declaredTypes.ContainsKey(key), declaredTypes(key), "")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        conn.Dispose()
    End Sub

End Class
