' Stand-in for Microsoft SQL Server, used because SQL Server can't be had on this machine.
' This file turns the T-SQL that Vallerix and its schema script send into SQLite SQL, rewriting
' only the forms they use so that each gives SQL Server's result:
'   dbo. and [dbo]. prefixes        dropped ([bracketed] names and @params SQLite takes as they are)
'   N'text'                          'text'
'   ISNULL(a, b)                     IFNULL(a, b)
'   GETDATE()                        datetime('now','localtime')  ('yyyy-MM-dd HH:mm:ss')
'   CONVERT(varchar|nvarchar, x)     CAST(x AS TEXT)
'   CONVERT(date, x) >= '2026-3-5'   vx_date(x) >= vx_date('2026-3-5'): both sides as yyyy-MM-dd,
'                                    as SQL Server turns the other side of the comparison into a date
'   'a' + b + 'c'                    'a' || b || 'c': a + next to a string literal, or chained to
'                                    such a +, joins strings
Imports System.Text

Public Module TSqlRewriter

    Private Enum Kind
        Space   ' white space and comments
        Str     ' 'string literal'
        Word    ' name, keyword, number or @param, dotted parts included (u.user_id, [dbo].[user])
        Sym     ' operator or punctuation
    End Enum

    Private Structure Tok
        Public Kind As Kind
        Public Text As String
        Public Sub New(k As Kind, t As String)
            Kind = k
            Text = t
        End Sub
    End Structure

    ''' <summary>Splits a T-SQL text at the semicolons into statements and rewrites each one.</summary>
    Public Function Translate(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New List(Of Tok)
        For Each t In Tokenize(sql)
            If t.Kind = Kind.Sym AndAlso t.Text = ";" Then
                AddStatement(current, statements)
                current = New List(Of Tok)
            Else
                current.Add(t)
            End If
        Next
        AddStatement(current, statements)
        Return statements
    End Function

    Private Sub AddStatement(toks As List(Of Tok), statements As List(Of String))
        If toks.Exists(Function(t) t.Kind <> Kind.Space) Then
            statements.Add(String.Concat(Rewrite(toks).Select(Function(t) t.Text)).Trim())
        End If
    End Sub

    Private Function IsNameChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse c = "$"c
    End Function

    Private Function Tokenize(s As String) As List(Of Tok)
        Dim toks As New List(Of Tok)
        Dim i = 0
        While i < s.Length
            Dim c = s(i)
            Dim start = i
            If Char.IsWhiteSpace(c) Then
                While i < s.Length AndAlso Char.IsWhiteSpace(s(i))
                    i += 1
                End While
                toks.Add(New Tok(Kind.Space, s.Substring(start, i - start)))
            ElseIf c = "-"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "-"c Then
                While i < s.Length AndAlso s(i) <> ControlChars.Lf
                    i += 1
                End While
                toks.Add(New Tok(Kind.Space, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < s.Length AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then start += 1
                i = start + 1
                Do
                    Dim q = s.IndexOf("'"c, i)
                    If q < 0 Then
                        i = s.Length
                        Exit Do
                    End If
                    i = q + 1
                    If i < s.Length AndAlso s(i) = "'"c Then i += 1 Else Exit Do
                Loop
                toks.Add(New Tok(Kind.Str, s.Substring(start, i - start)))
            ElseIf IsNameChar(c) OrElse c = "["c Then
                Do
                    If s(i) = "["c Then
                        Dim close = s.IndexOf("]"c, i)
                        i = If(close < 0, s.Length, close + 1)
                    Else
                        While i < s.Length AndAlso IsNameChar(s(i))
                            i += 1
                        End While
                    End If
                    If i + 1 < s.Length AndAlso s(i) = "."c AndAlso (IsNameChar(s(i + 1)) OrElse s(i + 1) = "["c) Then
                        i += 1
                    ElseIf i + 1 < s.Length AndAlso s(i) = "."c AndAlso s(i + 1) = "*"c Then
                        i += 2
                        Exit Do
                    Else
                        Exit Do
                    End If
                Loop
                toks.Add(New Tok(Kind.Word, s.Substring(start, i - start)))
            Else
                Dim two = If(i + 1 < s.Length, s.Substring(i, 2), "")
                i += If(two = ">=" OrElse two = "<=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||", 2, 1)
                toks.Add(New Tok(Kind.Sym, s.Substring(start, i - start)))
            End If
        End While
        Return toks
    End Function

    ''' <summary>Index of the next token after i that is not white space, or -1.</summary>
    Private Function NextIdx(toks As List(Of Tok), i As Integer) As Integer
        For j = i + 1 To toks.Count - 1
            If toks(j).Kind <> Kind.Space Then Return j
        Next
        Return -1
    End Function

    Private Function PrevIdx(toks As List(Of Tok), i As Integer) As Integer
        For j = i - 1 To 0 Step -1
            If toks(j).Kind <> Kind.Space Then Return j
        Next
        Return -1
    End Function

    Private Function Rewrite(toks As List(Of Tok)) As List(Of Tok)
        Dim out As New List(Of Tok)
        Dim i = 0
        While i < toks.Count
            Dim t = toks(i)
            If t.Kind <> Kind.Word Then
                out.Add(t)
                i += 1
                Continue While
            End If

            Dim word = t.Text
            For Each prefix In {"dbo.", "[dbo]."}
                If word.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then word = word.Substring(prefix.Length)
            Next
            Dim open = NextIdx(toks, i)
            Dim isCall = open >= 0 AndAlso toks(open).Text = "("

            If isCall AndAlso word.Equals("ISNULL", StringComparison.OrdinalIgnoreCase) Then
                out.Add(New Tok(Kind.Word, "IFNULL"))
                i += 1
            ElseIf isCall AndAlso word.Equals("GETDATE", StringComparison.OrdinalIgnoreCase) Then
                out.Add(New Tok(Kind.Word, "datetime('now','localtime')"))
                i = NextIdx(toks, open) + 1
            ElseIf isCall AndAlso word.Equals("CONVERT", StringComparison.OrdinalIgnoreCase) Then
                i = RewriteConvert(toks, open, out)
            Else
                out.Add(New Tok(Kind.Word, word))
                i += 1
            End If
        End While
        MarkConcatenation(out)
        Return out
    End Function

    ''' <summary>Rewrites CONVERT(type, expr) whose "(" is at open; returns the index after it.</summary>
    Private Function RewriteConvert(toks As List(Of Tok), open As Integer, out As List(Of Tok)) As Integer
        Dim depth = 0, comma = -1, close = toks.Count - 1
        For j = open To toks.Count - 1
            If toks(j).Text = "(" Then depth += 1
            If toks(j).Text = ")" Then depth -= 1
            If depth = 1 AndAlso comma < 0 AndAlso toks(j).Text = "," Then comma = j
            If depth = 0 Then
                close = j
                Exit For
            End If
        Next
        If comma < 0 Then Throw New FormatException("CONVERT needs a type and a value")
        Dim typeName = String.Concat(toks.GetRange(open + 1, comma - open - 1).Select(Function(t) t.Text)).Trim().ToLowerInvariant()
        Dim expr = Rewrite(toks.GetRange(comma + 1, close - comma - 1))

        If typeName = "date" Then
            out.Add(New Tok(Kind.Word, "vx_date("))
            out.AddRange(expr)
            out.Add(New Tok(Kind.Sym, ")"))
            Dim op = NextIdx(toks, close)
            If op >= 0 AndAlso {"=", "<", ">", "<=", ">=", "<>", "!="}.Contains(toks(op).Text) Then
                Dim other = NextIdx(toks, op)
                If other >= 0 AndAlso (toks(other).Kind = Kind.Str OrElse toks(other).Text.StartsWith("@")) Then
                    out.AddRange(toks.GetRange(close + 1, other - close - 1))
                    out.Add(New Tok(Kind.Word, "vx_date(" & toks(other).Text & ")"))
                    Return other + 1
                End If
            End If
        ElseIf typeName.StartsWith("varchar") OrElse typeName.StartsWith("nvarchar") Then
            out.Add(New Tok(Kind.Word, "CAST("))
            out.AddRange(expr)
            out.Add(New Tok(Kind.Word, " AS TEXT)"))
        Else
            Throw New NotSupportedException("CONVERT(" & typeName & ", ...) is not supported by this stand-in")
        End If
        Return close + 1
    End Function

    ''' <summary>
    ''' Turns + into || where it joins strings: a + with a string literal on either side, and any
    ''' + chained to such a one through a single operand (prefix_name + first_name + ' ' + last_name).
    ''' </summary>
    Private Sub MarkConcatenation(toks As List(Of Tok))
        Dim changed = True
        While changed
            changed = False
            For i = 0 To toks.Count - 1
                If toks(i).Kind <> Kind.Sym OrElse toks(i).Text <> "+" Then Continue For
                Dim p = PrevIdx(toks, i), n = NextIdx(toks, i)
                Dim pp = If(p >= 0, PrevIdx(toks, p), -1), nn = If(n >= 0, NextIdx(toks, n), -1)
                If (p >= 0 AndAlso toks(p).Kind = Kind.Str) OrElse (n >= 0 AndAlso toks(n).Kind = Kind.Str) OrElse
                   (pp >= 0 AndAlso toks(pp).Text = "||") OrElse (nn >= 0 AndAlso toks(nn).Text = "||") Then
                    toks(i) = New Tok(Kind.Sym, "||")
                    changed = True
                End If
            Next
        End While
    End Sub

End Module
