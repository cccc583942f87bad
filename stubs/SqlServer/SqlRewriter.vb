' Stand-in for Microsoft SQL Server (part 2 of 3): the T-SQL the two programs send, rewritten for SQLite.
' Only what the programs use: TOP n, DatePart, dbo., IDENTITY, varchar(MAX), TRUNCATE TABLE, multi-column
' ALTER TABLE ADD/DROP COLUMN, + joining strings, GETDATE(), CREATE TRIGGER on inserted/deleted, CREATE PROC,
' CREATE DATABASE, [db].sys.tables; and the literals and ? parameters given for date/float/int columns,
' converted as SQL Server converts them.
Imports System.Globalization

Namespace SqlServerStandIn

    Friend Enum TK
        Space
        Word
        QId
        Str
        Num
        Param
        NamedParam
        Op
        LParen
        RParen
        Comma
        Dot
        Semi
        Other
    End Enum

    Friend Class Tok
        Public Kind As TK
        Public Text As String
        ''' <summary>Declared type of the column a parameter is stored into or compared with.</summary>
        Public Conv As String
        ''' <summary>Name of a @parameter.</summary>
        Public Name As String

        Public Sub New(kind As TK, text As String)
            Me.Kind = kind : Me.Text = text
        End Sub

        Public Function IsWord(w As String) As Boolean
            Return Kind = TK.Word AndAlso String.Equals(Text, w, StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>Identifier text without brackets/quotes.</summary>
        Public ReadOnly Property Ident As String
            Get
                If Kind = TK.QId Then
                    If Text.StartsWith("[") Then Return Text.Substring(1, Text.Length - 2).Replace("]]", "]")
                    Return Text.Substring(1, Text.Length - 2).Replace("""""", """")
                End If
                Return Text
            End Get
        End Property

        Public ReadOnly Property IsIdent As Boolean
            Get
                Return (Kind = TK.Word AndAlso Not SqlRewriter.Keywords.Contains(Text.ToUpperInvariant())) OrElse Kind = TK.QId
            End Get
        End Property

        ''' <summary>Value of a string literal.</summary>
        Public ReadOnly Property StrValue As String
            Get
                Return Text.Substring(1, Text.Length - 2).Replace("''", "'")
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Column of a table as the stand-in knows it.</summary>
    Public Class ColumnInfo
        Public Name As String
        Public DeclType As String
        Public IsIdentity As Boolean
    End Class

    ''' <summary>What the rewriter needs to know of the database.</summary>
    Friend Interface ISchema
        Function Columns(table As String) As List(Of ColumnInfo)
    End Interface

    Friend Enum PlanKind
        Statement
        CreateDatabase
        CreateProc
        Noop
    End Enum

    Friend Class SqlStep
        Public Sql As String
        Public Params As New List(Of Tok)
    End Class

    ''' <summary>A T-SQL statement turned into the SQLite statements that do its work.</summary>
    Friend Class SqlPlan
        Public Kind As PlanKind = PlanKind.Statement
        Public Verb As String = ""
        Public Target As String
        Public Steps As New List(Of SqlStep)
        Public AttachDb As String
        Public DbName As String
        Public ProcName As String
        Public ProcParams As New List(Of KeyValuePair(Of String, String))
        Public ProcBody As String
        Public ResetIdentity As String
        Public Source As String
        Public AddColumns As New List(Of String)
        Public DropColumns As New List(Of String)
    End Class

    Friend NotInheritable Class SqlRewriter
        Private Sub New()
        End Sub

        Public Const AttachAlias As String = "ss_other"

        Friend Shared ReadOnly Keywords As New HashSet(Of String)(New String() {
            "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "NULL", "IS", "IN", "LIKE", "BETWEEN", "ORDER", "BY", "GROUP",
            "HAVING", "ASC", "DESC", "AS", "INSERT", "INTO", "VALUES", "UPDATE", "SET", "DELETE", "TOP", "DISTINCT", "ON",
            "CREATE", "TABLE", "DROP", "ALTER", "ADD", "COLUMN", "TRUNCATE", "CASE", "WHEN", "THEN", "ELSE", "END", "EXISTS",
            "UNION", "ALL", "JOIN", "INNER", "LEFT", "RIGHT", "OUTER", "BEGIN", "PROC", "PROCEDURE", "TRIGGER", "DATABASE", "ESCAPE", "COLLATE"})

        ' ---------------- tokenizer ----------------

        Public Shared Function Tokenize(sql As String) As List(Of Tok)
            Dim r As New List(Of Tok)
            Dim i = 0, n = sql.Length
            While i < n
                Dim c = sql(i)
                If Char.IsWhiteSpace(c) Then
                    Dim j = i
                    While j < n AndAlso Char.IsWhiteSpace(sql(j)) : j += 1 : End While
                    r.Add(New Tok(TK.Space, " ")) : i = j
                ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                    Dim j = sql.IndexOf(ChrW(10), i)
                    If j < 0 Then j = n
                    r.Add(New Tok(TK.Space, " ")) : i = j
                ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                    Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                    j = If(j < 0, n, j + 2)
                    r.Add(New Tok(TK.Space, " ")) : i = j
                ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c AndAlso (i = 0 OrElse Not IsWordChar(sql(i - 1)))) Then
                    Dim start = If(c = "'"c, i, i + 1)
                    Dim j = start + 1
                    While j < n
                        If sql(j) = "'"c Then
                            If j + 1 < n AndAlso sql(j + 1) = "'"c Then j += 2 : Continue While
                            Exit While
                        End If
                        j += 1
                    End While
                    If j >= n Then Throw New SqlServerError("Unclosed quotation mark after the character string '" & sql.Substring(start + 1) & "'.")
                    r.Add(New Tok(TK.Str, sql.Substring(start, j - start + 1))) : i = j + 1
                ElseIf c = "["c Then
                    Dim j = i + 1
                    While j < n
                        If sql(j) = "]"c Then
                            If j + 1 < n AndAlso sql(j + 1) = "]"c Then j += 2 : Continue While
                            Exit While
                        End If
                        j += 1
                    End While
                    ' An unclosed [ identifier is taken to the end of the text here instead of
                    ' being rejected, as SQL Server rejects it.
                    j = Math.Min(j, n - 1)
                    r.Add(New Tok(TK.QId, sql.Substring(i, j - i + 1))) : i = j + 1
                ElseIf c = """"c Then
                    Dim j = sql.IndexOf(""""c, i + 1)
                    If j < 0 Then j = n - 1
                    r.Add(New Tok(TK.QId, sql.Substring(i, j - i + 1))) : i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                    Dim j = i
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) : j += 1 : End While
                    If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse ((sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) AndAlso j + 2 < n AndAlso Char.IsDigit(sql(j + 2)))) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                    End If
                    r.Add(New Tok(TK.Num, sql.Substring(i, j - i))) : i = j
                ElseIf c = "?"c Then
                    r.Add(New Tok(TK.Param, "?")) : i += 1
                ElseIf c = "@"c AndAlso i + 1 < n AndAlso IsWordChar(sql(i + 1)) Then
                    Dim j = i + 1
                    While j < n AndAlso IsWordChar(sql(j)) : j += 1 : End While
                    Dim t = New Tok(TK.NamedParam, sql.Substring(i, j - i))
                    t.Name = t.Text
                    r.Add(t) : i = j
                ElseIf IsWordChar(c) Then
                    Dim j = i
                    While j < n AndAlso IsWordChar(sql(j)) : j += 1 : End While
                    r.Add(New Tok(TK.Word, sql.Substring(i, j - i))) : i = j
                Else
                    Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                    If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                        r.Add(New Tok(TK.Op, two)) : i += 2
                    Else
                        Select Case c
                            Case "("c : r.Add(New Tok(TK.LParen, "("))
                            Case ")"c : r.Add(New Tok(TK.RParen, ")"))
                            Case ","c : r.Add(New Tok(TK.Comma, ","))
                            Case "."c : r.Add(New Tok(TK.Dot, "."))
                            Case ";"c : r.Add(New Tok(TK.Semi, ";"))
                            Case "="c, "<"c, ">"c, "+"c, "-"c, "*"c, "/"c, "%"c : r.Add(New Tok(TK.Op, c.ToString()))
                            Case Else : r.Add(New Tok(TK.Other, c.ToString()))
                        End Select
                        i += 1
                    End If
                End If
            End While
            Return r
        End Function

        Private Shared Function IsWordChar(c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "$"c OrElse c = "#"c
        End Function

        ' ---------------- token helpers ----------------

        Private Shared Function NextNs(t As List(Of Tok), i As Integer) As Integer
            Dim j = i + 1
            While j < t.Count AndAlso t(j).Kind = TK.Space : j += 1 : End While
            Return j
        End Function

        Private Shared Function PrevNs(t As List(Of Tok), i As Integer) As Integer
            Dim j = i - 1
            While j >= 0 AndAlso t(j).Kind = TK.Space : j -= 1 : End While
            Return j
        End Function

        Private Shared Function At(t As List(Of Tok), i As Integer) As Tok
            If i >= 0 AndAlso i < t.Count Then Return t(i)
            Return New Tok(TK.Space, "")
        End Function

        ''' <summary>Index of the parenthesis closing the one at i.</summary>
        Private Shared Function Matching(t As List(Of Tok), i As Integer) As Integer
            Dim depth = 0
            For j = i To t.Count - 1
                If t(j).Kind = TK.LParen Then depth += 1
                If t(j).Kind = TK.RParen Then
                    depth -= 1
                    If depth = 0 Then Return j
                End If
            Next
            Return t.Count - 1
        End Function

        ''' <summary>Splits t(from..[to]) at depth-0 commas; returns non-space token lists.</summary>
        Private Shared Function SplitList(t As List(Of Tok), from As Integer, [to] As Integer) As List(Of List(Of Tok))
            Dim r As New List(Of List(Of Tok))
            Dim cur As New List(Of Tok)
            Dim depth = 0
            For j = from To [to]
                Dim k = t(j)
                If k.Kind = TK.LParen Then depth += 1
                If k.Kind = TK.RParen Then depth -= 1
                If k.Kind = TK.Comma AndAlso depth = 0 Then
                    r.Add(cur) : cur = New List(Of Tok)
                Else
                    cur.Add(k)
                End If
            Next
            r.Add(cur)
            Return r
        End Function

        Private Shared Function Join(t As IEnumerable(Of Tok)) As String
            Dim sb As New Text.StringBuilder()
            For Each k In t
                sb.Append(k.Text)
            Next
            Return sb.ToString().Trim()
        End Function

        Private Shared Function Trimmed(t As List(Of Tok)) As List(Of Tok)
            Dim a = 0, b = t.Count - 1
            While a <= b AndAlso t(a).Kind = TK.Space : a += 1 : End While
            While b >= a AndAlso t(b).Kind = TK.Space : b -= 1 : End While
            Return t.GetRange(a, b - a + 1)
        End Function

        Private Shared Function QuoteId(name As String) As String
            Return """" & name.Replace("""", """""") & """"
        End Function

        ' ---------------- entry point ----------------

        Public Shared Function Plan(sql As String, schema As ISchema) As SqlPlan
            Dim t = Trimmed(Tokenize(sql))
            While t.Count > 0 AndAlso t(t.Count - 1).Kind = TK.Semi
                t.RemoveAt(t.Count - 1)
                t = Trimmed(t)
            End While
            Dim p As New SqlPlan() With {.Source = sql}
            If t.Count = 0 Then p.Kind = PlanKind.Noop : Return p
            Dim w0 = t(0).Text.ToUpperInvariant()
            Dim i1 = NextNs(t, 0)
            Dim w1 = At(t, i1).Text.ToUpperInvariant()
            p.Verb = w0

            If w0 = "CREATE" AndAlso w1 = "DATABASE" Then
                p.Kind = PlanKind.CreateDatabase
                p.DbName = At(t, NextNs(t, i1)).Ident
                Return p
            End If
            If w0 = "CREATE" AndAlso (w1 = "PROC" OrElse w1 = "PROCEDURE") Then Return PlanProc(t, i1, p)
            If w0 = "CREATE" AndAlso w1 = "TRIGGER" Then Return PlanTrigger(t, i1, p, schema)
            If w0 = "CREATE" AndAlso w1 = "TABLE" Then Return PlanCreateTable(t, i1, p)
            If w0 = "ALTER" AndAlso w1 = "TABLE" Then Return PlanAlter(t, i1, p)
            If w0 = "TRUNCATE" AndAlso w1 = "TABLE" Then
                StripDbo(t)
                Dim tn = At(t, NextNs(t, i1)).Ident
                p.Verb = "TRUNCATE" : p.Target = tn : p.ResetIdentity = tn
                p.Steps.Add(New SqlStep With {.Sql = "DELETE FROM " & QuoteId(tn)})
                Return p
            End If
            If w0 = "DROP" Then
                StripDbo(t)
                p.Verb = "DROP " & w1
                p.Target = At(t, NextNs(t, i1)).Ident
            End If
            ' Every SET statement, such as SET NOCOUNT or SET IDENTITY_INSERT, is ignored here,
            ' while SQL Server applies the option to the session.
            If w0 = "SET" Then p.Kind = PlanKind.Noop : Return p

            p.Steps.Add(RewriteDml(t, schema, Nothing, p))
            Return p
        End Function

        ''' <summary>Rewrites one SELECT/INSERT/UPDATE/DELETE (or any other statement passed through).
        ''' pseudo = "NEW"/"OLD" inside a trigger body, where the inserted/deleted row is read.</summary>
        Private Shared Function RewriteDml(t As List(Of Tok), schema As ISchema, pseudo As String, p As SqlPlan, Optional pseudoTable As String = Nothing) As SqlStep
            StripDbo(t)
            Dim verb = t(0).Text.ToUpperInvariant()
            Dim table As String = Nothing
            Dim limit As String = Nothing

            ' [db].sys.tables / sys.tables
            For i = 0 To t.Count - 1
                If t(i).IsWord("sys") AndAlso At(t, i + 1).Kind = TK.Dot AndAlso At(t, i + 2).IsWord("tables") Then
                    Dim dbPrefix As String = Nothing
                    Dim first = i
                    If At(t, i - 1).Kind = TK.Dot AndAlso (At(t, i - 2).Kind = TK.QId OrElse At(t, i - 2).Kind = TK.Word) Then
                        dbPrefix = t(i - 2).Ident : first = i - 2
                    End If
                    Dim schemaName = "main"
                    If dbPrefix IsNot Nothing Then p.AttachDb = dbPrefix : schemaName = AttachAlias
                    ' sys.tables is replaced by a subquery with one column, name, while SQL
                    ' Server's sys.tables also has object_id, schema_id, create_date and many
                    ' other columns.
                    Dim repl = New Tok(TK.Other, "(SELECT name FROM " & schemaName & ".sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite!_%' ESCAPE '!' AND name NOT LIKE '!_!_ss!_%' ESCAPE '!')")
                    t.RemoveRange(first, i + 2 - first + 1)
                    t.Insert(first, repl)
                    Exit For
                End If
            Next

            ' statement's table, for the column types
            Select Case verb
                Case "SELECT"
                    Dim i1 = NextNs(t, 0)
                    ' Only SELECT TOP followed by a number or a parenthesized expression is turned
                    ' into a LIMIT added at the end of the statement. TOP with PERCENT or WITH
                    ' TIES, and TOP in UPDATE, DELETE or INSERT, which SQL Server accepts, are not
                    ' rewritten.
                    If At(t, i1).IsWord("TOP") Then
                        Dim i2 = NextNs(t, i1)
                        If At(t, i2).Kind = TK.Num Then
                            limit = t(i2).Text
                            For k = i1 To i2 : t(k) = New Tok(TK.Space, " ") : Next
                        ElseIf At(t, i2).Kind = TK.LParen Then
                            Dim i3 = Matching(t, i2)
                            limit = Join(t.GetRange(i2, i3 - i2 + 1))
                            For k = i1 To i3 : t(k) = New Tok(TK.Space, " ") : Next
                        End If
                    End If
                    table = TableAfter(t, "FROM")
                Case "INSERT" : table = TableAfter(t, "INTO")
                    If table Is Nothing Then table = At(t, NextNs(t, 0)).Ident
                Case "UPDATE" : table = At(t, NextNs(t, 0)).Ident
                Case "DELETE"
                    table = TableAfter(t, "FROM")
                    If table Is Nothing Then table = At(t, NextNs(t, 0)).Ident
            End Select
            If p IsNot Nothing AndAlso p.Target Is Nothing Then p.Target = table
            Dim cols = If(table IsNot Nothing AndAlso schema IsNot Nothing, schema.Columns(table), Nothing)
            Dim srcCols = If(pseudo IsNot Nothing AndAlso schema IsNot Nothing, schema.Columns(pseudoTable), Nothing)

            ' GETDATE(), DatePart(part, x)
            For i = 0 To t.Count - 1
                If t(i).IsWord("GETDATE") AndAlso At(t, NextNs(t, i)).Kind = TK.LParen Then
                    t(i) = New Tok(TK.Word, "ss_getdate")
                ElseIf t(i).IsWord("DATEPART") AndAlso At(t, NextNs(t, i)).Kind = TK.LParen Then
                    Dim lp = NextNs(t, i)
                    Dim rp = Matching(t, lp)
                    Dim partIdx = NextNs(t, lp)
                    t(rp) = New Tok(TK.Other, ") AS INTEGER)")
                    t(partIdx) = New Tok(TK.Str, "'" & t(partIdx).Ident.ToLowerInvariant() & "'")
                    t(i) = New Tok(TK.Other, "CAST(ss_datepart")
                End If
            Next

            ' inside a trigger: columns of the inserted/deleted row
            If pseudo IsNot Nothing AndAlso srcCols IsNot Nothing Then
                Dim selectAt = -1
                For i = 0 To t.Count - 1
                    If t(i).IsWord("SELECT") Then selectAt = i : Exit For
                Next
                If selectAt >= 0 Then
                    For i = selectAt + 1 To t.Count - 1
                        If t(i).IsIdent AndAlso At(t, PrevNs(t, i)).Kind <> TK.Dot AndAlso At(t, NextNs(t, i)).Kind <> TK.LParen AndAlso FindCol(srcCols, t(i).Ident) IsNot Nothing Then
                            t(i) = New Tok(TK.Word, pseudo & "." & QuoteId(FindCol(srcCols, t(i).Ident).Name))
                        End If
                    Next
                    ' drop "FROM inserted|deleted"
                    For i = selectAt + 1 To t.Count - 1
                        If t(i).IsWord("FROM") Then
                            Dim k = NextNs(t, i)
                            If At(t, k).IsWord("inserted") OrElse At(t, k).IsWord("deleted") Then
                                For m = i To k : t(m) = New Tok(TK.Space, " ") : Next
                            End If
                        End If
                    Next
                End If
            End If

            ' + between strings is ||
            For i = 0 To t.Count - 1
                If t(i).Kind = TK.Op AndAlso t(i).Text = "+" Then
                    Dim a = At(t, PrevNs(t, i)), b = At(t, NextNs(t, i))
                    Dim ka = OperandKind(a, cols, srcCols), kb = OperandKind(b, cols, srcCols)
                    If ka <> SqlKind.Float AndAlso kb <> SqlKind.Float AndAlso ka <> SqlKind.Int AndAlso kb <> SqlKind.Int AndAlso (ka = SqlKind.Text OrElse kb = SqlKind.Text) Then
                        t(i) = New Tok(TK.Op, "||")
                    End If
                End If
            Next

            ' INSERT: each value converted for its column
            If verb = "INSERT" AndAlso table IsNot Nothing Then ConvertInsert(t, table, cols, schema)

            ' col <op> literal / ?   and   literal <op> col
            If cols IsNot Nothing Then
                For i = 0 To t.Count - 1
                    If t(i).Kind = TK.Op AndAlso IsCompare(t(i).Text) Then
                        Dim ia = PrevNs(t, i), ib = NextNs(t, i)
                        Dim a = At(t, ia), b = At(t, ib)
                        If a.IsIdent AndAlso IsSingleOperand(t, ib) Then
                            Dim c = FindCol(cols, a.Ident)
                            If c IsNot Nothing Then ConvertOperand(t, ib, c.DeclType)
                        ElseIf b.IsIdent AndAlso IsSingleOperandBefore(t, ia) AndAlso At(t, NextNs(t, ib)).Kind <> TK.Dot AndAlso At(t, NextNs(t, ib)).Kind <> TK.LParen Then
                            Dim c = FindCol(cols, b.Ident)
                            If c IsNot Nothing Then ConvertOperand(t, ia, c.DeclType)
                        End If
                    ElseIf t(i).IsWord("BETWEEN") Then
                        Dim a = At(t, PrevNs(t, i))
                        Dim c = If(a.IsIdent, FindCol(cols, a.Ident), Nothing)
                        Dim i1 = NextNs(t, i)
                        Dim iAnd = NextNs(t, i1)
                        Dim i2 = NextNs(t, iAnd)
                        If c IsNot Nothing AndAlso At(t, iAnd).IsWord("AND") Then
                            If IsSingleOperand(t, i1) Then ConvertOperand(t, i1, c.DeclType)
                            If IsSingleOperand(t, i2) Then ConvertOperand(t, i2, c.DeclType)
                        End If
                    ElseIf t(i).IsWord("IN") AndAlso At(t, NextNs(t, i)).Kind = TK.LParen Then
                        Dim a = At(t, PrevNs(t, i))
                        Dim c = If(a.IsIdent, FindCol(cols, a.Ident), Nothing)
                        Dim lp = NextNs(t, i), rp = Matching(t, lp)
                        If c IsNot Nothing Then
                            For k = lp + 1 To rp - 1
                                If (t(k).Kind = TK.Str OrElse t(k).Kind = TK.Param OrElse t(k).Kind = TK.NamedParam) AndAlso (At(t, PrevNs(t, k)).Kind = TK.Comma OrElse At(t, PrevNs(t, k)).Kind = TK.LParen) Then ConvertOperand(t, k, c.DeclType)
                            Next
                        End If
                    End If
                Next
            End If

            ' parameters: @name becomes ?, in order
            Dim st As New SqlStep()
            For i = 0 To t.Count - 1
                If t(i).Kind = TK.Param OrElse t(i).Kind = TK.NamedParam Then
                    st.Params.Add(t(i))
                    t(i) = New Tok(TK.Param, "?") With {.Conv = t(i).Conv, .Name = t(i).Name}
                End If
            Next
            st.Sql = Join(t) & If(limit IsNot Nothing, " LIMIT " & limit, "")
            Return st
        End Function

        Private Shared Function IsCompare(op As String) As Boolean
            Return op = "=" OrElse op = "<>" OrElse op = "!=" OrElse op = "<" OrElse op = ">" OrElse op = "<=" OrElse op = ">=" OrElse op = "!<" OrElse op = "!>"
        End Function

        Private Shared Function IsValueTok(k As Tok) As Boolean
            Return k.Kind = TK.Str OrElse k.Kind = TK.Num OrElse k.Kind = TK.Param OrElse k.Kind = TK.NamedParam
        End Function

        ''' <summary>The operand at i is a lone literal/parameter (not part of a longer expression).</summary>
        Private Shared Function IsSingleOperand(t As List(Of Tok), i As Integer) As Boolean
            If Not IsValueTok(At(t, i)) Then Return False
            Dim nx = At(t, NextNs(t, i))
            If nx.Kind = TK.Op AndAlso Not IsCompare(nx.Text) Then Return False
            If nx.Kind = TK.Dot OrElse nx.Kind = TK.LParen Then Return False
            Return True
        End Function

        Private Shared Function IsSingleOperandBefore(t As List(Of Tok), i As Integer) As Boolean
            If Not IsValueTok(At(t, i)) Then Return False
            Dim pv = At(t, PrevNs(t, i))
            If pv.Kind = TK.Op Then Return False
            Return True
        End Function

        Private Shared Function OperandKind(k As Tok, cols As List(Of ColumnInfo), srcCols As List(Of ColumnInfo)) As SqlKind
            If k.Kind = TK.Str Then Return SqlKind.Text
            If k.Kind = TK.Num Then Return SqlKind.Float
            If k.Kind = TK.Word AndAlso (k.Text.StartsWith("NEW.") OrElse k.Text.StartsWith("OLD.")) Then
                Dim c = FindCol(srcCols, k.Text.Substring(4).Trim(""""c))
                If c IsNot Nothing Then Return SqlValues.KindOf(c.DeclType)
            End If
            If k.IsIdent Then
                Dim c = FindCol(cols, k.Ident)
                If c Is Nothing Then c = FindCol(srcCols, k.Ident)
                If c IsNot Nothing Then Return SqlValues.KindOf(c.DeclType)
            End If
            Return SqlKind.None
        End Function

        Friend Shared Function FindCol(cols As List(Of ColumnInfo), name As String) As ColumnInfo
            If cols Is Nothing OrElse name Is Nothing Then Return Nothing
            For Each c In cols
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        ''' <summary>Literal or parameter at i, given for a column of declared type declType.</summary>
        Private Shared Sub ConvertOperand(t As List(Of Tok), i As Integer, declType As String)
            Dim k = t(i)
            Dim kind = SqlValues.KindOf(declType)
            If kind = SqlKind.None Then Return
            Select Case k.Kind
                Case TK.Param, TK.NamedParam
                    k.Conv = declType
                Case TK.Str
                    If kind = SqlKind.Text OrElse kind = SqlKind.Binary Then Return
                    t(i) = New Tok(TK.Other, SqlValues.SqlLiteral(SqlValues.ToStore(k.StrValue, declType)))
                Case TK.Num
                    If kind = SqlKind.DateTime OrElse kind = SqlKind.DateOnly OrElse kind = SqlKind.TimeOnly Then
                        t(i) = New Tok(TK.Other, SqlValues.SqlLiteral(SqlValues.ToStore(Double.Parse(k.Text, CultureInfo.InvariantCulture), declType)))
                    End If
            End Select
        End Sub

        ''' <summary>Table name after the first depth-0 keyword kw.</summary>
        Private Shared Function TableAfter(t As List(Of Tok), kw As String) As String
            Dim depth = 0
            For i = 0 To t.Count - 1
                If t(i).Kind = TK.LParen Then depth += 1
                If t(i).Kind = TK.RParen Then depth -= 1
                If depth = 0 AndAlso t(i).IsWord(kw) Then
                    Dim j = NextNs(t, i)
                    Dim k = At(t, j)
                    If k.Kind = TK.Word OrElse k.Kind = TK.QId Then
                        ' db.schema.table: the last part
                        While At(t, j + 1).Kind = TK.Dot AndAlso (At(t, j + 2).Kind = TK.Word OrElse At(t, j + 2).Kind = TK.QId)
                            j += 2
                        End While
                        Return t(j).Ident
                    End If
                    Return Nothing
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>dbo.X → X</summary>
        Private Shared Sub StripDbo(t As List(Of Tok))
            For i = t.Count - 2 To 0 Step -1
                If (t(i).IsWord("dbo") OrElse (t(i).Kind = TK.QId AndAlso t(i).Ident.Equals("dbo", StringComparison.OrdinalIgnoreCase))) AndAlso t(i + 1).Kind = TK.Dot AndAlso At(t, i - 1).Kind <> TK.Dot Then
                    t.RemoveRange(i, 2)
                End If
            Next
        End Sub

        ''' <summary>INSERT INTO t [(cols)] VALUES (...) | SELECT ...: each value converted for its column.</summary>
        Private Shared Sub ConvertInsert(t As List(Of Tok), table As String, cols As List(Of ColumnInfo), schema As ISchema)
            If cols Is Nothing OrElse cols.Count = 0 Then Return
            ' position after the table name
            Dim intoAt = -1
            For i = 0 To t.Count - 1
                If t(i).IsWord("INTO") Then intoAt = i : Exit For
            Next
            Dim j = NextNs(t, If(intoAt >= 0, intoAt, 0))
            While At(t, j + 1).Kind = TK.Dot : j += 2 : End While
            Dim afterName = NextNs(t, j)
            Dim targets As New List(Of ColumnInfo)
            Dim k = afterName
            If At(t, k).Kind = TK.LParen Then
                Dim rp = Matching(t, k)
                For Each part In SplitList(t, k + 1, rp - 1)
                    Dim nm = Trimmed(part)
                    targets.Add(If(nm.Count > 0, FindCol(cols, nm(nm.Count - 1).Ident), Nothing))
                Next
                k = NextNs(t, rp)
            Else
                ' no column list: every column but the identity, in table order (SQL Server's rule)
                Dim names As New List(Of String)
                For Each c In cols
                    If Not c.IsIdentity Then targets.Add(c) : names.Add(QuoteId(c.Name))
                Next
                t.Insert(afterName, New Tok(TK.Other, "(" & String.Join(", ", names) & ") "))
                k = afterName + 1
                If At(t, k).Kind = TK.Space Then k = NextNs(t, k - 1)
            End If
            If At(t, k).IsWord("VALUES") Then
                Dim lp = NextNs(t, k)
                While At(t, lp).Kind = TK.LParen
                    Dim rp = Matching(t, lp)
                    ConvertList(t, lp + 1, rp - 1, targets)
                    rp = Matching(t, lp)
                    Dim nx = NextNs(t, rp)
                    If At(t, nx).Kind = TK.Comma Then lp = NextNs(t, nx) Else Exit While
                End While
            ElseIf At(t, k).IsWord("SELECT") Then
                ' select list up to the depth-0 FROM (or the end)
                Dim e = t.Count - 1
                Dim depth = 0
                For m = k + 1 To t.Count - 1
                    If t(m).Kind = TK.LParen Then depth += 1
                    If t(m).Kind = TK.RParen Then depth -= 1
                    If depth = 0 AndAlso (t(m).IsWord("FROM") OrElse t(m).IsWord("WHERE") OrElse t(m).IsWord("ORDER") OrElse t(m).IsWord("GROUP")) Then e = m - 1 : Exit For
                Next
                ConvertList(t, NextNs(t, k), e, targets)
            End If
        End Sub

        ''' <summary>Items of t(from..to), split at commas, converted for the target columns; a computed
        ''' item is wrapped in ss_store(type, item).</summary>
        Private Shared Sub ConvertList(t As List(Of Tok), from As Integer, [to] As Integer, targets As List(Of ColumnInfo))
            ' walk backwards so indices stay valid while wrapping
            Dim bounds As New List(Of Tuple(Of Integer, Integer))
            Dim depth = 0, start = from
            For m = from To [to]
                If t(m).Kind = TK.LParen Then depth += 1
                If t(m).Kind = TK.RParen Then depth -= 1
                If t(m).Kind = TK.Comma AndAlso depth = 0 Then bounds.Add(Tuple.Create(start, m - 1)) : start = m + 1
            Next
            bounds.Add(Tuple.Create(start, [to]))
            For idx = bounds.Count - 1 To 0 Step -1
                If idx >= targets.Count OrElse targets(idx) Is Nothing Then Continue For
                Dim decl = targets(idx).DeclType
                Dim a = bounds(idx).Item1, b = bounds(idx).Item2
                While a <= b AndAlso t(a).Kind = TK.Space : a += 1 : End While
                While b >= a AndAlso t(b).Kind = TK.Space : b -= 1 : End While
                If a > b Then Continue For
                If a = b AndAlso IsValueTok(t(a)) Then
                    ConvertOperand(t, a, decl)
                ElseIf a = b AndAlso t(a).IsWord("NULL") Then
                    Continue For
                ElseIf SqlValues.KindOf(decl) <> SqlKind.None Then
                    t.Insert(b + 1, New Tok(TK.Other, ")"))
                    t.Insert(a, New Tok(TK.Other, "ss_store('" & decl.Replace("'", "''") & "', "))
                End If
            Next
        End Sub

        ' ---------------- DDL ----------------

        ''' <summary>Column definition: types SQLite accepts, IDENTITY numbered by the database, text and
        ''' date columns compared as SQL Server compares them.</summary>
        Private Shared Function ColumnDef(def As List(Of Tok)) As String
            def = def.FindAll(Function(x) x.Kind <> TK.Space)
            If def.Count = 0 Then Return ""
            If def(0).IsWord("CONSTRAINT") OrElse def(0).IsWord("PRIMARY") OrElse def(0).IsWord("UNIQUE") OrElse def(0).IsWord("FOREIGN") OrElse def(0).IsWord("CHECK") Then Return Join(SpaceOut(def))
            Dim name = QuoteId(def(0).Ident)
            If def.Count = 1 Then Return name
            Dim typeName = def(1).Text
            Dim i = 2
            Dim args = ""
            If At(def, i).Kind = TK.LParen Then
                Dim rp = i
                While rp < def.Count AndAlso def(rp).Kind <> TK.RParen : rp += 1 : End While
                Dim inner = Join(def.GetRange(i + 1, rp - i - 1))
                If Not inner.Equals("max", StringComparison.OrdinalIgnoreCase) Then args = "(" & inner & ")"
                i = rp + 1
            End If
            Dim rest As New List(Of Tok)
            Dim identity = False
            While i < def.Count
                If def(i).IsWord("IDENTITY") Then
                    identity = True
                    If At(def, i + 1).Kind = TK.LParen Then
                        Dim rp = i + 1
                        While rp < def.Count AndAlso def(rp).Kind <> TK.RParen : rp += 1 : End While
                        i = rp + 1
                    Else
                        i += 1
                    End If
                    Continue While
                End If
                rest.Add(def(i)) : i += 1
            End While
            Dim sb As New Text.StringBuilder(name)
            If identity Then
                ' An IDENTITY column always becomes an INTEGER primary key numbered from 1 in
                ' steps of 1 here. Any seed and increment given are dropped, while SQL Server
                ' honours them and does not make an identity column a primary key.
                sb.Append(" INTEGER PRIMARY KEY AUTOINCREMENT")
            Else
                sb.Append(" ").Append(typeName).Append(args)
                Select Case SqlValues.KindOf(typeName)
                    Case SqlKind.Text : sb.Append(" COLLATE SSTEXT")
                    Case SqlKind.DateTime, SqlKind.DateOnly : sb.Append(" COLLATE SSDATE")
                End Select
            End If
            If rest.Count > 0 Then sb.Append(" ").Append(Join(SpaceOut(rest)))
            Return sb.ToString()
        End Function

        Private Shared Function SpaceOut(toks As List(Of Tok)) As List(Of Tok)
            Dim r As New List(Of Tok)
            For Each k In toks
                If r.Count > 0 AndAlso k.Kind <> TK.LParen AndAlso k.Kind <> TK.RParen AndAlso k.Kind <> TK.Comma AndAlso r(r.Count - 1).Kind <> TK.LParen Then r.Add(New Tok(TK.Space, " "))
                r.Add(k)
            Next
            Return r
        End Function

        Private Shared Function PlanCreateTable(t As List(Of Tok), i1 As Integer, p As SqlPlan) As SqlPlan
            StripDbo(t)
            Dim iName = NextNs(t, i1)
            Dim j = iName
            While At(t, j + 1).Kind = TK.Dot : j += 2 : End While
            Dim name = t(j).Ident
            p.Verb = "CREATE TABLE" : p.Target = name
            Dim lp = NextNs(t, j)
            If At(t, lp).Kind <> TK.LParen Then Throw New SqlServerError("Incorrect syntax near '" & name & "'.")
            Dim rp = Matching(t, lp)
            Dim defs As New List(Of String)
            For Each d In SplitList(t, lp + 1, rp - 1)
                Dim s = ColumnDef(d)
                If s <> "" Then defs.Add(s)
            Next
            p.Steps.Add(New SqlStep With {.Sql = "CREATE TABLE " & QuoteId(name) & " (" & String.Join(", ", defs) & ")"})
            Return p
        End Function

        Private Shared Function PlanAlter(t As List(Of Tok), i1 As Integer, p As SqlPlan) As SqlPlan
            StripDbo(t)
            Dim iName = NextNs(t, i1)
            Dim name = t(iName).Ident
            p.Target = name
            Dim iOp = NextNs(t, iName)
            If At(t, iOp).IsWord("ADD") Then
                p.Verb = "ALTER ADD"
                Dim from = NextNs(t, iOp)
                If At(t, from).IsWord("COLUMN") Then from = NextNs(t, from)
                For Each d In SplitList(t, from, t.Count - 1)
                    Dim s = ColumnDef(d)
                    If s = "" Then Continue For
                    p.AddColumns.Add(Trimmed(d)(0).Ident)
                    p.Steps.Add(New SqlStep With {.Sql = "ALTER TABLE " & QuoteId(name) & " ADD COLUMN " & s})
                Next
            ElseIf At(t, iOp).IsWord("DROP") Then
                p.Verb = "ALTER DROP"
                Dim from = NextNs(t, iOp)
                If At(t, from).IsWord("COLUMN") Then from = NextNs(t, from)
                For Each d In SplitList(t, from, t.Count - 1)
                    Dim nm = Trimmed(d)
                    If nm.Count = 0 Then Continue For
                    Dim c = nm(0).Ident
                    p.DropColumns.Add(c)
                    p.Steps.Add(New SqlStep With {.Sql = "ALTER TABLE " & QuoteId(name) & " DROP COLUMN " & QuoteId(c)})
                Next
            Else
                p.Steps.Add(New SqlStep With {.Sql = Join(t)})
            End If
            Return p
        End Function

        ''' <summary>CREATE PROC name @p type, ... AS body: kept, and run when called by name.</summary>
        Private Shared Function PlanProc(t As List(Of Tok), i1 As Integer, p As SqlPlan) As SqlPlan
            StripDbo(t)
            p.Kind = PlanKind.CreateProc
            p.Verb = "CREATE PROC"
            Dim iName = NextNs(t, i1)
            p.ProcName = t(iName).Ident
            Dim asAt = -1
            For i = iName + 1 To t.Count - 1
                If t(i).IsWord("AS") Then asAt = i : Exit For
            Next
            If asAt < 0 Then Throw New SqlServerError("Incorrect syntax near '" & p.ProcName & "'.")
            For i = iName + 1 To asAt - 1
                If t(i).Kind = TK.NamedParam Then
                    ' Only the parameter name and the single token after it are kept. A length
                    ' such as varchar(50), a default value or OUTPUT, which SQL Server keeps, are
                    ' lost here.
                    p.ProcParams.Add(New KeyValuePair(Of String, String)(t(i).Text, At(t, NextNs(t, i)).Text))
                End If
            Next
            p.ProcBody = Join(t.GetRange(asAt + 1, t.Count - asAt - 1))
            Return p
        End Function

        ''' <summary>CREATE TRIGGER name ON table AFTER|FOR INSERT|UPDATE|DELETE AS [BEGIN] ... [END]:
        ''' a SQLite trigger fired for each row, reading inserted/deleted as NEW/OLD.</summary>
        Private Shared Function PlanTrigger(t As List(Of Tok), i1 As Integer, p As SqlPlan, schema As ISchema) As SqlPlan
            StripDbo(t)
            p.Verb = "CREATE TRIGGER"
            Dim iName = NextNs(t, i1)
            Dim trName = t(iName).Ident
            Dim iOn = NextNs(t, iName)
            Dim table = At(t, NextNs(t, iOn)).Ident
            p.Target = trName
            Dim iWhen = NextNs(t, NextNs(t, iOn))
            ' INSTEAD OF is not recognised here. Its events are still collected and the trigger is
            ' made as an AFTER trigger, so the statement's own action still happens, unlike SQL
            ' Server's INSTEAD OF trigger.
            If At(t, iWhen).IsWord("AFTER") OrElse At(t, iWhen).IsWord("FOR") Then iWhen = NextNs(t, iWhen)
            Dim events As New List(Of String)
            Dim k = iWhen
            While k < t.Count AndAlso Not t(k).IsWord("AS")
                If t(k).IsWord("INSERT") OrElse t(k).IsWord("UPDATE") OrElse t(k).IsWord("DELETE") Then events.Add(t(k).Text.ToUpperInvariant())
                k += 1
            End While
            Dim body = Trimmed(t.GetRange(k + 1, t.Count - k - 1))
            If body.Count > 0 AndAlso body(0).IsWord("BEGIN") Then body = Trimmed(body.GetRange(1, body.Count - 1))
            If body.Count > 0 AndAlso body(body.Count - 1).IsWord("END") Then body = Trimmed(body.GetRange(0, body.Count - 1))
            ' statements of the body
            Dim stmts As New List(Of List(Of Tok))
            Dim cur As New List(Of Tok)
            For Each b In body
                If b.Kind = TK.Semi Then stmts.Add(cur) : cur = New List(Of Tok) Else cur.Add(b)
            Next
            stmts.Add(cur)
            For Each ev In events
                ' In an UPDATE trigger, columns read from deleted are taken from NEW here. In SQL
                ' Server, deleted holds the values from before the update.
                Dim pseudo = If(ev = "DELETE", "OLD", "NEW")
                Dim parts As New List(Of String)
                For Each s In stmts
                    Dim st = Trimmed(s)
                    If st.Count = 0 OrElse st(0).IsWord("SET") Then Continue For
                    Dim copy = st.ConvertAll(Function(x) New Tok(x.Kind, x.Text) With {.Name = x.Name})
                    parts.Add(RewriteDml(copy, schema, pseudo, Nothing, table).Sql & ";")
                Next
                Dim nm = If(events.Count > 1, trName & "_" & ev.ToLowerInvariant(), trName)
                ' The SQLite trigger runs once per affected row, while a SQL Server trigger runs
                ' once per statement, with inserted and deleted holding all the affected rows.
                p.Steps.Add(New SqlStep With {.Sql = "CREATE TRIGGER " & QuoteId(nm) & " AFTER " & ev & " ON " & QuoteId(table) & " FOR EACH ROW BEGIN " & String.Join(" ", parts) & " END"})
            Next
            Return p
        End Function

    End Class

End Namespace
