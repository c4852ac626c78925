' Stands in for SQL Server's T-SQL dialect: turns the T-SQL forms the program, the ERP layer and the
' table scripts send into PostgreSQL statements (a database is a schema).
Public Class Tok
    ''' <summary>W word or number, S string literal, Q quoted identifier, P punctuation, V inlined value.</summary>
    Public Kind As Char
    Public Text As String

    Sub New(kind As Char, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub
End Class

Public Module Translate
    Private ReadOnly Types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"NVARCHAR", "VARCHAR"}, {"DATETIME", "TIMESTAMP(3)"}, {"BIT", "BOOLEAN"}}

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse c = "$"c
    End Function

    ''' <summary>Splits T-SQL into tokens; blanks and comments are dropped, [x] becomes the word x and N'x' the string 'x'.</summary>
    Function Tokens(sql As String) As List(Of Tok)
        Dim l As New List(Of Tok)
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            Dim nx = If(i + 1 < sql.Length, sql(i + 1), ChrW(0))
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c AndAlso (i = 0 OrElse Not IsWordChar(sql(i - 1)))) Then
                If c <> "'"c Then i += 1
                Dim j = i + 1
                Do
                    Dim k = sql.IndexOf("'"c, j)
                    If k < 0 Then j = sql.Length : Exit Do
                    If k + 1 < sql.Length AndAlso sql(k + 1) = "'"c Then
                        j = k + 2
                    Else
                        j = k + 1 : Exit Do
                    End If
                Loop
                l.Add(New Tok("S"c, sql.Substring(i, j - i)))
                i = j
            ElseIf c = "["c Then
                Dim k = sql.IndexOf("]"c, i)
                l.Add(New Tok("W"c, sql.Substring(i + 1, k - i - 1)))
                i = k + 1
            ElseIf c = """"c Then
                Dim k = sql.IndexOf(""""c, i + 1)
                l.Add(New Tok("Q"c, sql.Substring(i, k - i + 1)))
                i = k + 1
            ElseIf c = "-"c AndAlso nx = "-"c Then
                i = sql.IndexOf(ChrW(10), i)
                If i < 0 Then i = sql.Length
            ElseIf c = "/"c AndAlso nx = "*"c Then
                i = sql.IndexOf("*/", i + 2) + 2
                If i < 2 Then i = sql.Length
            ElseIf Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf IsWordChar(c) Then
                Dim j = i
                While j < sql.Length AndAlso (IsWordChar(sql(j)) OrElse (Char.IsDigit(c) AndAlso sql(j) = "."c))
                    j += 1
                End While
                l.Add(New Tok("W"c, sql.Substring(i, j - i)))
                i = j
            ElseIf "<>=!|".IndexOf(c) >= 0 Then
                Dim j = i
                While j < sql.Length AndAlso "<>=!|".IndexOf(sql(j)) >= 0
                    j += 1
                End While
                l.Add(New Tok("P"c, sql.Substring(i, j - i)))
                i = j
            Else
                l.Add(New Tok("P"c, c.ToString()))
                i += 1
            End If
        End While
        Return l
    End Function

    Private Function Closing(t As List(Of Tok), open As Integer) As Integer
        Dim depth = 0
        For k = open To t.Count - 1
            If t(k).Kind = "P"c AndAlso t(k).Text = "(" Then depth += 1
            If t(k).Kind = "P"c AndAlso t(k).Text = ")" Then depth -= 1
            If depth = 0 Then Return k
        Next
        Return t.Count - 1
    End Function

    Private Function Is_(t As List(Of Tok), k As Integer, text As String) As Boolean
        Return k >= 0 AndAlso k < t.Count AndAlso t(k).Kind <> "S"c AndAlso String.Equals(t(k).Text, text, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' The PostgreSQL statements for one T-SQL batch. values maps parameter names (with @) to
    ''' SQL literals. Statements end at ";" or after a "DECLARE @v type = expr", whose variable is
    ''' then replaced by CAST(expr AS type) in the statements that follow.
    ''' </summary>
    Function Statements(sql As String, values As Dictionary(Of String, String)) As List(Of String)
        Dim vars As New Dictionary(Of String, String)(values, StringComparer.OrdinalIgnoreCase)
        Dim result As New List(Of String)
        Dim t = Tokens(sql)
        Dim st As New List(Of Tok)
        Dim i = 0
        While i <= t.Count
            If i = t.Count OrElse Is_(t, i, ";") Then
                If st.Count > 0 Then result.Add(Rewrite(st, vars))
                st = New List(Of Tok)
            ElseIf st.Count = 0 AndAlso Is_(t, i, "DECLARE") Then
                Dim name = t(i + 1).Text
                Dim j = i + 2
                Dim typ As New List(Of Tok)
                While Not Is_(t, j, "=")
                    typ.Add(t(j)) : j += 1
                End While
                j += 1
                Dim e = If(Is_(t, j, "("), Closing(t, j), j)
                ' The variable becomes its CAST expression, pasted into each later use and so
                ' evaluated at each use, whereas SQL Server assigns the value once; a later SET of
                ' the variable is not followed.
                vars(name) = "CAST(" & Rewrite(t.GetRange(j, e - j + 1), vars) & " AS " & Rewrite(typ, vars) & ")"
                i = e
            Else
                st.Add(t(i))
            End If
            i += 1
        End While
        Return result
    End Function

    Private Function Rewrite(src As List(Of Tok), vars As Dictionary(Of String, String)) As String
        Dim t As New List(Of Tok)(src)
        Dim limit As String = Nothing
        Dim k = 0
        While k < t.Count
            Dim w = t(k).Text
            If t(k).Kind = "S"c OrElse t(k).Kind = "Q"c Then
                k += 1 : Continue While
            End If
            If Is_(t, k, "WITH") AndAlso Is_(t, k + 1, "(") AndAlso Is_(t, k + 2, "NOLOCK") AndAlso Is_(t, k + 3, ")") Then
                t.RemoveRange(k, 4) : Continue While
            End If
            If w = "." AndAlso Is_(t, k + 1, ".") Then
                t.RemoveAt(k + 1) : Continue While
            End If
            If Is_(t, k, "SELECT") AndAlso limit Is Nothing AndAlso Is_(t, k + 1, "TOP") Then
                limit = t(k + 2).Text : t.RemoveRange(k + 1, 2)
            End If
            If Is_(t, k, "CONVERT") AndAlso Is_(t, k + 1, "(") Then
                ' CONVERT(type, expr[, style]) -> CAST(expr AS type)
                Dim e = Closing(t, k + 1)
                Dim depth = 0, comma = -1, comma2 = e
                For m = k + 2 To e - 1
                    If Is_(t, m, "(") Then depth += 1
                    If Is_(t, m, ")") Then depth -= 1
                    If depth = 0 AndAlso Is_(t, m, ",") Then
                        ' A third argument, the style that picks a date or number format in SQL
                        ' Server, is dropped, so the cast uses PostgreSQL's default text form.
                        If comma < 0 Then comma = m Else If comma2 = e Then comma2 = m
                    End If
                Next
                Dim repl As New List(Of Tok) From {New Tok("W"c, "CAST"), New Tok("P"c, "(")}
                repl.AddRange(t.GetRange(comma + 1, comma2 - comma - 1))
                repl.Add(New Tok("W"c, "AS"))
                repl.AddRange(t.GetRange(k + 2, comma - k - 2))
                repl.Add(New Tok("P"c, ")"))
                t.RemoveRange(k, e - k + 1)
                t.InsertRange(k, repl)
                w = "CAST"
            End If
            If Is_(t, k, "COUNT") AndAlso Is_(t, k + 1, "(") AndAlso Is_(t, k + 2, "*") AndAlso Is_(t, k + 3, ")") Then
                t.RemoveRange(k, 4) : t.Insert(k, New Tok("W"c, "CAST(COUNT(*) AS INT)"))
            ElseIf Is_(t, k, "IDENTITY") Then
                Dim g = "GENERATED BY DEFAULT AS IDENTITY"
                If Is_(t, k + 1, "(") AndAlso Is_(t, k + 3, ",") AndAlso Is_(t, k + 5, ")") Then
                    g &= " (START WITH " & t(k + 2).Text & " INCREMENT BY " & t(k + 4).Text & ")"
                    t.RemoveRange(k + 1, 5)
                End If
                t(k) = New Tok("W"c, g)
            ElseIf t(k).Kind = "W"c AndAlso Types.ContainsKey(w) Then
                t(k) = New Tok("W"c, Types(w))
            ElseIf w = "+" AndAlso (t(Math.Max(k - 1, 0)).Kind = "S"c OrElse (k + 1 < t.Count AndAlso t(k + 1).Kind = "S"c)) Then
                t(k) = New Tok("P"c, "||")
            ElseIf w.StartsWith("@") AndAlso vars.ContainsKey(w) Then
                t(k) = New Tok("V"c, vars(w))
            End If
            k += 1
        End While
        Dim sql = String.Join(" ", t.Select(Function(x) x.Text))
        If limit IsNot Nothing Then sql &= " LIMIT " & limit
        Return sql
    End Function
End Module
