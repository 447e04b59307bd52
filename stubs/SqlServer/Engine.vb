' Stand-in for Microsoft SQL Server (which cannot run here): runs the T-SQL it is sent on SQLite.
' It splits a batch into statements (T-SQL needs no semicolons), rewrites the T-SQL forms the program
' and db/ use into SQLite's (three-part and dbo. names, [names], #temp tables, SELECT ... INTO, TOP,
' ISNULL, N'...'), keeps @variables and stored procedures itself, and runs the rest on SQLite.
Public Class SessionContext
    Implements IDisposable
    Public ReadOnly Connection As SqliteConnection

    Public Sub New(ByVal file As String)
        Connection = New SqliteConnection("Data Source=" & file & ";Version=3;Default Timeout=30")
        Connection.Open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Connection.Close()
    End Sub
End Class

Public Class Token
    Public Kind As Char   ' W word, Q quoted name, S string, N number, V @variable, T #temp, P punctuation
    Public Text As String

    Public Sub New(ByVal k As Char, ByVal t As String)
        Kind = k
        Text = t
    End Sub

    Public Function IsWord(ByVal ParamArray words As String()) As Boolean
        If Kind <> "W"c Then Return False
        For Each w As String In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function
End Class

Public Class Procedure
    Public Names As New List(Of String)
    Public Types As New List(Of String)
    Public Defaults As New List(Of Object)
    Public Body As List(Of Token)
End Class

Public Class Engine
    Public ReadOnly DatabaseName As String
    Private ReadOnly file As String
    Private ReadOnly procedures As New Dictionary(Of String, Procedure)(StringComparer.OrdinalIgnoreCase)

    Private Shared ReadOnly Starters As String() = {"SELECT", "INSERT", "UPDATE", "DELETE", "DROP", "CREATE", "DECLARE", "SET", "EXEC", "EXECUTE", "TRUNCATE", "BEGIN", "END", "USE", "PRINT", "RETURN"}

    Public Sub New(ByVal dbFile As String, ByVal name As String)
        file = dbFile
        DatabaseName = name
    End Sub

    Public Function OpenSession() As SessionContext
        Return New SessionContext(file)
    End Function

    ' Runs each script of the folder in name order, batch by batch (batches end at a GO line).
    Public Sub LoadScripts(ByVal folder As String)
        Using session As SessionContext = OpenSession()
            For Each path As String In Directory.GetFiles(folder, "*.sql").OrderBy(Function(f) f, StringComparer.Ordinal)
                Dim batch As New StringBuilder()
                For Each line As String In IO.File.ReadAllLines(path).Concat({"GO"})
                    If line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                        Try
                            RunBatch(session, batch.ToString(), New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), Nothing)
                        Catch ex As Exception
                            Throw New Exception(IO.Path.GetFileName(path) & ": " & ex.Message, ex)
                        End Try
                        batch.Clear()
                    Else
                        batch.AppendLine(line)
                    End If
                Next
            Next
        End Using
    End Sub

    ' ---- tokens and statements -------------------------------------------------------------

    Public Shared Function Tokenize(ByVal sql As String) As List(Of Token)
        Dim tokens As New List(Of Token)
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim e As Integer = sql.IndexOf("*/", i + 2)
                i = If(e < 0, sql.Length, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim text As New StringBuilder()
                i += 1
                While i < sql.Length
                    If sql(i) = "'"c Then
                        If i + 1 < sql.Length AndAlso sql(i + 1) = "'"c Then
                            text.Append("'"c) : i += 2
                        Else
                            i += 1 : Exit While
                        End If
                    Else
                        text.Append(sql(i)) : i += 1
                    End If
                End While
                tokens.Add(New Token("S"c, text.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close As Char = If(c = "["c, "]"c, """"c)
                Dim e As Integer = sql.IndexOf(close, i + 1)
                tokens.Add(New Token("Q"c, sql.Substring(i + 1, e - i - 1)))
                i = e + 1
            ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                Dim s As Integer = i
                i += 1
                While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c OrElse (Char.IsDigit(c) AndAlso sql(i) = "."c))
                    i += 1
                End While
                Dim word As String = sql.Substring(s, i - s)
                tokens.Add(New Token(If(c = "@"c, "V"c, If(c = "#"c, "T"c, If(Char.IsDigit(c), "N"c, "W"c))), word))
            ElseIf "<>!".IndexOf(c) >= 0 AndAlso i + 1 < sql.Length AndAlso "=>".IndexOf(sql(i + 1)) >= 0 Then
                tokens.Add(New Token("P"c, sql.Substring(i, 2))) : i += 2
            Else
                tokens.Add(New Token("P"c, c.ToString())) : i += 1
            End If
        End While
        Return tokens
    End Function

    ' Splits a batch into statements: a statement keyword at parenthesis depth 0 starts a new one,
    ' except a SELECT that continues a UNION or an INSERT, and the SET of an UPDATE.
    Public Shared Function SplitStatements(ByVal tokens As List(Of Token)) As List(Of List(Of Token))
        Dim result As New List(Of List(Of Token))
        Dim current As New List(Of Token)
        Dim depth As Integer = 0
        Dim caseDepth As Integer = 0
        For Each t As Token In tokens
            If t.Kind = "P"c AndAlso t.Text = ";" AndAlso depth = 0 Then
                If current.Count > 0 Then result.Add(current)
                current = New List(Of Token) : caseDepth = 0
                Continue For
            End If
            If depth = 0 AndAlso current.Count > 0 AndAlso t.IsWord(Starters) AndAlso Not Continues(current, t, caseDepth) Then
                result.Add(current)
                current = New List(Of Token) : caseDepth = 0
            End If
            If t.Kind = "P"c AndAlso t.Text = "(" Then depth += 1
            If t.Kind = "P"c AndAlso t.Text = ")" Then depth -= 1
            If t.IsWord("CASE") Then caseDepth += 1
            If t.IsWord("END") AndAlso caseDepth > 0 Then caseDepth -= 1
            current.Add(t)
        Next
        If current.Count > 0 Then result.Add(current)
        Return result
    End Function

    Private Shared Function Continues(ByVal current As List(Of Token), ByVal t As Token, ByVal caseDepth As Integer) As Boolean
        Dim prev As Token = current(current.Count - 1)
        Dim first As Token = current(0)
        If t.IsWord("END") Then Return caseDepth > 0
        If t.IsWord("SELECT") Then
            If prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT", "AS") Then Return True
            If first.IsWord("INSERT") AndAlso Not current.Exists(Function(x) x.IsWord("SELECT", "VALUES")) Then Return True
        End If
        If t.IsWord("SET") AndAlso first.IsWord("UPDATE") AndAlso Not current.Exists(Function(x) x.IsWord("SET")) Then Return True
        If first.IsWord("CREATE") AndAlso current.Exists(Function(x) x.IsWord("PROCEDURE", "PROC")) Then Return True
        Return False
    End Function

    ' ---- running ---------------------------------------------------------------------------

    Public Function RunBatch(ByVal session As SessionContext, ByVal sql As String, ByVal vars As Dictionary(Of String, Object), ByVal sink As ResultSink) As Boolean
        For Each statement As List(Of Token) In SplitStatements(Tokenize(sql))
            RunStatement(session, statement, vars, sink)
        Next
        Return True
    End Function

    Public Function RunProcedure(ByVal session As SessionContext, ByVal name As String, ByVal names As List(Of String), ByVal values As List(Of Object), ByVal sink As ResultSink) As Boolean
        Dim key As String = name.Replace("[", "").Replace("]", "")
        If key.StartsWith("dbo.", StringComparison.OrdinalIgnoreCase) Then key = key.Substring(4)
        Dim proc As Procedure = Nothing
        SyncLock procedures
            If Not procedures.TryGetValue(key, proc) Then Throw New Exception("Could not find stored procedure '" & key & "'.")
        End SyncLock
        Dim vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i As Integer = 0 To proc.Names.Count - 1
            ' Every parameter starts as NULL, so leaving out one that has no default is not an
            ' error here, unlike SQL Server, which refuses the call.
            vars(proc.Names(i)) = proc.Defaults(i)
        Next
        For i As Integer = 0 To values.Count - 1
            Dim argName As String = names(i)
            Dim target As Integer = If(argName <> "", proc.Names.FindIndex(Function(n) n.Equals(argName, StringComparison.OrdinalIgnoreCase)), i)
            If target < 0 OrElse target >= proc.Names.Count Then Throw New Exception("Procedure " & key & " has too many arguments specified.")
            vars(proc.Names(target)) = ConvertTo(values(i), proc.Types(target))
        Next
        ' Temporary tables a procedure creates are dropped when it ends, as on SQL Server.
        Dim before As List(Of String) = TempTables(session)
        Try
            For Each statement As List(Of Token) In SplitStatements(proc.Body)
                RunStatement(session, statement, vars, sink)
            Next
        Finally
            For Each table As String In TempTables(session).Except(before)
                Using drop As New SqliteCommand("DROP TABLE temp." & Quote(table), session.Connection)
                    drop.ExecuteNonQuery()
                End Using
            Next
        End Try
        Return True
    End Function

    Private Shared Function TempTables(ByVal session As SessionContext) As List(Of String)
        Dim names As New List(Of String)
        Using cmd As New SqliteCommand("SELECT name FROM sqlite_temp_master WHERE type = 'table'", session.Connection)
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                While reader.Read()
                    names.Add(reader.GetString(0))
                End While
            End Using
        End Using
        Return names
    End Function

    ' A value bound to a numeric parameter becomes a number ('' becomes 0), as SQL Server converts it.
    Private Shared Function ConvertTo(ByVal value As Object, ByVal type As String) As Object
        If value Is Nothing OrElse value Is DBNull.Value Then Return DBNull.Value
        Dim numeric As Boolean = {"INT", "BIGINT", "SMALLINT", "TINYINT", "BIT", "NUMERIC", "DECIMAL", "FLOAT", "REAL", "MONEY"}.Contains(type.ToUpperInvariant())
        If numeric AndAlso TypeOf value Is String Then
            Dim text As String = CStr(value).Trim()
            If text = "" Then Return 0L
            Dim whole As Long
            If Long.TryParse(text, whole) Then Return whole
            Return Double.Parse(text, Globalization.CultureInfo.InvariantCulture)
        End If
        If Not numeric AndAlso Not TypeOf value Is String AndAlso Not TypeOf value Is Byte() Then
            Return Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
        End If
        Return value
    End Function

    Private Sub RunStatement(ByVal session As SessionContext, ByVal st As List(Of Token), ByVal vars As Dictionary(Of String, Object), ByVal sink As ResultSink)
        Dim first As Token = st(0)
        ' Unlike SQL Server, these statements are all skipped: USE does not switch the database,
        ' PRINT sends no message, and RETURN does not end the batch or procedure, so any
        ' statements after it still run.
        If first.IsWord("BEGIN", "END", "USE", "PRINT", "RETURN") Then Return
        ' SET options such as NOCOUNT are ignored here, so every statement still reports its row
        ' count, where SQL Server would stop sending the counts.
        If first.IsWord("SET") AndAlso st.Count > 1 AndAlso st(1).Kind <> "V"c Then Return
        ' CREATE DATABASE does nothing here, and every name refers to the one SQLite file.
        If first.IsWord("CREATE") AndAlso st.Count > 1 AndAlso st(1).IsWord("DATABASE") Then Return
        If first.IsWord("CREATE") AndAlso st.Count > 1 AndAlso st(1).IsWord("PROCEDURE", "PROC") Then
            DefineProcedure(st)
            Return
        End If
        If first.IsWord("EXEC", "EXECUTE") Then
            Dim names As New List(Of String)
            Dim values As New List(Of Object)
            For Each arg As List(Of Token) In SplitArgs(st, 2, st.Count)
                Dim name As String = ""
                If arg.Count > 2 AndAlso arg(0).Kind = "V"c AndAlso arg(1).Text = "=" Then
                    name = arg(0).Text
                    arg = arg.GetRange(2, arg.Count - 2)
                End If
                names.Add(name)
                values.Add(Evaluate(session, arg, vars))
            Next
            RunProcedure(session, st(1).Text, names, values, sink)
            Return
        End If
        If first.IsWord("DECLARE") Then
            For Each part As List(Of Token) In SplitArgs(st, 1, st.Count)
                Dim eq As Integer = part.FindIndex(Function(x) x.Text = "=")
                vars(part(0).Text) = If(eq < 0, DBNull.Value, Evaluate(session, part.GetRange(eq + 1, part.Count - eq - 1), vars))
            Next
            Return
        End If
        If first.IsWord("SET") Then
            vars(st(1).Text) = Evaluate(session, st.GetRange(3, st.Count - 3), vars)
            Return
        End If

        Using cmd As New SqliteCommand(Translate(st), session.Connection)
            For Each t As Token In st
                If t.Kind = "V"c AndAlso Not cmd.Parameters.Contains(t.Text) Then
                    If Not vars.ContainsKey(t.Text) Then Throw New Exception("Must declare the scalar variable """ & t.Text & """.")
                    cmd.Parameters.AddWithValue(t.Text, vars(t.Text))
                End If
            Next
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                If reader.FieldCount > 0 Then
                    Dim table As New ResultTable()
                    For c As Integer = 0 To reader.FieldCount - 1
                        table.Columns.Add(reader.GetName(c))
                    Next
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        reader.GetValues(row)
                        table.Rows.Add(row)
                    End While
                    If sink IsNot Nothing Then sink.AddTable(table)
                Else
                    If sink IsNot Nothing Then sink.AddCount(Math.Max(reader.RecordsAffected, 0))
                End If
            End Using
        End Using
    End Sub

    ' Splits tokens from..to at the commas of parenthesis depth 0.
    Private Shared Function SplitArgs(ByVal st As List(Of Token), ByVal from As Integer, ByVal until As Integer) As List(Of List(Of Token))
        Dim parts As New List(Of List(Of Token))
        Dim part As New List(Of Token)
        Dim depth As Integer = 0
        For i As Integer = from To until - 1
            Dim t As Token = st(i)
            If t.Text = "(" AndAlso t.Kind = "P"c Then depth += 1
            If t.Text = ")" AndAlso t.Kind = "P"c Then depth -= 1
            If t.Kind = "P"c AndAlso t.Text = "," AndAlso depth = 0 Then
                parts.Add(part) : part = New List(Of Token)
            Else
                part.Add(t)
            End If
        Next
        If part.Count > 0 Then parts.Add(part)
        Return parts
    End Function

    Private Function Evaluate(ByVal session As SessionContext, ByVal expr As List(Of Token), ByVal vars As Dictionary(Of String, Object)) As Object
        If expr.Count = 1 AndAlso expr(0).Kind = "V"c Then
            If Not vars.ContainsKey(expr(0).Text) Then Throw New Exception("Must declare the scalar variable """ & expr(0).Text & """.")
            Return vars(expr(0).Text)
        End If
        If expr.Count = 1 AndAlso expr(0).Kind = "S"c Then Return expr(0).Text
        Dim st As New List(Of Token) From {New Token("W"c, "SELECT")}
        st.AddRange(expr)
        Using cmd As New SqliteCommand(Translate(st), session.Connection)
            For Each t As Token In expr
                ' A variable inside a longer expression is not checked for a declaration, so an
                ' undeclared one fails with a dictionary key error rather than SQL Server's "Must
                ' declare the scalar variable" message.
                If t.Kind = "V"c AndAlso Not cmd.Parameters.Contains(t.Text) Then cmd.Parameters.AddWithValue(t.Text, vars(t.Text))
            Next
            Dim value As Object = cmd.ExecuteScalar()
            Return If(value, DBNull.Value)
        End Using
    End Function

    ' CREATE PROCEDURE name [(] @p type [(n[,m])] [= default] [OUTPUT], ... [)] AS body
    Private Sub DefineProcedure(ByVal st As List(Of Token))
        Dim i As Integer = 2
        Dim name As String = st(i).Text
        If i + 2 < st.Count AndAlso st(i + 1).Text = "." Then i += 2 : name = st(i).Text
        i += 1
        Dim proc As New Procedure()
        ' OUTPUT markers and type lengths are skipped, so output parameters are never sent back to
        ' the caller as they are on SQL Server.
        While i < st.Count AndAlso Not st(i).IsWord("AS")
            If st(i).Kind = "V"c Then
                proc.Names.Add(st(i).Text)
                proc.Types.Add(st(i + 1).Text)
                proc.Defaults.Add(DBNull.Value)
            ElseIf st(i).Text = "=" Then
                Dim v As Token = st(i + 1)
                ' A numeric default is kept as a Double whatever the parameter's declared type,
                ' where SQL Server would convert it to that type.
                proc.Defaults(proc.Defaults.Count - 1) = If(v.IsWord("NULL"), DBNull.Value, If(v.Kind = "N"c, CObj(Double.Parse(v.Text, Globalization.CultureInfo.InvariantCulture)), CObj(v.Text)))
                i += 1
            End If
            i += 1
        End While
        proc.Body = st.GetRange(i + 1, st.Count - i - 1)
        SyncLock procedures
            procedures(name) = proc
        End SyncLock
    End Sub

    ' ---- T-SQL to SQLite ---------------------------------------------------------------------

    Public Shared Function Translate(ByVal st As List(Of Token)) As String
        Dim tokens As New List(Of Token)(st)
        Dim prefix As String = ""
        Dim suffix As String = ""

        ' SELECT ... INTO target FROM ...  ->  CREATE [TEMP] TABLE target AS SELECT ... FROM ...
        If tokens(0).IsWord("SELECT") Then
            Dim depth As Integer = 0
            For i As Integer = 0 To tokens.Count - 1
                If tokens(i).Text = "(" Then depth += 1
                If tokens(i).Text = ")" Then depth -= 1
                If depth = 0 AndAlso tokens(i).IsWord("INTO") Then
                    Dim target As Token = tokens(i + 1)
                    prefix = "CREATE " & If(target.Kind = "T"c, "TEMP ", "") & "TABLE " & Quote(target.Text) & " AS "
                    tokens.RemoveRange(i, 2)
                    Exit For
                End If
            Next
            ' SELECT [DISTINCT] TOP n ...  ->  ... LIMIT n
            Dim top As Integer = If(tokens.Count > 2 AndAlso tokens(1).IsWord("DISTINCT"), 2, 1)
            If tokens.Count > top + 1 AndAlso tokens(top).IsWord("TOP") Then
                suffix = " LIMIT " & tokens(top + 1).Text
                tokens.RemoveRange(top, 2)
            End If
        End If
        If tokens(0).IsWord("CREATE") AndAlso tokens(1).IsWord("TABLE") AndAlso tokens(2).Kind = "T"c Then
            prefix = "CREATE TEMP TABLE "
            tokens.RemoveRange(0, 2)
        End If

        Dim sb As New StringBuilder(prefix)
        Dim k As Integer = 0
        While k < tokens.Count
            Dim t As Token = tokens(k)
            ' database.dbo.name and dbo.name are names of the one database here.
            If (t.Kind = "W"c OrElse t.Kind = "Q"c) AndAlso k + 3 < tokens.Count AndAlso tokens(k + 1).Text = "." AndAlso tokens(k + 2).IsWord("DBO") AndAlso tokens(k + 3).Text = "." Then
                k += 4 : Continue While
            End If
            If t.IsWord("DBO") AndAlso k + 1 < tokens.Count AndAlso tokens(k + 1).Text = "." Then
                k += 2 : Continue While
            End If
            Select Case t.Kind
                Case "S"c : sb.Append("'" & t.Text.Replace("'", "''") & "'")
                Case "Q"c, "T"c : sb.Append(Quote(t.Text))
                Case "W"c
                    If t.IsWord("ISNULL") Then
                        sb.Append("IFNULL")
                    ElseIf t.IsWord("LEN") Then
                        ' SQLite's LENGTH counts trailing spaces, which SQL Server's LEN leaves
                        ' out, so 'ab ' gives 3 here and 2 there.
                        sb.Append("LENGTH")
                    ElseIf t.IsWord("GETDATE") AndAlso k + 2 < tokens.Count AndAlso tokens(k + 2).Text = ")" Then
                        ' GETDATE becomes local-time text with whole seconds rather than a
                        ' datetime value with milliseconds.
                        sb.Append("datetime('now', 'localtime')")
                        k += 2
                    ElseIf t.IsWord("CLUSTERED", "NONCLUSTERED") Then
                    Else
                        sb.Append(t.Text)
                    End If
                Case Else : sb.Append(t.Text)
            End Select
            sb.Append(" "c)
            k += 1
        End While
        Return sb.ToString() & suffix
    End Function

    Private Shared Function Quote(ByVal name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function
End Class
