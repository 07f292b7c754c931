' Opens the VAT declaration through the Administration Center's button, on invoices saved for the
' current year, and checks its grid and its report preview. The declaration and its preview each
' keep the invoking call running, so nested timers read and close them. The outer tick reads the
' grid and presses preview, the inner tick reads the report and closes it, and then the outer tick
' closes the declaration. The asserts run only after bt_vat_Click returns.
Imports Xunit
Imports Bralenix

' The VAT declaration: frm_ut_vat, opened as the Administration Center opens it, on
' invoices saved through the program's own tables and m_records.
<Collection("database")>
Public Class VatTests

    <Fact>
    Public Sub A_quarter_declares_the_VAT_of_its_invoices_rate_by_rate()
        TestSupport.OpenData()
        gstr_path_rpts = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rpts")
        Dim int_y As Integer = Year(Today)
        ' April at 20 %, May at 5.5 %, and January, another quarter, at 20 %.
        For Each inv In {({4, 100, 20}), ({5, 300, 5.5}), ({1, 1000, 20})}
            Dim row_inv = m_bnd.ds.tbl_inv.NewRow()
            row_inv("inv_date") = DateSerial(int_y, inv(0), 10).ToShortDateString()
            row_inv("inv_year") = CStr(int_y)
            row_inv("inv_total") = inv(1) : row_inv("inv_vat") = inv(2)
            m_bnd.ds.tbl_inv.Rows.Add(row_inv)
        Next
        m_records.sub_inv_updt()

        Dim frm As frm_ut_vat = Bralenix.My.MyProject.Forms.frm_ut_vat
        Dim lst_vat As New List(Of String)
        Dim str_rpt As String = ""
        Dim tmr As New Timer With {.Interval = 200} : TestSupport.Waits.Add(tmr)
        AddHandler tmr.Tick, Sub()
                                 ' The timer is stopped first so this tick runs once, even while
                                 ' the preview keeps it waiting.
                                 tmr.Stop()
                                 For Each dgv_row As DataGridViewRow In frm.dgv_list.Rows
                                     lst_vat.Add(dgv_row.Cells("dgv_list_col_1").Value & " " & dgv_row.Cells("dgv_list_col_2").Value & " " & dgv_row.Cells("dgv_list_col_4").Value)
                                 Next
                                 ' Preview: frm_rpt shows rpt_vat for the quarters of the year chosen.
                                 Dim tmr_rpt As New Timer With {.Interval = 200} : TestSupport.Waits.Add(tmr_rpt)
                                 AddHandler tmr_rpt.Tick, Sub()
                                                              tmr_rpt.Stop()
                                                              Dim rpv = Bralenix.My.MyProject.Forms.frm_rpt.rpv
                                                              str_rpt = IO.Path.GetFileName(rpv.LocalReport.ReportPath) & " " & CType(rpv.LocalReport.DataSources(0).Value, DataView).Count
                                                              Bralenix.My.MyProject.Forms.frm_rpt.Close()
                                                          End Sub
                                 tmr_rpt.Start()
                                 frm.bt_preview.PerformClick()
                                 frm.Close()
                             End Sub
        TestSupport.AnswerDialogs()
        tmr.Start()
        ' bt_vat_Click is private, so reflection calls it on the default Administration Center
        ' form.
        GetType(frm_utils_ca).GetMethod("bt_vat_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(Bralenix.My.MyProject.Forms.frm_utils_ca, {Nothing, EventArgs.Empty})

        Assert.Empty(TestSupport.Shown)
        ' Second quarter: 20 % of 100 and 5.5 % of 300; the first quarter apart.
        Assert.Equal({"Q1 20 200", "Q2 20 20", "Q2 5.5 16.5"}, lst_vat)
        ' The report's data view holds the grid's three quarter-and-rate rows.
        Assert.Equal("rpt_vat.rdlc 3", str_rpt)
    End Sub

End Class
