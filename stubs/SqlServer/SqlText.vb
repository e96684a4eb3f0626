' Stand-in for Microsoft SQL Server, which can't run here: it lets the program's
' SqlClient code run against PostgreSQL. This file: the few places where the
' program's T-SQL differs from PostgreSQL's SQL.
'  - "[EXEC[UTE]] spName arg, arg" becomes "SELECT * FROM spName(arg, arg)"
'  - T-SQL session options (SET NOCOUNT ON, SET FMTONLY OFF, ...) are dropped
'  - @name parameters become PostgreSQL's $1, $2, ...
' Everything else goes to PostgreSQL as written.

Public Module SqlText

    ' Words that start an ordinary statement, never a procedure name.
    Private ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "WITH", "CREATE", "DROP", "ALTER", "SET", "BEGIN",
        "COMMIT", "ROLLBACK", "END", "DECLARE", "IF", "WHILE", "RETURN", "TRUNCATE", "GRANT",
        "REVOKE", "VALUES", "TABLE", "SHOW", "EXPLAIN", "ANALYZE", "VACUUM", "DO", "CALL", "COPY",
        "LOCK", "LISTEN", "NOTIFY", "UNLISTEN", "PREPARE", "DEALLOCATE", "START", "SAVEPOINT",
        "RELEASE", "ABORT", "COMMENT", "REINDEX", "CLUSTER", "DISCARD", "RESET", "FETCH", "MOVE",
        "CLOSE", "MERGE", "PRINT", "USE", "GO", "REFRESH", "SECURITY", "IMPORT", "LOAD", "CHECKPOINT"}

    ' T-SQL session options that PostgreSQL has no use for.
    Private ReadOnly TsqlSet As New Regex(
        "^SET\s+(NOCOUNT|ANSI_\w+|QUOTED_IDENTIFIER|ARITHABORT|CONCAT_NULL_YIELDS_NULL|NUMERIC_ROUNDABORT|" &
        "XACT_ABORT|FMTONLY|NO_BROWSETABLE|IMPLICIT_TRANSACTIONS|DATEFORMAT|DATEFIRST|LANGUAGE|LOCK_TIMEOUT|" &
        "DEADLOCK_PRIORITY|ROWCOUNT|TEXTSIZE|STATISTICS|SHOWPLAN_\w+|CURSOR_CLOSE_ON_COMMIT|TRANSACTION\s+ISOLATION)\b",
        RegexOptions.IgnoreCase)

    Private ReadOnly NumberArg As New Regex("^[+-]?(\d+\.?\d*|\.\d+)([eE][+-]?\d+)?$")
    ' An unquoted word, which SQL Server's EXEC takes as a character string
    Private ReadOnly WordArg As New Regex("^[A-Za-z_][A-Za-z0-9_]*$")
    Private ReadOnly NamedArg As New Regex("^@\w+\s*=\s*(.+)$", RegexOptions.Singleline)
    Private ReadOnly OutputSuffix As New Regex("\s+OUT(PUT)?$", RegexOptions.IgnoreCase)

    ' Index just past a quoted string, identifier, comment or dollar-quoted body
    ' starting at i, or i itself when none starts there.
    Private Function SkipQuoted(s As String, i As Integer) As Integer
        Dim c = s(i)
        If c = "'"c OrElse c = """"c OrElse c = "["c Then
            Dim close = If(c = "["c, "]"c, c)
            Dim j = i + 1
            While j < s.Length
                If s(j) = close Then
                    If j + 1 < s.Length AndAlso s(j + 1) = close Then j += 2 : Continue While
                    Return j + 1
                End If
                j += 1
            End While
            Return s.Length
        End If
        If c = "-"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "-"c Then
            Dim j = s.IndexOf(vbLf, i)
            Return If(j < 0, s.Length, j + 1)
        End If
        If c = "/"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "*"c Then
            Dim j = s.IndexOf("*/", i + 2, StringComparison.Ordinal)
            Return If(j < 0, s.Length, j + 2)
        End If
        If c = "$"c Then
            Dim m = Regex.Match(s.Substring(i), "^\$([A-Za-z_]\w*)?\$")
            If m.Success AndAlso (i = 0 OrElse Not (Char.IsLetterOrDigit(s(i - 1)) OrElse s(i - 1) = "_"c)) Then
                Dim j = s.IndexOf(m.Value, i + m.Length, StringComparison.Ordinal)
                Return If(j < 0, s.Length, j + m.Length)
            End If
        End If
        Return i
    End Function

    ' Splits text at top-level occurrences of the separator (outside quotes,
    ' comments and parentheses).
    Private Function SplitTopLevel(s As String, separator As Char) As List(Of String)
        Dim parts As New List(Of String)()
        Dim start = 0, depth = 0, i = 0
        While i < s.Length
            Dim j = SkipQuoted(s, i)
            If j > i Then i = j : Continue While
            Dim c = s(i)
            If c = "("c Then
                depth += 1
            ElseIf c = ")"c Then
                depth -= 1
            ElseIf c = separator AndAlso depth <= 0 Then
                parts.Add(s.Substring(start, i - start))
                start = i + 1
            End If
            i += 1
        End While
        parts.Add(s.Substring(start))
        Return parts
    End Function

    ' The statements of a batch, without empty ones.
    Public Function SplitStatements(batch As String) As List(Of String)
        Return SplitTopLevel(batch, ";"c).Where(Function(p) StripComments(p).Trim() <> "").ToList()
    End Function

    Private Function StripComments(s As String) As String
        Dim sb As New StringBuilder()
        Dim i = 0
        While i < s.Length
            Dim j = SkipQuoted(s, i)
            If j = i Then
                sb.Append(s(i)) : i += 1
            ElseIf s(i) = "-"c OrElse s(i) = "/"c Then
                sb.Append(" "c) : i = j
            Else
                sb.Append(s, i, j - i) : i = j
            End If
        End While
        Return sb.ToString()
    End Function

    ' A procedure or identifier name at the start of s: word characters, dots,
    ' [bracketed] and "quoted" parts.
    Private Function LeadingName(s As String) As String
        Dim m = Regex.Match(s, "^(\[[^\]]*\]|""[^""]*""|[@#A-Za-z_][\w$#@]*)(\s*\.\s*(\[[^\]]*\]|""[^""]*""|[A-Za-z_][\w$#@]*))*")
        Return If(m.Success, m.Value, "")
    End Function

    ' The PostgreSQL spelling of a T-SQL procedure name: no schema, no brackets.
    Private Function ProcedureName(name As String) As String
        Dim parts = SplitTopLevel(name, "."c)
        Dim last = parts(parts.Count - 1).Trim()
        If last.StartsWith("[") Then last = last.Substring(1, last.Length - 2)
        Return last
    End Function

    ' One statement in PostgreSQL's words, or Nothing when it is to be skipped.
    Public Function Translate(statement As String) As String
        Dim s = StripComments(statement).Trim()
        If TsqlSet.IsMatch(s) Then Return Nothing

        Dim first = LeadingName(s)
        If first = "" Then Return statement
        Dim rest = s.Substring(first.Length)
        Dim name As String
        If first.Equals("EXEC", StringComparison.OrdinalIgnoreCase) OrElse
           first.Equals("EXECUTE", StringComparison.OrdinalIgnoreCase) Then
            rest = rest.TrimStart()
            name = LeadingName(rest)
            If name = "" OrElse name.StartsWith("@") Then Return statement
            rest = rest.Substring(name.Length)
        Else
            If Keywords.Contains(first) OrElse first.StartsWith("@") Then Return statement
            name = first
        End If
        ' A procedure name is followed by whitespace and arguments, or nothing.
        If rest <> "" AndAlso Not Char.IsWhiteSpace(rest(0)) Then Return statement

        Dim args As New List(Of String)()
        If rest.Trim() <> "" Then
            For Each a In SplitTopLevel(rest, ","c)
                args.Add(Argument(a.Trim()))
            Next
        End If
        Return "SELECT * FROM " & ProcedureName(name) & "(" & String.Join(", ", args) & ")"
    End Function

    ' One procedure argument as a PostgreSQL expression. Numbers and True/False
    ' are passed as untyped literals so PostgreSQL fits them to the function's
    ' argument type (as SQL Server converts them to the parameter's type).
    Private Function Argument(a As String) As String
        Dim named = NamedArg.Match(a)
        If named.Success Then a = named.Groups(1).Value.Trim()
        a = OutputSuffix.Replace(a, "")
        If a.Length > 1 AndAlso (a(0) = "N"c OrElse a(0) = "n"c) AndAlso a(1) = "'"c Then Return a.Substring(1)
        If NumberArg.IsMatch(a) Then Return "'" & a & "'"
        If a.Equals("True", StringComparison.OrdinalIgnoreCase) Then Return "'true'"
        If a.Equals("False", StringComparison.OrdinalIgnoreCase) Then Return "'false'"
        If WordArg.IsMatch(a) AndAlso Not a.Equals("NULL", StringComparison.OrdinalIgnoreCase) AndAlso
            Not a.Equals("DEFAULT", StringComparison.OrdinalIgnoreCase) Then Return "'" & a & "'"
        Return a
    End Function

    ' Replaces @name parameters (outside quotes) by $1, $2, ... in order of first
    ' use; the values used are appended to values. Unknown @names stay as they are.
    Public Function BindParameters(statement As String, named As Dictionary(Of String, Object),
                                   values As List(Of Object)) As String
        If named Is Nothing OrElse named.Count = 0 Then Return statement
        Dim used As New List(Of String)()
        Dim sb As New StringBuilder()
        Dim i = 0
        While i < statement.Length
            Dim j = SkipQuoted(statement, i)
            If j > i Then sb.Append(statement, i, j - i) : i = j : Continue While
            Dim c = statement(i)
            If c = "@"c AndAlso (i = 0 OrElse Not (Char.IsLetterOrDigit(statement(i - 1)) OrElse statement(i - 1) = "_"c OrElse statement(i - 1) = "@"c)) Then
                Dim m = Regex.Match(statement.Substring(i + 1), "^[A-Za-z_#][\w#$@]*")
                If m.Success AndAlso named.ContainsKey(m.Value) Then
                    Dim key = m.Value.ToLowerInvariant()
                    Dim index = used.IndexOf(key)
                    If index < 0 Then
                        used.Add(key)
                        values.Add(named(m.Value))
                        index = used.Count - 1
                    End If
                    sb.Append("$").Append(index + 1)
                    i += 1 + m.Length
                    Continue While
                End If
            End If
            sb.Append(c)
            i += 1
        End While
        Return sb.ToString()
    End Function
End Module
