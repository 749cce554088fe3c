' T-SQL -> SQLite rewriting for the SQL Server stand-in (see Program.vb): a small tokenizer, statement splitting,
' and the rewrites that src/schema.sql and the program's own SQL need (TSQL contract).
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Public Enum TokKind
    Space   ' white space and -- comments
    Word    ' bare identifier or keyword
    Quoted  ' [identifier]
    Str     ' 'string' or N'string'
    Var     ' @name
    Num
    Sym
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String
    Public Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub
    ''' <summary>Upper-case name of a Word or Quoted token (brackets removed).</summary>
    Public ReadOnly Property Name As String
        Get
            If Kind = TokKind.Quoted Then Return Text.Substring(1, Text.Length - 2).ToUpperInvariant()
            Return Text.ToUpperInvariant()
        End Get
    End Property
    Public Function IsWord(w As String) As Boolean
        Return Kind = TokKind.Word AndAlso String.Equals(Text, w, StringComparison.OrdinalIgnoreCase)
    End Function
    Public Function IsSym(s As String) As Boolean
        Return Kind = TokKind.Sym AndAlso Text = s
    End Function
End Class

Public Module TSql
    Public Const DateFmt As String = "yyyy-MM-dd HH:mm:ss"
    Public ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss",
                                              "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyyMMdd"}
    Private ReadOnly IsoDateLiteral As New Regex("^'\d{4}-\d{2}-\d{2}(T\d{2}:\d{2}(:\d{2}(\.\d+)?)?)?'$")

    Public Function ParseDate(s As String, ByRef d As DateTime) As Boolean
        Return DateTime.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d)
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c OrElse (AscW(c) > 127 AndAlso Not Char.IsWhiteSpace(c))
    End Function

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim toks As New List(Of Tok)
        Dim i As Integer = 0
        Dim n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            Dim start As Integer = i
            Dim kind As TokKind
            If Char.IsWhiteSpace(c) Then
                While i < n AndAlso Char.IsWhiteSpace(sql(i)) : i += 1 : End While
                kind = TokKind.Space
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
                kind = TokKind.Space
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                i = sql.IndexOf("'"c, start) + 1
                Do
                    While i < n AndAlso sql(i) <> "'"c : i += 1 : End While
                    i += 1
                    If i < n AndAlso sql(i) = "'"c Then i += 1 Else Exit Do
                Loop
                kind = TokKind.Str
            ElseIf c = "["c Then
                i += 1
                Do
                    While i < n AndAlso sql(i) <> "]"c : i += 1 : End While
                    i += 1
                    If i < n AndAlso sql(i) = "]"c Then i += 1 Else Exit Do
                Loop
                kind = TokKind.Quoted
            ElseIf c = "@"c Then
                i += 1
                While i < n AndAlso IsWordChar(sql(i)) : i += 1 : End While
                kind = TokKind.Var
            ElseIf Char.IsDigit(c) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                kind = TokKind.Num
            ElseIf IsWordChar(c) Then
                While i < n AndAlso IsWordChar(sql(i)) : i += 1 : End While
                kind = TokKind.Word
            Else
                i += 1
                If i < n AndAlso (c = "<"c OrElse c = ">"c OrElse c = "!"c OrElse c = "|"c) AndAlso "=<>|".IndexOf(sql(i)) >= 0 Then i += 1
                kind = TokKind.Sym
            End If
            If i > n Then i = n
            toks.Add(New Tok(kind, sql.Substring(start, i - start)))
        End While
        Return toks
    End Function

    Private Function NextSig(t As List(Of Tok), i As Integer) As Integer
        i += 1
        While i < t.Count AndAlso t(i).Kind = TokKind.Space : i += 1 : End While
        Return i
    End Function

    Private Function PrevSig(t As List(Of Tok), i As Integer) As Integer
        i -= 1
        While i >= 0 AndAlso t(i).Kind = TokKind.Space : i -= 1 : End While
        Return i
    End Function

    Private Function SigAt(t As List(Of Tok), i As Integer) As Tok
        If i < 0 OrElse i >= t.Count Then Return New Tok(TokKind.Space, "")
        Return t(i)
    End Function

    ''' <summary>First significant token's upper-case text ("" when none).</summary>
    Public Function FirstWord(t As List(Of Tok), Optional nth As Integer = 0) As String
        Dim i As Integer = -1
        For k = 0 To nth
            i = NextSig(t, i)
        Next
        Dim tk = SigAt(t, i)
        Return If(tk.Kind = TokKind.Word, tk.Name, "")
    End Function

    Public Function Join(t As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder()
        For Each tk In t : sb.Append(tk.Text) : Next
        Return sb.ToString()
    End Function

    ''' <summary>Splits a batch into statements at ';' (the adapters' INSERT and UPDATE end with "; SELECT ...").</summary>
    Public Function SplitStatements(t As List(Of Tok)) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        For Each tk In t
            If tk.IsSym(";") Then
                result.Add(cur) : cur = New List(Of Tok)
                Continue For
            End If
            cur.Add(tk)
        Next
        result.Add(cur)
        result.RemoveAll(Function(x) x.All(Function(y) y.Kind = TokKind.Space))
        Return result
    End Function

    ''' <summary>CREATE TABLE: IDENTITY key column -> INTEGER PRIMARY KEY AUTOINCREMENT, text columns COLLATE NOCASE.</summary>
    Public Function RewriteCreateTable(t As List(Of Tok)) As List(Of Tok)
        Dim p As Integer = t.FindIndex(Function(x) x.IsSym("("))
        If p < 0 Then Return t
        Dim depth As Integer = 0
        Dim q As Integer = -1
        Dim items As New List(Of List(Of Tok)) From {New List(Of Tok)}
        For i = p + 1 To t.Count - 1
            If t(i).IsSym("(") Then depth += 1
            If t(i).IsSym(")") Then
                If depth = 0 Then q = i : Exit For
                depth -= 1
            End If
            If t(i).IsSym(",") AndAlso depth = 0 Then items.Add(New List(Of Tok)) Else items(items.Count - 1).Add(t(i))
        Next
        If q < 0 Then Return t
        Dim identityCol As String = Nothing
        Dim identityItem As List(Of Tok) = Nothing
        Dim pkItem As List(Of Tok) = Nothing
        Dim pkCols As New List(Of String)
        For Each item In items
            Dim first = SigAt(item, NextSig(item, -1))
            If {"CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK"}.Contains(first.Name) AndAlso first.Kind = TokKind.Word Then
                Dim k = item.FindIndex(Function(x) x.IsWord("PRIMARY"))
                If k >= 0 Then
                    pkItem = item
                    Dim open = item.FindIndex(k, Function(x) x.IsSym("("))
                    For j = open + 1 To item.Count - 1
                        If item(j).IsSym(")") Then Exit For
                        If (item(j).Kind = TokKind.Word OrElse item(j).Kind = TokKind.Quoted) AndAlso
                           Not item(j).IsWord("ASC") AndAlso Not item(j).IsWord("DESC") Then pkCols.Add(item(j).Name)
                    Next
                End If
                Continue For
            End If
            Dim typeIdx = NextSig(item, item.IndexOf(first))
            Dim typeName = SigAt(item, typeIdx).Name
            Dim idIdx = item.FindIndex(Function(x) x.IsWord("IDENTITY"))
            If idIdx >= 0 Then
                Dim endIdx = idIdx
                Dim nx = NextSig(item, idIdx)
                If SigAt(item, nx).IsSym("(") Then endIdx = item.FindIndex(nx, Function(x) x.IsSym(")"))
                ' The whole IDENTITY(seed, increment) clause is removed, so any seed or increment
                ' is lost. SQL Server honours both. If the column is not the table's sole primary
                ' key, it also loses automatic numbering altogether.
                item.RemoveRange(idIdx, endIdx - idIdx + 1)
                identityCol = first.Name
                identityItem = item
            End If
            ' SQLite's NOCASE folds only ASCII letters, so non-ASCII text still compares
            ' case-sensitively here. SQL Server's case-insensitive collation also ignores case for
            ' those letters.
            If typeName.Contains("CHAR") OrElse typeName.Contains("TEXT") Then item.Add(New Tok(TokKind.Word, " COLLATE NOCASE"))
        Next
        If identityItem IsNot Nothing AndAlso pkCols.Count = 1 AndAlso pkCols(0) = identityCol Then
            items.Remove(pkItem)
            Dim typeIdx = NextSig(identityItem, NextSig(identityItem, -1))
            identityItem(typeIdx) = New Tok(TokKind.Word, "INTEGER")
            identityItem.Add(New Tok(TokKind.Word, " PRIMARY KEY AUTOINCREMENT"))
        End If
        Dim result As New List(Of Tok)(t.Take(p + 1))
        For k = 0 To items.Count - 1
            If k > 0 Then result.Add(New Tok(TokKind.Sym, ","))
            result.AddRange(items(k))
        Next
        result.AddRange(t.Skip(q))
        Return result
    End Function

    ''' <summary>Rewrites one T-SQL statement for SQLite. usedVars gets the @names it refers to (spelled as in names).</summary>
    Public Function Rewrite(t As List(Of Tok), names As ICollection(Of String), usedVars As ISet(Of String)) As String
        If FirstWord(t) = "CREATE" AndAlso FirstWord(t, 1) = "TABLE" Then t = RewriteCreateTable(t)
        Dim sb As New StringBuilder()
        Dim quoteIdx As Integer = -1
        Dim i As Integer = 0
        While i < t.Count
            Dim tk = t(i)
            Dim nx = NextSig(t, i)
            Select Case tk.Kind
                Case TokKind.Word, TokKind.Quoted
                    Dim nm = tk.Name
                    If nm = "DBO" AndAlso SigAt(t, nx).IsSym(".") Then
                        i = nx + 1 : Continue While
                    End If
                    If tk.Kind = TokKind.Word Then
                        If i = quoteIdx Then
                            sb.Append("'"c).Append(tk.Text).Append("'"c) : i += 1 : Continue While
                        End If
                        Select Case nm
                            Case "SCOPE_IDENTITY"
                                ' last_insert_rowid counts inserts anywhere on the connection and
                                ' gives 0 when there has been none. SQL Server's SCOPE_IDENTITY is
                                ' limited to the current scope and gives NULL in that case.
                                sb.Append("last_insert_rowid") : i += 1 : Continue While
                            Case "ISNULL"
                                If SigAt(t, nx).IsSym("(") Then sb.Append("ifnull") : i += 1 : Continue While
                            Case "DATEADD"
                                If SigAt(t, nx).IsSym("(") AndAlso SigAt(t, NextSig(t, nx)).Kind = TokKind.Word Then quoteIdx = NextSig(t, nx)
                            Case "MAX"
                                Dim pv = PrevSig(t, i)
                                If SigAt(t, pv).IsSym("(") AndAlso SigAt(t, PrevSig(t, pv)).Name.Contains("VAR") Then
                                    sb.Append("1073741823") : i += 1 : Continue While
                                End If
                        End Select
                    End If
                Case TokKind.Str
                    Dim s = If(tk.Text.StartsWith("'"), tk.Text, tk.Text.Substring(1))
                    Dim d As DateTime
                    ' DateFmt has no fractional part, so a literal's fractional seconds are
                    ' dropped. SQL Server's datetime keeps them to about a three-hundredth of a
                    ' second.
                    If IsoDateLiteral.IsMatch(s) AndAlso ParseDate(s.Substring(1, s.Length - 2), d) Then s = "'" & d.ToString(DateFmt, CultureInfo.InvariantCulture) & "'"
                    sb.Append(s) : i += 1 : Continue While
                Case TokKind.Var
                    Dim known = names.FirstOrDefault(Function(x) String.Equals(x, tk.Text, StringComparison.OrdinalIgnoreCase))
                    Dim v = If(known, tk.Text)
                    usedVars.Add(v)
                    sb.Append(v) : i += 1 : Continue While
                Case TokKind.Sym
                    ' joining strings: every + of the project's SQL that joins strings stands next to a string literal
                    If tk.Text = "+" AndAlso (SigAt(t, nx).Kind = TokKind.Str OrElse SigAt(t, PrevSig(t, i)).Kind = TokKind.Str) Then
                        sb.Append("||") : i += 1 : Continue While
                    End If
            End Select
            sb.Append(tk.Text)
            i += 1
        End While
        Return sb.ToString()
    End Function

    ''' <summary>CREATE PROC[EDURE] name [(] @p TYPE [= default] [OUTPUT], ... [)] AS body: returns name, "@p TYPE" lines, body.</summary>
    Public Function ParseCreateProcedure(t As List(Of Tok), ByRef name As String, ByRef params As String, ByRef body As String) As Boolean
        Dim i = NextSig(t, NextSig(t, -1))  ' after CREATE
        If Not (SigAt(t, i).IsWord("PROC") OrElse SigAt(t, i).IsWord("PROCEDURE")) Then Return False
        i = NextSig(t, i)
        name = Nothing
        While SigAt(t, i).Kind = TokKind.Word OrElse SigAt(t, i).Kind = TokKind.Quoted OrElse SigAt(t, i).IsSym(".")
            If Not SigAt(t, i).IsSym(".") Then name = ProcName(SigAt(t, i).Text)
            i = NextSig(t, i)
        End While
        Dim lines As New List(Of String)
        Dim depth As Integer = 0
        While i < t.Count AndAlso Not (depth = 0 AndAlso t(i).IsWord("AS"))
            If t(i).IsSym("(") Then depth += 1
            If t(i).IsSym(")") Then depth -= 1
            If t(i).Kind = TokKind.Var Then
                ' Only the parameter name and the first word of its type are kept, so a length, an
                ' "= default" and OUTPUT never reach params. SQL Server applies a declared default
                ' when the caller leaves that argument out.
                lines.Add(t(i).Text & " " & SigAt(t, NextSig(t, i)).Name)
            End If
            i += 1
        End While
        params = String.Join(vbLf, lines)
        body = Join(t.Skip(i + 1)).Trim()
        Return name IsNot Nothing
    End Function

    ''' <summary>Procedure name without brackets and schema prefix.</summary>
    Public Function ProcName(s As String) As String
        Dim parts = s.Split("."c)
        Dim last = parts(parts.Length - 1).Trim()
        If last.StartsWith("[") AndAlso last.EndsWith("]") Then last = last.Substring(1, last.Length - 2)
        Return last
    End Function
End Module
