Namespace jrmrgst

    ''' <summary>
    ''' The licence check of the start: the saved customer, licence and paid flag against the
    ''' machine key, by the rules of m_rgst.sub_rgst_chk_nocnx. It answers "A" to "E", or "" when
    ''' no rule fits; never "0", which would make a free application.
    ''' </summary>
    Public Class rgst

        Public Function f_chk_rgst(ByVal a_cust As String, ByVal a_lcnc As String, ByVal a_payed As String, ByVal a_clcl_lcnc As String) As String

            Dim str_chk As String = ""

            Try
                If a_cust = String.Empty And a_lcnc <> a_clcl_lcnc And a_payed = 0 Then str_chk = "A" ' first installation
                If a_cust <> String.Empty And a_lcnc = a_clcl_lcnc And a_payed = 1 Then str_chk = "B" ' installation on a paid pc
                If a_cust <> String.Empty And a_lcnc = a_clcl_lcnc And a_payed = 0 Then str_chk = "C"
                If a_cust = String.Empty And a_lcnc = a_clcl_lcnc And (a_payed = 1 Or a_payed = 0) Then str_chk = "D"
                If a_cust <> String.Empty And a_lcnc <> a_clcl_lcnc And (a_payed = 1 Or a_payed = 0) Then str_chk = "E"
            Catch ex As Exception
                ' a paid flag that is no number fits no rule
                str_chk = ""
            End Try

            Return str_chk

        End Function

    End Class

End Namespace
