' Part of the SQL Server stand-in: turns the T-SQL that VelvoVex writes into PostgreSQL, textually,
' with a small tokenizer. Handled: [names], dbo., N'..', TOP(n)/TOP n -> LIMIT n, CONVERT/CAST with
' T-SQL type names, CONVERT(NVARCHAR(n), date, style) -> tsql_style(), ISNULL, GETDATE(), LIKE as
' ILIKE, LEN, YEAR/MONTH/DAY, DATEFROMPARTS, SCOPE_IDENTITY, ORDER BY with SQL Server's NULL order,
' INFORMATION_SCHEMA names matched case-insensitively, and in CREATE/ALTER TABLE the column types,
' IDENTITY(1,1) and computed columns (AS (..) PERSISTED). `+` on strings and DateStyle MDY come
' from the setup that Program.vb runs on each new database. Statements are split at `;`.
Imports System.Text
Imports System.Text.RegularExpressions

Module TSql
    Class Tok
        Public Kind As Char ' w word, s string, p punctuation, space
        Public Text As String
        Sub New(k As Char, t As String)
            Kind = k : Text = t
        End Sub
    End Class

    Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok), i = 0, n = sql.Length
        While i < n
            Dim c = sql(i), j = i + 1
            If Char.IsWhiteSpace(c) Then
                While j < n AndAlso Char.IsWhiteSpace(sql(j)) : j += 1 : End While
                r.Add(New Tok(" "c, " "))
            ElseIf c = "-"c AndAlso j < n AndAlso sql(j) = "-"c Then
                While j < n AndAlso sql(j) <> vbLf : j += 1 : End While
                r.Add(New Tok(" "c, " "))
            ElseIf c = "/"c AndAlso j < n AndAlso sql(j) = "*"c Then
                j = sql.IndexOf("*/", j + 1) : j = If(j < 0, n, j + 2)
                r.Add(New Tok(" "c, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso j < n AndAlso sql(j) = "'"c) Then
                Dim s = If(c = "'"c, i, j) : j = s + 1
                Do
                    While j < n AndAlso sql(j) <> "'"c : j += 1 : End While
                    j += 1
                    If j < n AndAlso sql(j) = "'"c Then j += 1 Else Exit Do
                Loop
                r.Add(New Tok("s"c, sql.Substring(s, Math.Min(j, n) - s)))
            ElseIf c = "["c Then
                j = sql.IndexOf("]"c, j) : j = If(j < 0, n, j + 1)
                r.Add(New Tok("w"c, sql.Substring(i + 1, j - i - 2)))
            ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse c = """"c Then
                If c = """"c Then
                    j = sql.IndexOf(""""c, j) + 1 : If j = 0 Then j = n
                Else
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$.".Contains(sql(j)) AndAlso (sql(j) <> "."c OrElse Char.IsDigit(c))) : j += 1 : End While
                End If
                r.Add(New Tok("w"c, sql.Substring(i, j - i)))
            Else
                If j < n AndAlso {"<>", "<=", ">=", "!=", "||"}.Contains(sql.Substring(i, 2)) Then j += 1
                r.Add(New Tok("p"c, sql.Substring(i, j - i)))
            End If
            i = j
        End While
        Return r
    End Function

    ' Splits a batch into PostgreSQL statements (at `;`, and at GO lines for scripts).
    Function Translate(sql As String) As List(Of String)
        Dim r As New List(Of String)
        For Each part In Regex.Split(sql, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim t = Tokenize(part), a = 0, depth = 0
            For i = 0 To t.Count
                If i < t.Count Then
                    If t(i).Text = "(" Then depth += 1
                    If t(i).Text = ")" Then depth -= 1
                    If t(i).Text <> ";" OrElse depth <> 0 Then Continue For
                End If
                Dim st = t.GetRange(a, i - a), w = st.Where(Function(x) x.Kind = "w"c).Select(Function(x) x.Text.ToUpperInvariant()).ToList()
                a = i + 1
                If w.Count = 0 Then Continue For
                Dim ddl = w.Count > 1 AndAlso (w(0) = "CREATE" OrElse w(0) = "ALTER") AndAlso w(1) = "TABLE"
                Dim s = Emit(st, 0, st.Count, ddl).Trim()
                If w.Contains("INFORMATION_SCHEMA") Then s = Regex.Replace(s, "\b(\w+_NAME)\s*=\s*('(?:[^']|'')*')", "lower($1)=lower($2)", RegexOptions.IgnoreCase)
                r.Add(s)
            Next
        Next
        Return r
    End Function

    Function Close(t As List(Of Tok), i As Integer) As Integer
        Dim d = 0
        For j = i To t.Count - 1
            If t(j).Text = "(" Then d += 1
            If t(j).Text = ")" Then d -= 1 : If d = 0 Then Return j
        Next
        Return t.Count - 1
    End Function

    Function NextTok(t As List(Of Tok), i As Integer, b As Integer) As Integer
        i += 1
        While i < b AndAlso t(i).Kind = " "c : i += 1 : End While
        Return i
    End Function

    ' Ranges of the top-level comma-separated arguments between a and b.
    Function Args(t As List(Of Tok), a As Integer, b As Integer) As List(Of Integer())
        Dim r As New List(Of Integer()), s = a, i = a
        While i < b
            If t(i).Text = "(" Then i = Close(t, i)
            If t(i).Text = "," Then r.Add({s, i}) : s = i + 1
            i += 1
        End While
        r.Add({s, b})
        Return r
    End Function

    Function Raw(t As List(Of Tok), a As Integer, b As Integer) As String
        Return String.Concat(t.Skip(a).Take(b - a).Select(Function(x) x.Text))
    End Function

    Function MapType(typ As String, table As Boolean) As String
        Dim m = Regex.Match(typ.Trim(), "^(\w+)\s*(\((.*)\))?$")
        Dim arg = m.Groups(3).Value.Trim()
        Select Case m.Groups(1).Value.ToLowerInvariant()
            Case "nvarchar", "varchar", "nchar", "char", "ntext", "text", "sysname"
                ' In a table each string type becomes citext, which ignores case but keeps no
                ' length, so a value longer than nvarchar(n) is stored where SQL Server by default
                ' raises a truncation error.
                Return If(table, "citext", If(Integer.TryParse(arg, Nothing), $"varchar({arg})", "text"))
            Case "int", "integer" : Return "integer"
            ' tinyint becomes smallint, which also takes negatives and values above 255 that SQL
            ' Server's tinyint rejects.
            Case "tinyint", "smallint" : Return "smallint"
            Case "bit" : Return "boolean"
            Case "decimal", "numeric" : Return If(arg = "", "numeric(18,0)", $"numeric({arg})")
            Case "money" : Return "numeric(19,4)"
            Case "float" : Return "float8"
            Case "real" : Return "float4"
            Case "datetime", "smalldatetime", "datetime2" : Return "timestamp"
            Case "varbinary", "binary", "image" : Return "bytea"
            Case "uniqueidentifier" : Return "uuid"
        End Select
        Return typ
    End Function

    ReadOnly TypeWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"nvarchar", "varchar", "nchar", "char", "ntext", "text", "int", "integer", "bigint", "tinyint", "smallint", "bit", "decimal", "numeric", "money", "float", "real", "datetime", "smalldatetime", "datetime2", "date", "varbinary", "image", "uniqueidentifier"}

    ' Emits tokens a..b-1; each parenthesis level is its own call, so TOP and ORDER BY apply to it.
    Function Emit(t As List(Of Tok), a As Integer, b As Integer, ddl As Boolean) As String
        Dim sb As New StringBuilder, limit As String = Nothing, order = False, lastWord = "", prevWord = "", i = a
        Dim endItem = Sub()
                          If order Then sb.Append(If(lastWord = "DESC", " NULLS LAST", " NULLS FIRST"))
                      End Sub
        While i < b
            Dim tk = t(i), nx = NextTok(t, i, b), u = tk.Text.ToUpperInvariant()
            Dim paren = nx < b AndAlso t(nx).Text = "("
            If tk.Kind = "w"c Then
                If u = "DBO" AndAlso nx < b AndAlso t(nx).Text = "." Then
                    i = nx + 1 : Continue While
                ElseIf u = "TOP" Then
                    If paren Then limit = Emit(t, nx + 1, Close(t, nx), ddl) : i = Close(t, nx) + 1 Else limit = t(nx).Text : i = nx + 1
                    Continue While
                ElseIf u = "ORDER" AndAlso nx < b AndAlso t(nx).Text.ToUpperInvariant() = "BY" Then
                    sb.Append("ORDER BY") : order = True : lastWord = "" : i = nx + 1 : Continue While
                ElseIf order AndAlso {"LIMIT", "OFFSET", "FOR", "UNION"}.Contains(u) Then
                    endItem() : order = False
                End If
                If paren AndAlso (u = "CONVERT" OrElse u = "CAST") Then
                    Dim c = Close(t, nx), ar = Args(t, nx + 1, c), typ As String, expr As String
                    If u = "CAST" Then
                        Dim k = nx + 1
                        While k < c AndAlso t(k).Text.ToUpperInvariant() <> "AS"
                            If t(k).Text = "(" Then k = Close(t, k)
                            k += 1
                        End While
                        expr = Emit(t, nx + 1, k, ddl) : typ = MapType(Raw(t, k + 1, c), False)
                    Else
                        typ = MapType(Raw(t, ar(0)(0), ar(0)(1)), False) : expr = Emit(t, ar(1)(0), ar(1)(1), ddl)
                    End If
                    ' Only a string target keeps CONVERT's style argument; to a date it is
                    ' dropped, so the text is read by the session's DateStyle, not by the style as
                    ' in SQL Server.
                    If ar.Count = 3 AndAlso (typ = "text" OrElse typ.StartsWith("varchar")) Then
                        sb.Append($"CAST(tsql_style({expr},{Emit(t, ar(2)(0), ar(2)(1), ddl)}) AS {typ})")
                    Else
                        sb.Append($"CAST({expr} AS {typ})")
                    End If
                    i = c + 1 : prevWord = u : Continue While
                ElseIf paren AndAlso {"YEAR", "MONTH", "DAY"}.Contains(u) Then
                    Dim c = Close(t, nx)
                    sb.Append($"CAST(extract({u} from {Emit(t, nx + 1, c, ddl)}) AS integer)") : i = c + 1 : Continue While
                ElseIf u = "GETDATE" AndAlso paren Then
                    sb.Append("LOCALTIMESTAMP") : i = Close(t, nx) + 1 : Continue While
                ElseIf ddl AndAlso u = "IDENTITY" Then
                    ' IDENTITY's seed and increment are dropped, so the column counts from 1 by 1
                    ' whatever SQL Server would use.
                    sb.Append("GENERATED BY DEFAULT AS IDENTITY") : i = If(paren, Close(t, nx) + 1, i + 1) : Continue While
                ElseIf ddl AndAlso u = "AS" AndAlso paren AndAlso prevWord <> "" Then
                    Dim c = Close(t, nx)
                    ' A computed column is always numeric here, whereas SQL Server gives it the
                    ' type of its expression.
                    sb.Append($"numeric GENERATED ALWAYS AS ({Emit(t, nx + 1, c, ddl)}) STORED")
                    i = NextTok(t, c, b) : If i < b AndAlso t(i).Text.ToUpperInvariant() = "PERSISTED" Then i += 1
                    Continue While
                ElseIf ddl AndAlso TypeWords.Contains(u) AndAlso prevWord <> "" Then
                    Dim e = If(paren, Close(t, nx) + 1, i + 1)
                    sb.Append(MapType(Raw(t, i, e), True)) : i = e : prevWord = "" : Continue While
                End If
                Select Case u
                    Case "ISNULL" : sb.Append("COALESCE")
                    Case "LIKE" : sb.Append("ILIKE")
                    ' length counts trailing spaces, unlike SQL Server's LEN: 'ab ' gives 3 here
                    ' and 2 there.
                    Case "LEN" : sb.Append("length")
                    Case "DATEFROMPARTS" : sb.Append("make_date")
                    ' lastval takes the session's last sequence value from any scope and raises an
                    ' error if there is none, where SCOPE_IDENTITY keeps to the current scope and
                    ' gives NULL.
                    Case "SCOPE_IDENTITY" : sb.Append("lastval")
                    Case Else : sb.Append(tk.Text)
                End Select
                lastWord = u : prevWord = u
            ElseIf tk.Text = "(" Then
                Dim c = Close(t, i)
                sb.Append("(").Append(Emit(t, i + 1, c, ddl)).Append(")")
                i = c + 1 : lastWord = "" : prevWord = "" : Continue While
            Else
                If tk.Text = "," Then endItem()
                If tk.Kind = "s"c AndAlso tk.Text(0) <> "'"c Then sb.Append(tk.Text.Substring(1)) Else sb.Append(tk.Text)
                If tk.Kind <> " "c Then lastWord = "" : prevWord = ""
            End If
            i += 1
        End While
        endItem()
        If limit IsNot Nothing Then sb.Append(" LIMIT ").Append(limit)
        Return sb.ToString()
    End Function
End Module
