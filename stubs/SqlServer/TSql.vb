' SQL Server stand-in for EVRADEX's tests and runs: the T-SQL to SQLite translation, only as much as
' EVRADEX's statements and its schema script (src/Database/EVRADEX.sql) need.

' One translated statement: the SQLite text, the @names it uses and its first keyword.
Public Class Statement
    Public Sql As String
    Public Params As New List(Of String)
    Public Verb As String
End Class

Public Module TSql
    Private Const RO As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    Public Const NowText As String = "(strftime('%Y-%m-%d %H:%M:%f','now','localtime'))"

    ' Splits a batch into statements at top-level semicolons; drops comments.
    Function SplitStatements(sql As String) As List(Of String)
        Dim list As New List(Of String), sb As New StringBuilder, depth = 0, i = 0
        While i < sql.Length
            Dim c = sql(i)
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim close = If(c = "["c, "]"c, c)
                Dim j = i + 1
                Do While j < sql.Length
                    If sql(j) = close Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = close Then j += 2 : Continue Do
                        Exit Do
                    End If
                    j += 1
                Loop
                Dim e = Math.Min(j + 1, sql.Length)
                sb.Append(sql, i, e - i)
                i = e
                Continue While
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Dim j = sql.IndexOf(ChrW(10), i)
                i = If(j < 0, sql.Length, j)
                Continue While
            ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, sql.Length, j + 2)
                sb.Append(" "c)
                Continue While
            ElseIf c = ChrW(10) AndAlso depth <= 0 AndAlso StartsStatement(sql, i + 1, sb.ToString()) Then
                If sb.ToString().Trim() <> "" Then list.Add(sb.ToString().Trim())
                sb.Clear()
            ElseIf c = "("c Then
                depth += 1
            ElseIf c = ")"c Then
                depth -= 1
            ElseIf c = ";"c AndAlso depth <= 0 Then
                If sb.ToString().Trim() <> "" Then list.Add(sb.ToString().Trim())
                sb.Clear()
                i += 1
                Continue While
            End If
            sb.Append(c)
            i += 1
        End While
        If sb.ToString().Trim() <> "" Then list.Add(sb.ToString().Trim())
        Return list
    End Function

    Private ReadOnly NextStatement As New Regex("\G[ \t\r]*(INSERT|CREATE|ALTER|DROP|DELETE|UPDATE|USE|PRINT|DECLARE|COMMIT|ROLLBACK|BEGIN\s+TRAN|" &
        "SET\s+(ANSI_\w+|QUOTED_IDENTIFIER|NOCOUNT|IDENTITY_INSERT|XACT_ABORT|ARITHABORT|DATEFORMAT|TRANSACTION|LANGUAGE))\b", RegexOptions.IgnoreCase)
    Private ReadOnly NextSelect As New Regex("\G[ \t\r]*SELECT\b", RegexOptions.IgnoreCase)

    ' T-SQL needs no semicolons: a line that starts a new statement ends the one before.
    Private Function StartsStatement(sql As String, pos As Integer, current As String) As Boolean
        If current.Trim() = "" Then Return False
        If NextStatement.IsMatch(sql, pos) Then Return True
        If Not NextSelect.IsMatch(sql, pos) Then Return False
        Return Regex.IsMatch(current, "^\s*(UPDATE|DELETE|SET|USE|PRINT|DECLARE)\b|^\s*INSERT\b.*\bVALUES\b", RO)
    End Function

    ' The schema script: batches separated by GO lines, CREATE TABLE turned into SQLite DDL.
    Function SchemaStatements(script As String) As List(Of String)
        Dim result As New List(Of String)
        For Each batch In Regex.Split(script, "^\s*GO\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
            For Each s In SplitStatements(batch)
                Dim st = Translate(s, Function(db) "main")
                If st IsNot Nothing Then result.Add(st.Sql)
            Next
        Next
        Return result
    End Function

    ' Translates one T-SQL statement; Nothing for statements with no SQLite meaning (SET, USE, PRINT).
    ' resolveDb maps a database name of a three-part name to a SQLite schema name.
    Function Translate(sql As String, resolveDb As Func(Of String, String)) As Statement
        Dim lits As New List(Of String)
        Dim s = Mask(sql, lits)
        If Regex.IsMatch(s, "^\s*(SET|USE|PRINT|DECLARE|CREATE\s+DATABASE|ALTER\s+TABLE\s+\S+\s+(WITH\s+\w+\s+)?ADD\s+CONSTRAINT)\b", RO) Then Return Nothing
        If Regex.IsMatch(s, "^\s*CREATE\s+TABLE\b", RO) Then s = TableDdl(s)

        ' names: [db].dbo.t -> db.t (main when it is the connection's own); dbo.t -> t
        s = Regex.Replace(s, "(\[[^\]]+\]|\b[A-Za-z_]\w*)\s*\.\s*(\[dbo\]|\bdbo\b)\s*\.",
                          Function(m) resolveDb(m.Groups(1).Value.Trim("["c, "]"c)) & ".", RO)
        s = Regex.Replace(s, "(\[dbo\]|\bdbo\b)\s*\.", "", RO)
        s = Regex.Replace(s, "^(\s*INSERT)\s+(?!INTO\b)", "$1 INTO ", RO)
        ' functions
        s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", RO)
        s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", NowText, RO)
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", RO)
        s = Regex.Replace(s, "\bLEN\s*\(", "LENGTH(", RO)
        ' SELECT TOP n ... -> SELECT ... LIMIT n
        Dim top = Regex.Match(s, "^(\s*SELECT\s+(DISTINCT\s+)?)TOP\s*(\(\s*(\d+)\s*\)|(\d+))\s*", RO)
        If top.Success Then
            s = top.Groups(1).Value & s.Substring(top.Length) & " LIMIT " & top.Groups(4).Value & top.Groups(5).Value
        End If
        ' INSERT INTO x (cols) (SELECT ...) -> INSERT INTO x (cols) SELECT ...
        s = Regex.Replace(s, "^(\s*INSERT\s+INTO\s+[^(]+\([^)]*\)\s*)\(\s*(SELECT\b.*)\)\s*$", "$1$2", RO)
        ' transactions
        If Regex.IsMatch(s, "^\s*BEGIN\s+TRAN(SACTION)?\b", RO) Then s = "BEGIN IMMEDIATE"
        If Regex.IsMatch(s, "^\s*COMMIT(\s+(TRAN|TRANSACTION|WORK)\b.*)?$", RO) Then s = "COMMIT"
        If Regex.IsMatch(s, "^\s*ROLLBACK(\s+(TRAN|TRANSACTION|WORK)\b.*)?$", RO) Then s = "ROLLBACK"
        s = UpdateFrom(s)

        Dim st As New Statement
        Dim vm = Regex.Match(s, "^\s*(\w+)")
        st.Verb = If(vm.Success, vm.Groups(1).Value.ToUpperInvariant(), "")
        For Each m As Match In Regex.Matches(s, "(?<![@\w])@[A-Za-z_]\w*")
            If Not st.Params.Contains(m.Value) Then st.Params.Add(m.Value)
        Next
        st.Sql = Unmask(s, lits)
        Return st
    End Function

    ' Replaces string literals by Chr(1) n Chr(2) so the rewrites only see code; N'..' loses its N.
    Private Function Mask(sql As String, lits As List(Of String)) As String
        Dim sb As New StringBuilder, i = 0
        While i < sql.Length
            Dim c = sql(i)
            If c = "'"c Then
                Dim j = i + 1
                Do While j < sql.Length
                    If sql(j) = "'"c Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then j += 2 : Continue Do
                        Exit Do
                    End If
                    j += 1
                Loop
                Dim e = Math.Min(j + 1, sql.Length)
                If sb.Length > 0 AndAlso (sb(sb.Length - 1) = "N"c OrElse sb(sb.Length - 1) = "n"c) AndAlso
                   (sb.Length = 1 OrElse Not (Char.IsLetterOrDigit(sb(sb.Length - 2)) OrElse sb(sb.Length - 2) = "_"c)) Then
                    sb.Length -= 1
                End If
                lits.Add(sql.Substring(i, e - i))
                sb.Append(ChrW(1)).Append(lits.Count - 1).Append(ChrW(2))
                i = e
            Else
                sb.Append(c)
                i += 1
            End If
        End While
        Return sb.ToString()
    End Function

    Private Function Unmask(s As String, lits As List(Of String)) As String
        Return Regex.Replace(s, ChrW(1) & "(\d+)" & ChrW(2), Function(m) lits(CInt(m.Groups(1).Value)))
    End Function

    ' CREATE TABLE: identity key -> INTEGER PRIMARY KEY AUTOINCREMENT, text columns COLLATE NOCASE.
    Private Function TableDdl(s As String) As String
        s = Regex.Replace(s, "\[(bigint|int|smallint|tinyint|bit|real|float|datetime|smalldatetime|date|money|smallmoney|decimal|numeric|n?varchar|n?char|n?text|image|varbinary|uniqueidentifier)\]", "$1", RO)
        s = Regex.Replace(s, "\bWITH\s*\([^)]*\)", " ", RO)
        Dim identity = Regex.IsMatch(s, "\bIDENTITY\b", RO)
        s = Regex.Replace(s, "\b(big|small|tiny)?int\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?(\s+(NON)?CLUSTERED)?",
                          "INTEGER PRIMARY KEY AUTOINCREMENT", RO)
        If identity Then s = Regex.Replace(s, ",\s*(CONSTRAINT\s+\S+\s+)?PRIMARY\s+KEY\s*((NON)?CLUSTERED)?\s*\([^)]*\)", "", RO)
        s = Regex.Replace(s, "(?<!\[)\b(n?varchar|n?char|n?text)\b(\s*\(\s*(max|\d+)\s*\))?",
                          Function(m) m.Groups(1).Value & If(m.Groups(3).Value.ToLower() = "max", "", m.Groups(2).Value) & " COLLATE NOCASE", RO)
        s = Regex.Replace(s, "\b(ASC|DESC)\s*\)", ")", RO)
        s = Regex.Replace(s, "\b(TEXTIMAGE_)?ON\s+\[?PRIMARY\]?", "", RO)
        s = Regex.Replace(s, "\b(NON)?CLUSTERED\b", "", RO)
        Return s
    End Function

    ' UPDATE t SET t.c = e FROM t LEFT JOIN a ON ... WHERE w, with SQL Server's meaning:
    ' UPDATE t AS __u SET c = (SELECT e FROM <from> WHERE t.rowid = __u.rowid) WHERE __u.rowid IN (SELECT t.rowid FROM <from> WHERE w).
    ' When FROM names only the target, the FROM is dropped. Qualified names on the left lose the qualifier.
    Private Function UpdateFrom(s As String) As String
        Dim m = Regex.Match(s, "^\s*UPDATE\s+((\[[^\]]+\]|[\w]+)(\s*\.\s*(\[[^\]]+\]|[\w]+))?)\s+SET\s+", RO)
        If Not m.Success Then Return s
        Dim target = m.Groups(1).Value
        Dim tname = If(m.Groups(4).Success, m.Groups(4).Value, m.Groups(2).Value)
        Dim setStart = m.Index + m.Length
        Dim fromPos = FindTopLevel(s, "FROM", setStart)
        Dim wherePos = FindTopLevel(s, "WHERE", If(fromPos >= 0, fromPos, setStart))
        Dim setEnd = If(fromPos >= 0, fromPos, If(wherePos >= 0, wherePos, s.Length))
        Dim fromText = If(fromPos >= 0, s.Substring(fromPos + 4, If(wherePos >= 0, wherePos, s.Length) - fromPos - 4).Trim(), "")
        Dim whereText = If(wherePos >= 0, s.Substring(wherePos + 5).Trim(), "")
        Dim assigns As New List(Of KeyValuePair(Of String, String))
        For Each a In SplitTopLevel(s.Substring(setStart, setEnd - setStart))
            Dim eq = a.IndexOf("="c)
            If eq < 0 Then Return s
            Dim lhs = a.Substring(0, eq).Trim()
            Dim dot = lhs.LastIndexOf("."c)
            If dot >= 0 Then lhs = lhs.Substring(dot + 1).Trim()
            assigns.Add(New KeyValuePair(Of String, String)(lhs, a.Substring(eq + 1).Trim()))
        Next
        Dim bare = Function(x As String) x.Replace("[", "").Replace("]", "").Replace(" ", "").ToLowerInvariant()
        Dim sb As New StringBuilder("UPDATE ")
        If fromText = "" OrElse bare(fromText) = bare(tname) OrElse bare(fromText) = bare(target) Then
            sb.Append(target).Append(" SET ")
            For k = 0 To assigns.Count - 1
                If k > 0 Then sb.Append(", ")
                sb.Append(assigns(k).Key).Append(" = ").Append(assigns(k).Value)
            Next
            If whereText <> "" Then sb.Append(" WHERE ").Append(whereText)
        Else
            sb.Append(target).Append(" AS __u SET ")
            For k = 0 To assigns.Count - 1
                If k > 0 Then sb.Append(", ")
                sb.Append(assigns(k).Key).Append(" = (SELECT ").Append(assigns(k).Value).Append(" FROM ").Append(fromText)
                sb.Append(" WHERE ").Append(tname).Append(".rowid = __u.rowid)")
            Next
            sb.Append(" WHERE __u.rowid IN (SELECT ").Append(tname).Append(".rowid FROM ").Append(fromText)
            If whereText <> "" Then sb.Append(" WHERE ").Append(whereText)
            sb.Append(")")
        End If
        Return sb.ToString()
    End Function

    ' Position of a keyword outside parentheses and brackets, or -1.
    Private Function FindTopLevel(s As String, kw As String, start As Integer) As Integer
        Dim depth = 0, i = start
        While i < s.Length
            Dim c = s(i)
            If c = "["c Then
                Dim j = s.IndexOf("]"c, i)
                i = If(j < 0, s.Length, j + 1)
                Continue While
            End If
            If c = "("c Then depth += 1
            If c = ")"c Then depth -= 1
            If depth = 0 AndAlso i + kw.Length <= s.Length AndAlso String.Compare(s, i, kw, 0, kw.Length, True) = 0 AndAlso
               (i = 0 OrElse Not IsWordChar(s(i - 1))) AndAlso (i + kw.Length = s.Length OrElse Not IsWordChar(s(i + kw.Length))) Then Return i
            i += 1
        End While
        Return -1
    End Function

    Private Function SplitTopLevel(s As String) As List(Of String)
        Dim parts As New List(Of String), depth = 0, last = 0, inBr = False
        For i = 0 To s.Length - 1
            Dim c = s(i)
            If c = "["c Then inBr = True
            If c = "]"c Then inBr = False
            If inBr Then Continue For
            If c = "("c Then depth += 1
            If c = ")"c Then depth -= 1
            If c = ","c AndAlso depth = 0 Then parts.Add(s.Substring(last, i - last)) : last = i + 1
        Next
        parts.Add(s.Substring(last))
        Return parts
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c
    End Function
End Module
