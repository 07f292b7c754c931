Imports Xunit
Imports Bralenix

' m_rpts hands a document's report the rows of that record only: estimate 1 of two estimates.
<Collection("database")>
Public Class ReportTests

    <Fact>
    Public Sub Printing_an_estimate_hands_its_report_that_estimates_rows_only()
        TestSupport.OpenData()
        gstr_path_rpts = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rpts")
        Dim row_prs = m_bnd.ds.tbl_prs.NewRow()
        row_prs("id_prs") = 1 : row_prs("prs_profil") = "MAIN"
        m_bnd.ds.tbl_prs.Rows.Add(row_prs)
        m_bnd.adpt_prs.Update(m_bnd.ds.tbl_prs)
        For Each int_id In {1, 2}
            Dim row_est = m_bnd.ds.tbl_est.NewRow()
            row_est("id_est") = int_id : row_est("id_prs") = 1 : row_est("est_nb") = "E" & int_id : row_est("est_year") = CStr(Year(Today))
            row_est("id_cust") = 0 : row_est("id_cont") = 0 : row_est("id_ord") = 0 : row_est("id_appli_leg") = 0
            m_bnd.ds.tbl_est.Rows.Add(row_est)
        Next
        For Each int_est In {1, 1, 2}
            m_bnd.ds.tbl_dtl.Rows.Add(m_bnd.ds.tbl_dtl.Rows.Count + 1, 0, 0, int_est, 1, 1, 2)
        Next
        m_records.sub_est_updt() ' saves both tables and refreshes the lists, as the estimate screens do

        Dim frm As frm_estimates = Bralenix.My.MyProject.Forms.frm_estimates
        frm.Show() : Application.DoEvents()
        frm.h_lbl_id.Text = "1" : frm.h_lbl_id_prs.Text = "1"
        TestSupport.AnswerDialogs()
        Dim str_out As String = TestSupport.Printed(AddressOf frm.bt_print.PerformClick)
        frm.Close()
        ' The viewer stand-in's print summary: the report file, then each data source's rows.
        Assert.Equal({"Report rpt_est.rdlc", "tbl_est: 1 rows", "tbl_dtl_rpt: 2 rows", "tbl_prs: 1 rows"},
                     str_out.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

End Class
