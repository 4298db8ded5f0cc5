' A stand-in for SQL Server for running the program here: this part reads T-SQL text into tokens
' and rewrites the T-SQL the program sends into SQL that SQLite runs.
Imports System.Text

''' <summary>
''' Turns T-SQL text into tokens and rewrites one statement at a time for SQLite. Tokenize produces
''' Tok items, SplitStatements cuts a batch into statements, and RewriteExpressions,
''' RewriteUpdateFrom, RewriteDeleteFrom and RewriteCreateTable each return rewritten tokens or DDL
''' text, which Emit joins back with single spaces. The translation works on tokens and parenthesis
''' depth rather than a full T-SQL grammar, so only the constructs it recognises are changed and
''' everything else passes through as written.
''' </summary>
Friend Enum TK
    Ident
    QIdent
    Str
    Num
    Param
    Op
End Enum

Friend Class Tok
    Public Kind As TK
    Public Text As String

    Public Sub New(ByVal kind As TK, ByVal text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    Public ReadOnly Property U As String
        Get
            Return Text.ToUpperInvariant()
        End Get
    End Property

    ''' <summary>A word, bracketed or not.</summary>
    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = TK.Ident OrElse Kind = TK.QIdent
        End Get
    End Property

    Public Function Is_(ByVal word As String) As Boolean
        Return (Kind = TK.Ident OrElse Kind = TK.Op) AndAlso String.Equals(Text, word, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function Emit() As String
        Select Case Kind
            Case TK.QIdent
                Return """" & Text.Replace("""", """""") & """"
            Case TK.Str
                Return "'" & Text.Replace("'", "''") & "'"
            Case Else
                Return Text
        End Select
    End Function
End Class

Friend Module TSql

    Public Function Tokenize(ByVal sql As String) As List(Of Tok)
        Dim l As New List(Of Tok)
        Dim i As Integer = 0
        Dim n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf(0)
                    i += 1
                End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                ' SQL Server lets block comments nest, but here the first closing marker ends the
                ' comment, so any text after an inner comment is read as SQL.
                Dim e As Integer = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                i += 1
                Dim sb As New StringBuilder
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c)
                            i += 2
                        Else
                            i += 1
                            Exit While
                        End If
                    Else
                        sb.Append(sql(i))
                        i += 1
                    End If
                End While
                l.Add(New Tok(TK.Str, sb.ToString()))
            ElseIf c = "["c Then
                i += 1
                Dim sb As New StringBuilder
                While i < n
                    If sql(i) = "]"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "]"c Then
                            sb.Append("]"c)
                            i += 2
                        Else
                            i += 1
                            Exit While
                        End If
                    Else
                        sb.Append(sql(i))
                        i += 1
                    End If
                End While
                l.Add(New Tok(TK.QIdent, sb.ToString()))
            ElseIf c = """"c Then
                ' A doubled quote inside a double-quoted name ends the name here, whereas SQL
                ' Server reads it as one quote character inside the name.
                Dim e As Integer = sql.IndexOf(""""c, i + 1)
                If e < 0 Then e = n
                l.Add(New Tok(TK.QIdent, sql.Substring(i + 1, e - i - 1)))
                i = e + 1
            ElseIf c = "@"c Then
                Dim s As Integer = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c)
                    i += 1
                End While
                l.Add(New Tok(TK.Param, sql.Substring(s, i - s)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s As Integer = i
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i))
                        i += 1
                    End While
                End If
                l.Add(New Tok(TK.Num, sql.Substring(s, i - s)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim s As Integer = i
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c OrElse sql(i) = "@"c)
                    i += 1
                End While
                l.Add(New Tok(TK.Ident, sql.Substring(s, i - s)))
            Else
                Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = ">=" OrElse two = "<=" OrElse two = "!=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                    l.Add(New Tok(TK.Op, two))
                    i += 2
                Else
                    l.Add(New Tok(TK.Op, c.ToString()))
                    i += 1
                End If
            End If
        End While
        Return l
    End Function

    Public Function Emit(ByVal toks As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder
        For Each t In toks
            If sb.Length > 0 Then sb.Append(" "c)
            sb.Append(t.Emit())
        Next
        Return sb.ToString()
    End Function

    ''' <summary>Splits a batch into statements at top-level semicolons.</summary>
    Public Function SplitStatements(ByVal toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim res As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth As Integer = 0
        For Each t In toks
            If t.Kind = TK.Op AndAlso t.Text = "(" Then depth += 1
            If t.Kind = TK.Op AndAlso t.Text = ")" Then depth -= 1
            ' T-SQL needs no semicolon between statements: a SET at the top level of anything but an
            ' UPDATE starts the next one (SqlClient appends "SET FMTONLY OFF" that way).
            If depth <= 0 AndAlso t.Is_("SET") AndAlso cur.Count > 0 AndAlso Not cur(0).Is_("UPDATE") AndAlso Not cur(0).Is_("SET") AndAlso Not cur(0).Is_("ALTER") Then
                res.Add(cur)
                cur = New List(Of Tok)
            End If
            If t.Kind = TK.Op AndAlso t.Text = ";" AndAlso depth <= 0 Then
                If cur.Count > 0 Then res.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    ''' <summary>Index of the parenthesis closing the one at index open.</summary>
    Public Function Closing(ByVal t As List(Of Tok), ByVal open As Integer) As Integer
        Dim depth As Integer = 0
        For i As Integer = open To t.Count - 1
            If t(i).Kind = TK.Op Then
                If t(i).Text = "(" Then depth += 1
                If t(i).Text = ")" Then
                    depth -= 1
                    If depth = 0 Then Return i
                End If
            End If
        Next
        Return t.Count - 1
    End Function

    Public Function Opening(ByVal t As List(Of Tok), ByVal close As Integer) As Integer
        Dim depth As Integer = 0
        For i As Integer = close To 0 Step -1
            If t(i).Kind = TK.Op Then
                If t(i).Text = ")" Then depth += 1
                If t(i).Text = "(" Then
                    depth -= 1
                    If depth = 0 Then Return i
                End If
            End If
        Next
        Return 0
    End Function

    ''' <summary>First index at or after start, at paren depth 0, of a word.</summary>
    Public Function FindTop(ByVal t As List(Of Tok), ByVal start As Integer, ByVal ParamArray words() As String) As Integer
        Dim depth As Integer = 0
        For i As Integer = start To t.Count - 1
            If t(i).Kind = TK.Op AndAlso t(i).Text = "(" Then depth += 1
            If t(i).Kind = TK.Op AndAlso t(i).Text = ")" Then depth -= 1
            If depth = 0 AndAlso t(i).Kind = TK.Ident Then
                For Each w In words
                    If t(i).Is_(w) Then Return i
                Next
            End If
        Next
        Return -1
    End Function

    Private ReadOnly StringFunctions As String() = {"ss_left", "ss_right", "ss_str", "replace", "substr", "ltrim", "rtrim", "upper", "lower", "trim"}

    ''' <summary>
    ''' Rewrites the T-SQL expressions of one statement for SQLite: schema prefixes, functions,
    ''' CONVERT/CAST, string concatenation with +, TOP.
    ''' </summary>
    Public Function RewriteExpressions(ByVal src As List(Of Tok), ByVal stringParams As HashSet(Of String), ByVal textColumns As HashSet(Of String)) As List(Of Tok)
        Dim t As New List(Of Tok)
        ' schema prefixes: [db].[dbo].[T], dbo.T
        Dim i As Integer = 0
        While i < src.Count
            If src(i).IsName AndAlso i + 3 < src.Count AndAlso src(i + 1).Text = "." AndAlso src(i + 2).IsName AndAlso src(i + 2).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso src(i + 3).Text = "." Then
                i += 4
                Continue While
            End If
            If src(i).IsName AndAlso src(i).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso i + 1 < src.Count AndAlso src(i + 1).Text = "." Then
                i += 2
                Continue While
            End If
            t.Add(src(i))
            i += 1
        End While

        ' functions
        i = 0
        While i < t.Count
            Dim k = t(i)
            Dim nextIsParen As Boolean = i + 1 < t.Count AndAlso t(i + 1).Kind = TK.Op AndAlso t(i + 1).Text = "("
            ' SQL Server tells @@IDENTITY and SCOPE_IDENTITY apart by scope, but both become
            ' last_insert_rowid(), which gives the last rowid SQLite inserted on this connection.
            If k.Kind = TK.Param AndAlso k.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                t(i) = New Tok(TK.Ident, "last_insert_rowid")
                t.Insert(i + 1, New Tok(TK.Op, "("))
                t.Insert(i + 2, New Tok(TK.Op, ")"))
            ElseIf k.Kind = TK.Ident AndAlso nextIsParen Then
                Select Case k.U
                    Case "ISNULL" : t(i) = New Tok(TK.Ident, "IFNULL")
                    Case "LEFT" : t(i) = New Tok(TK.Ident, "ss_left")
                    Case "RIGHT" : t(i) = New Tok(TK.Ident, "ss_right")
                    Case "LEN" : t(i) = New Tok(TK.Ident, "ss_len")
                    Case "STR" : t(i) = New Tok(TK.Ident, "ss_str")
                    Case "YEAR" : t(i) = New Tok(TK.Ident, "ss_year")
                    Case "MONTH" : t(i) = New Tok(TK.Ident, "ss_month")
                    Case "DAY" : t(i) = New Tok(TK.Ident, "ss_day")
                    Case "SUBSTRING" : t(i) = New Tok(TK.Ident, "substr")
                    Case "CHARINDEX" : t(i) = New Tok(TK.Ident, "ss_charindex")
                    Case "SCOPE_IDENTITY" : t(i) = New Tok(TK.Ident, "last_insert_rowid")
                    Case "GETDATE", "CURRENT_TIMESTAMP", "SYSDATETIME"
                        Dim c = Closing(t, i + 1)
                        t.RemoveRange(i, c - i + 1)
                        ' SQL Server returns a datetime value here, but the replacement gives the
                        ' current local time as text in year-month-day hour:minute:seconds form
                        ' with fractional seconds.
                        t.InsertRange(i, Tokenize("(strftime('%Y-%m-%d %H:%M:%f','now','localtime'))"))
                    Case "DATEDIFF", "DATEADD", "DATEPART"
                        t(i) = New Tok(TK.Ident, "ss_" & k.Text.ToLowerInvariant())
                        If i + 2 < t.Count AndAlso t(i + 2).Kind = TK.Ident Then t(i + 2) = New Tok(TK.Str, t(i + 2).Text)
                    Case "CONVERT"
                        ' CONVERT(type, expr[, style]) -> ss_convert('type', expr[, style])
                        Dim c = Closing(t, i + 1)
                        Dim j As Integer = i + 2
                        Dim sb As New StringBuilder
                        Dim depth As Integer = 0
                        While j < c
                            If t(j).Text = "(" Then depth += 1
                            If t(j).Text = ")" Then depth -= 1
                            If depth = 0 AndAlso t(j).Kind = TK.Op AndAlso t(j).Text = "," Then Exit While
                            sb.Append(t(j).Text)
                            j += 1
                        End While
                        t(i) = New Tok(TK.Ident, "ss_convert")
                        t.RemoveRange(i + 2, j - (i + 2))
                        t.Insert(i + 2, New Tok(TK.Str, sb.ToString()))
                    Case "CAST"
                        ' CAST(expr AS type) -> ss_convert('type', expr)
                        Dim c = Closing(t, i + 1)
                        Dim a As Integer = FindTop(t.GetRange(i + 2, c - i - 2), 0, "AS")
                        If a >= 0 Then
                            a += i + 2
                            Dim sb As New StringBuilder
                            For j As Integer = a + 1 To c - 1
                                sb.Append(t(j).Text)
                            Next
                            t.RemoveRange(a, c - a)
                            t(i) = New Tok(TK.Ident, "ss_convert")
                            t.Insert(i + 2, New Tok(TK.Str, sb.ToString()))
                            t.Insert(i + 3, New Tok(TK.Op, ","))
                        End If
                End Select
            End If
            i += 1
        End While

        ' + as string concatenation
        For i = 0 To t.Count - 1
            ' SQL Server chooses between concatenation and addition from the operand types. Here +
            ' becomes || only when the token just before or just after it looks like text: a
            ' string literal, a listed parameter or column, or a string function. SQLite adds
            ' other text operands as numbers.
            If t(i).Kind = TK.Op AndAlso t(i).Text = "+" AndAlso i > 0 AndAlso i + 1 < t.Count Then
                If IsStringyLeft(t, i - 1, stringParams, textColumns) OrElse IsStringyRight(t, i + 1, stringParams, textColumns) Then
                    t(i) = New Tok(TK.Op, "||")
                End If
            End If
        Next

        ' SELECT TOP n ... -> SELECT ... LIMIT n (outermost statement only)
        If t.Count > 2 AndAlso t(0).Is_("SELECT") Then
            Dim p As Integer = 1
            If t(p).Is_("DISTINCT") Then p += 1
            If p < t.Count AndAlso t(p).Is_("TOP") Then
                Dim lim As String
                If t(p + 1).Text = "(" Then
                    Dim c = Closing(t, p + 1)
                    lim = Emit(t.GetRange(p + 2, c - p - 2))
                    t.RemoveRange(p, c - p + 1)
                Else
                    lim = t(p + 1).Text
                    t.RemoveRange(p, 2)
                End If
                t.Add(New Tok(TK.Ident, "LIMIT"))
                t.Add(New Tok(TK.Num, lim))
            End If
        End If
        Return t
    End Function

    Private Function IsStringyLeft(ByVal t As List(Of Tok), ByVal i As Integer, ByVal sp As HashSet(Of String), ByVal tc As HashSet(Of String)) As Boolean
        Dim k = t(i)
        Select Case k.Kind
            Case TK.Str : Return True
            Case TK.Param : Return sp.Contains(k.Text.ToUpperInvariant())
            Case TK.Ident, TK.QIdent : Return tc.Contains(k.Text.ToUpperInvariant())
            Case TK.Op
                If k.Text = ")" Then
                    Dim o = Opening(t, i)
                    If o > 0 AndAlso t(o - 1).Kind = TK.Ident Then Return IsStringFunction(t, o - 1)
                    For j As Integer = o + 1 To i - 1
                        If t(j).Text = "||" Then Return True
                    Next
                End If
        End Select
        Return False
    End Function

    Private Function IsStringyRight(ByVal t As List(Of Tok), ByVal i As Integer, ByVal sp As HashSet(Of String), ByVal tc As HashSet(Of String)) As Boolean
        Dim k = t(i)
        Select Case k.Kind
            Case TK.Str : Return True
            Case TK.Param : Return sp.Contains(k.Text.ToUpperInvariant())
            Case TK.Ident, TK.QIdent
                If i + 1 < t.Count AndAlso t(i + 1).Text = "(" Then Return IsStringFunction(t, i)
                If i + 2 < t.Count AndAlso t(i + 1).Text = "." AndAlso t(i + 2).IsName Then Return tc.Contains(t(i + 2).Text.ToUpperInvariant())
                Return tc.Contains(k.Text.ToUpperInvariant())
        End Select
        Return False
    End Function

    Private Function IsStringFunction(ByVal t As List(Of Tok), ByVal i As Integer) As Boolean
        Dim name = t(i).Text.ToLowerInvariant()
        If StringFunctions.Contains(name) Then Return True
        If name = "ss_convert" AndAlso i + 2 < t.Count AndAlso t(i + 2).Kind = TK.Str Then
            Return t(i + 2).Text.ToUpperInvariant().Contains("CHAR")
        End If
        Return False
    End Function

    ''' <summary>UPDATE t SET ... FROM t JOIN ... WHERE ... -> UPDATE t SET ... WHERE rowid IN (SELECT ...).</summary>
    Public Function RewriteUpdateFrom(ByVal t As List(Of Tok)) As List(Of Tok)
        Dim setAt = FindTop(t, 1, "SET")
        If setAt < 0 Then Return t
        Dim fromAt = FindTop(t, setAt + 1, "FROM")
        If fromAt < 0 Then Return t
        Dim whereAt = FindTop(t, fromAt + 1, "WHERE")
        Dim target = t.GetRange(1, setAt - 1)
        Dim fromPart = t.GetRange(fromAt + 1, If(whereAt < 0, t.Count, whereAt) - fromAt - 1)
        Dim wherePart As List(Of Tok) = If(whereAt < 0, New List(Of Tok), t.GetRange(whereAt, t.Count - whereAt))
        Dim setPart = t.GetRange(setAt + 1, fromAt - setAt - 1)
        Dim alias_ = target(target.Count - 1).Text
        Dim realTable = ResolveAlias(fromPart, alias_)
        ' drop qualifiers on the assigned columns
        Dim cleanSet As New List(Of Tok)
        Dim depth As Integer = 0
        Dim atStart As Boolean = True
        Dim j As Integer = 0
        While j < setPart.Count
            Dim k = setPart(j)
            If k.Text = "(" Then depth += 1
            If k.Text = ")" Then depth -= 1
            If atStart AndAlso depth = 0 AndAlso k.IsName AndAlso j + 2 < setPart.Count AndAlso setPart(j + 1).Text = "." Then
                j += 2
                Continue While
            End If
            atStart = (depth = 0 AndAlso k.Kind = TK.Op AndAlso k.Text = ",")
            cleanSet.Add(k)
            j += 1
        End While
        Dim res As New List(Of Tok)
        res.Add(New Tok(TK.Ident, "UPDATE"))
        res.Add(New Tok(TK.QIdent, realTable))
        res.Add(New Tok(TK.Ident, "SET"))
        res.AddRange(cleanSet)
        res.AddRange(RowidFilter(alias_, fromPart, wherePart))
        Return res
    End Function

    ''' <summary>DELETE [FROM] t FROM t JOIN ... WHERE ... -> DELETE FROM t WHERE rowid IN (SELECT ...).</summary>
    Public Function RewriteDeleteFrom(ByVal t As List(Of Tok)) As List(Of Tok)
        Dim p As Integer = 1
        If p < t.Count AndAlso t(p).Is_("FROM") Then p += 1
        Dim fromAt = FindTop(t, p + 1, "FROM")
        If fromAt < 0 Then
            If p = 1 Then
                Dim r As New List(Of Tok)(t)
                r.Insert(1, New Tok(TK.Ident, "FROM"))
                Return r
            End If
            Return t
        End If
        Dim alias_ = t(fromAt - 1).Text
        Dim whereAt = FindTop(t, fromAt + 1, "WHERE")
        Dim fromPart = t.GetRange(fromAt + 1, If(whereAt < 0, t.Count, whereAt) - fromAt - 1)
        Dim wherePart As List(Of Tok) = If(whereAt < 0, New List(Of Tok), t.GetRange(whereAt, t.Count - whereAt))
        Dim res As New List(Of Tok)
        res.Add(New Tok(TK.Ident, "DELETE"))
        res.Add(New Tok(TK.Ident, "FROM"))
        res.Add(New Tok(TK.QIdent, ResolveAlias(fromPart, alias_)))
        res.AddRange(RowidFilter(alias_, fromPart, wherePart))
        Return res
    End Function

    Private Function RowidFilter(ByVal alias_ As String, ByVal fromPart As List(Of Tok), ByVal wherePart As List(Of Tok)) As List(Of Tok)
        Dim res As New List(Of Tok)
        res.Add(New Tok(TK.Ident, "WHERE"))
        res.Add(New Tok(TK.Ident, "rowid"))
        res.Add(New Tok(TK.Ident, "IN"))
        res.Add(New Tok(TK.Op, "("))
        res.Add(New Tok(TK.Ident, "SELECT"))
        res.Add(New Tok(TK.QIdent, alias_))
        res.Add(New Tok(TK.Op, "."))
        res.Add(New Tok(TK.Ident, "rowid"))
        res.Add(New Tok(TK.Ident, "FROM"))
        res.AddRange(fromPart)
        res.AddRange(wherePart)
        res.Add(New Tok(TK.Op, ")"))
        Return res
    End Function

    ''' <summary>The table an alias in a FROM clause stands for (the name itself when no alias matches).</summary>
    Private Function ResolveAlias(ByVal fromPart As List(Of Tok), ByVal name As String) As String
        For j As Integer = 0 To fromPart.Count - 1
            If fromPart(j).IsName AndAlso fromPart(j).Text.Equals(name, StringComparison.OrdinalIgnoreCase) AndAlso j > 0 Then
                Dim p = j - 1
                If fromPart(p).Is_("AS") Then p -= 1
                If p >= 0 AndAlso fromPart(p).IsName AndAlso Not IsKeyword(fromPart(p)) Then Return fromPart(p).Text
            End If
        Next
        Return name
    End Function

    Private Function IsKeyword(ByVal k As Tok) As Boolean
        If k.Kind <> TK.Ident Then Return False
        Return {"JOIN", "INNER", "OUTER", "LEFT", "RIGHT", "FROM", "ON", "AND", "OR", "CROSS", "FULL", "WHERE"}.Contains(k.U)
    End Function

    ''' <summary>One column of a CREATE TABLE as SQL Server declares it.</summary>
    Public Class ColumnDef
        Public Name As String
        Public SqlType As String
        Public Identity As Boolean
        Public NotNull As Boolean
        Public DefaultExpr As List(Of Tok)
    End Class

    ''' <summary>CREATE TABLE with SQL Server types, IDENTITY, DEFAULT and PRIMARY KEY -> SQLite DDL.</summary>
    Public Function RewriteCreateTable(ByVal src As List(Of Tok)) As String
        Dim t = RewriteExpressions(src, New HashSet(Of String), New HashSet(Of String))
        Dim open As Integer = -1
        For j As Integer = 0 To t.Count - 1
            If t(j).Text = "(" Then
                open = j
                Exit For
            End If
        Next
        Dim tableName = t(open - 1).Text
        Dim close = Closing(t, open)
        If close + 1 < t.Count AndAlso Not t(close + 1).Is_("ON") Then
            ' Only a trailing clause that starts with ON is accepted. Its contents are then
            ' dropped without being checked, unlike SQL Server, which applies them.
            Throw New ServerError(102, 15, "Incorrect syntax near '" & t(close + 1).Text & "'.")
        End If
        ' split definitions at top-level commas
        Dim defs As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth As Integer = 0
        For j As Integer = open + 1 To close - 1
            Dim k = t(j)
            If k.Text = "(" Then depth += 1
            If k.Text = ")" Then depth -= 1
            If depth = 0 AndAlso k.Kind = TK.Op AndAlso k.Text = "," Then
                defs.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(k)
            End If
        Next
        If cur.Count > 0 Then defs.Add(cur)

        Dim cols As New List(Of ColumnDef)
        Dim pk As New List(Of String)
        For Each d In defs
            Dim p As Integer = 0
            If d(0).Is_("CONSTRAINT") Then p = 2
            If d(p).Is_("PRIMARY") OrElse d(p).Is_("UNIQUE") Then
                Dim o = d.FindIndex(p, Function(x) x.Text = "(")
                Dim c = Closing(d, o)
                Dim names As New List(Of String)
                For j As Integer = o + 1 To c - 1
                    If d(j).IsName AndAlso Not d(j).Is_("ASC") AndAlso Not d(j).Is_("DESC") Then names.Add(d(j).Text)
                Next
                If d(p).Is_("PRIMARY") Then pk = names
                Continue For
            End If
            Dim col As New ColumnDef With {.Name = d(0).Text}
            Dim q As Integer = 1
            Dim ty As New StringBuilder(d(q).Text.ToLowerInvariant())
            q += 1
            If q < d.Count AndAlso d(q).Text = "(" Then
                Dim c = Closing(d, q)
                For j As Integer = q To c
                    ty.Append(d(j).Text)
                Next
                q = c + 1
            End If
            col.SqlType = ty.ToString()
            While q < d.Count
                If d(q).Is_("IDENTITY") Then
                    col.Identity = True
                    If q + 1 < d.Count AndAlso d(q + 1).Text = "(" Then q = Closing(d, q + 1)
                ElseIf d(q).Is_("NOT") AndAlso q + 1 < d.Count AndAlso d(q + 1).Is_("NULL") Then
                    col.NotNull = True
                    q += 1
                ElseIf d(q).Is_("DEFAULT") Then
                    Dim e As Integer = q + 1
                    If d(e).Text = "(" Then
                        Dim c = Closing(d, e)
                        col.DefaultExpr = d.GetRange(e, c - e + 1)
                        q = c
                    Else
                        col.DefaultExpr = New List(Of Tok) From {New Tok(TK.Op, "("), d(e), New Tok(TK.Op, ")")}
                        q = e
                    End If
                ElseIf d(q).Is_("PRIMARY") Then
                    pk = New List(Of String) From {col.Name}
                    q += 1
                ElseIf d(q).Is_("COLLATE") OrElse d(q).Is_("CONSTRAINT") Then
                    q += 1
                End If
                q += 1
            End While
            cols.Add(col)
        Next

        Dim sb As New StringBuilder
        sb.Append("CREATE TABLE """ & tableName.Replace("""", """""") & """ (")
        Dim first As Boolean = True
        Dim identityPk As Boolean = False
        For Each col In cols
            If Not first Then sb.Append(", ")
            first = False
            sb.Append("""" & col.Name.Replace("""", """""") & """ ")
            If col.Identity AndAlso pk.Count = 1 AndAlso pk(0).Equals(col.Name, StringComparison.OrdinalIgnoreCase) Then
                sb.Append("INTEGER PRIMARY KEY AUTOINCREMENT")
                identityPk = True
            Else
                sb.Append(SqliteType(col.SqlType))
            End If
            If col.NotNull Then sb.Append(" NOT NULL")
            If col.DefaultExpr IsNot Nothing Then sb.Append(" DEFAULT " & Emit(col.DefaultExpr))
            ' SQL Server compares text by the column's collation. Here every char or text column
            ' gets SQLite's NOCASE, which folds case only for ASCII letters.
            If IsTextType(col.SqlType) Then sb.Append(" COLLATE NOCASE")
        Next
        If pk.Count > 0 AndAlso Not identityPk Then
            sb.Append(", PRIMARY KEY (" & String.Join(", ", pk.Select(Function(x) """" & x & """")) & ")")
        End If
        sb.Append(")")
        Return sb.ToString()
    End Function

    Public Function IsTextType(ByVal sqlType As String) As Boolean
        Dim s = sqlType.ToLowerInvariant()
        Return s.Contains("char") OrElse s.Contains("text")
    End Function

    ''' <summary>The declared type kept in SQLite: the SQL Server name, with an affinity SQLite understands.</summary>
    Private Function SqliteType(ByVal sqlType As String) As String
        Dim s = sqlType.ToLowerInvariant()
        ' SQL Server keeps decimal, numeric and money values exact. These names give the column
        ' REAL affinity in SQLite, so the values are stored as floating-point numbers.
        If s.StartsWith("money") OrElse s.StartsWith("smallmoney") OrElse s.StartsWith("decimal") OrElse s.StartsWith("numeric") Then Return "money real"
        If s.StartsWith("smalldatetime") OrElse s = "date" OrElse s.StartsWith("datetime") Then Return "datetime"
        If s.StartsWith("tinyint") OrElse s.StartsWith("smallint") Then Return "int"
        If s = "real" Then Return "float"
        If s = "ntext" OrElse s = "text" Then Return "nvarchar(4000)"
        If s.StartsWith("varchar") OrElse s.StartsWith("char") Then Return "n" & s
        Return s
    End Function
End Module
