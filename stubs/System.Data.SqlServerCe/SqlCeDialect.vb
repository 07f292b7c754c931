' Stand-in for SQL Server Compact's SQL dialect: the SQL CE constructs SQLite reads otherwise, put in SQLite's words.
Imports System.Text

Friend Module m_dialect

    Private dic_lite As New Dictionary(Of String, String)

    ' The SQL as SQLite reads it: a + next to a string literal joins strings (||), and the
    ' joins of a JOIN whose ON comes after further joins (a JOIN b JOIN c ON .. ON ..) go in ( ).
    Friend Function f_sql_lite(ByVal str_sql As String) As String
        Dim str_lite As String = Nothing
        SyncLock dic_lite
            If dic_lite.TryGetValue(str_sql, str_lite) Then Return str_lite
        End SyncLock
        Dim lst_tok As List(Of String) = f_tokens(str_sql)
        Dim lst_sig As New List(Of Integer)
        For i As Integer = 0 To lst_tok.Count - 1
            If lst_tok(i).Trim() <> "" AndAlso Not lst_tok(i).StartsWith("--") AndAlso Not lst_tok(i).StartsWith("/*") Then lst_sig.Add(i)
        Next
        For k As Integer = 0 To lst_sig.Count - 1
            ' SQL Server's + also joins two string columns, but here it becomes || only when a
            ' quoted literal stands beside it. So a + between two text columns stays an addition
            ' in SQLite.
            If lst_tok(lst_sig(k)) = "+" AndAlso
               ((k > 0 AndAlso lst_tok(lst_sig(k - 1)).StartsWith("'")) OrElse
                (k < lst_sig.Count - 1 AndAlso lst_tok(lst_sig(k + 1)).StartsWith("'"))) Then
                lst_tok(lst_sig(k)) = "||"
            End If
        Next
        Dim joins As New cls_joins(lst_tok, lst_sig)
        Dim sb As New StringBuilder()
        For i As Integer = 0 To lst_tok.Count - 1
            sb.Append("("c, joins.arr_open(i)).Append(lst_tok(i)).Append(")"c, joins.arr_close(i))
        Next
        str_lite = sb.ToString()
        SyncLock dic_lite
            dic_lite(str_sql) = str_lite
        End SyncLock
        Return str_lite
    End Function

    ' Words, numbers, 'literals', [names], "names", comments, blanks and single signs.
    Private Function f_tokens(ByVal s As String) As List(Of String)
        Dim lst As New List(Of String)
        Dim i As Integer = 0
        While i < s.Length
            Dim c As Char = s(i)
            Dim j As Integer = i + 1
            If Char.IsWhiteSpace(c) Then
                While j < s.Length AndAlso Char.IsWhiteSpace(s(j))
                    j += 1
                End While
            ElseIf c = "'"c Then
                While j < s.Length
                    If s(j) <> "'"c Then
                        j += 1
                    ElseIf j + 1 < s.Length AndAlso s(j + 1) = "'"c Then
                        j += 2
                    Else
                        j += 1
                        Exit While
                    End If
                End While
            ElseIf c = "["c OrElse c = """"c Then
                ' SQL Server reads ]] inside a bracketed name as one ], and "" inside a quoted
                ' name as one ". Here the token ends at the first closing sign instead, and a name
                ' with no closing sign runs to the end of the text.
                j = s.IndexOf(If(c = "["c, "]"c, """"c), j) + 1
                If j = 0 Then j = s.Length
            ElseIf c = "-"c AndAlso j < s.Length AndAlso s(j) = "-"c Then
                j = s.IndexOf(vbLf, j)
                If j < 0 Then j = s.Length
            ElseIf c = "/"c AndAlso j < s.Length AndAlso s(j) = "*"c Then
                j = s.IndexOf("*/", j) + 2
                If j = 1 Then j = s.Length
            ElseIf Char.IsLetterOrDigit(c) OrElse "_@$#".IndexOf(c) >= 0 Then
                While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse "_@$#.".IndexOf(s(j)) >= 0)
                    j += 1
                End While
            End If
            lst.Add(s.Substring(i, j - i))
            i = j
        End While
        Return lst
    End Function

End Module

' Reads the FROM clauses of a statement and marks where SQL CE's nested joins need ( and ).
Friend Class cls_joins

    Private lst_tok As List(Of String)
    Private lst_sig As List(Of Integer)
    Private int_pos As Integer
    Friend arr_open() As Integer
    Friend arr_close() As Integer

    Private Shared str_ends As String = " ON JOIN INNER LEFT RIGHT FULL CROSS NATURAL OUTER WHERE GROUP ORDER HAVING UNION EXCEPT INTERSECT LIMIT SET VALUES USING "

    Friend Sub New(ByVal tokens As List(Of String), ByVal sig As List(Of Integer))
        lst_tok = tokens
        lst_sig = sig
        ReDim arr_open(tokens.Count - 1)
        ReDim arr_close(tokens.Count - 1)
        For k As Integer = 0 To lst_sig.Count - 1
            If f_word(k) = "FROM" Then
                int_pos = k + 1
                sub_seq(True)
            End If
        Next
    End Sub

    Private Function f_word(ByVal k As Integer) As String
        If k >= lst_sig.Count Then Return ""
        Return lst_tok(lst_sig(k)).ToUpperInvariant()
    End Function

    Private Function f_join_start(ByVal str_word As String) As Boolean
        Return " JOIN INNER LEFT RIGHT FULL CROSS NATURAL ".Contains(" " & str_word & " ")
    End Function

    ' A table and the joins that follow it. Inside a join (bln_top False), joins that come
    ' before the join's own ON belong to the joined side: they are put in ( ).
    Private Sub sub_seq(ByVal bln_top As Boolean)
        Dim k_first As Integer = int_pos
        Dim bln_nested As Boolean = False
        sub_primary()
        Do
            Dim str_word As String = f_word(int_pos)
            If str_word = "," AndAlso bln_top Then
                int_pos += 1
                sub_primary()
            ElseIf f_join_start(str_word) Then
                Dim bln_cross As Boolean = False
                Do
                    If f_word(int_pos) = "CROSS" OrElse f_word(int_pos) = "NATURAL" Then bln_cross = True
                    int_pos += 1
                Loop Until f_word(int_pos - 1) = "JOIN" OrElse int_pos >= lst_sig.Count
                If bln_cross Then sub_primary() Else sub_seq(False)
                If f_word(int_pos) = "ON" Then
                    int_pos += 1
                    sub_cond()
                End If
                If Not bln_top Then bln_nested = True
            Else
                Exit Do
            End If
        Loop
        If bln_nested Then
            arr_open(lst_sig(k_first)) += 1
            arr_close(lst_sig(int_pos - 1)) += 1
        End If
    End Sub

    ' A table name with its alias, or a ( ... ) group.
    Private Sub sub_primary()
        If f_word(int_pos) = "(" Then
            sub_group()
            Return
        End If
        int_pos += 1
        Do While f_word(int_pos) = "."
            int_pos += 2
        Loop
        Dim str_word As String = f_word(int_pos)
        If str_word = "AS" Then
            int_pos += 2
        ElseIf str_word <> "" AndAlso (Char.IsLetter(str_word(0)) OrElse "_[""".IndexOf(str_word(0)) >= 0) AndAlso
               Not str_ends.Contains(" " & str_word & " ") Then
            int_pos += 1
        End If
    End Sub

    ' The condition of an ON, up to the next join, ON or clause.
    Private Sub sub_cond()
        Do While int_pos < lst_sig.Count
            Dim str_word As String = f_word(int_pos)
            If str_word = ")" OrElse str_word = "," OrElse str_ends.Contains(" " & str_word & " ") Then Exit Do
            If str_word = "(" Then sub_group() Else int_pos += 1
        Loop
    End Sub

    Private Sub sub_group()
        Dim int_depth As Integer = 0
        Do While int_pos < lst_sig.Count
            Dim str_word As String = f_word(int_pos)
            int_pos += 1
            If str_word = "(" Then int_depth += 1
            If str_word = ")" Then int_depth -= 1
            If int_depth = 0 Then Exit Do
        Loop
    End Sub

End Class
