' Opens the yearly statistics form on orders written through the program's own tables, and checks
' its grids, its report preview, its wheel scrolling and its print message. Each test first resets
' the database and settings with TestSupport.OpenData and saves its rows with the m_records update
' calls. It then calls AnswerDialogs before showing the form, so any message box is recorded in
' Shown and answered. Timers kept in TestSupport.Waits act on a report form that opens while a
' click is still running.
Imports Xunit
Imports Bralenix

' Statistics by year: frm_stats, opened as the start screen opens it, on orders saved
' through the program's own tables and m_records.
<Collection("database")>
Public Class StatsTests

    <Fact>
    Public Sub A_month_quarter_and_customer_of_the_year_stand_beside_the_year_before()
        TestSupport.OpenData()

        Dim int_y As Integer = Year(Today)
        Dim row_cust = m_bnd.ds.tbl_cust.NewRow()
        row_cust("cust_name") = "Acme" : row_cust("cust_reg") = "y"
        m_bnd.ds.tbl_cust.Rows.Add(row_cust)
        ' The customer row is saved before the orders that refer to its id_cust.
        m_records.sub_cust_updt()
        ' Each array is year, day of March, total and costs. The two orders of this March add up
        ' to 100 + 50 = 150, and the single order of last March gives 70.
        For Each ord In {({int_y, 15, 100, 40}), ({int_y, 20, 50, 10}), ({int_y - 1, 2, 70, 20})}
            Dim row_ord = m_bnd.ds.tbl_ord.NewRow()
            row_ord("id_cust") = m_bnd.ds.tbl_cust.Rows(0)("id_cust")
            row_ord("ord_date") = DateSerial(ord(0), 3, ord(1)).ToShortDateString()
            row_ord("ord_year") = CStr(ord(0))
            row_ord("ord_total") = ord(2) : row_ord("ord_costs") = ord(3)
            m_bnd.ds.tbl_ord.Rows.Add(row_ord)
        Next
        m_records.sub_ord_updt()
        m_records.sub_sts_updt()

        TestSupport.AnswerDialogs()
        Dim frm As frm_stats = Bralenix.My.MyProject.Forms.frm_stats
        frm.Show()
        Application.DoEvents()
        ' No message box appeared while the form opened.
        Assert.Empty(TestSupport.Shown)
        Assert.Equal(CStr(int_y), frm.lst_year.Text)
        ' March: 150 this year against 70 the year before; the first quarter and the customer 150.
        Assert.Equal({"03", "150"}, {frm.dgv_ord_m.Rows(0).Cells("dgv_ord_m_m").Value, CStr(frm.dgv_ord_m.Rows(0).Cells("dgv_ord_m_total").Value)})
        Assert.Equal({"03", "70"}, {frm.dgv_ord_m_1.Rows(0).Cells("dgv_ord_m_1_m").Value, CStr(frm.dgv_ord_m_1.Rows(0).Cells("dgv_ord_m_1_total").Value)})
        Assert.Equal(150D, frm.dgv_ord_q.Rows(0).Cells("dgv_ord_q_total").Value)
        Assert.Equal(150D, frm.dgv_cust.Rows(0).Cells("dgv_cust_total").Value)
        ' Closing disposes the My.Forms default instance, so the next test's access builds a fresh
        ' form.
        frm.Close()
    End Sub

    <Fact>
    Public Sub The_preview_of_the_results_tab_reaches_its_report_on_the_figures_of_the_year()
        TestSupport.OpenData()
        ' The report path is set as the start screen sets it, so the preview finds its rdlc file
        ' in the test output's Rpts folder.
        gstr_path_rpts = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rpts")
        Dim int_y As Integer = Year(Today)
        ' There is one March order per year, and the margin is (total - costs) / total: (100 - 40)
        ' / 100 = 0.6 and (70 - 20) / 70 = 50 / 70.
        For Each ord In {({int_y, 100, 40}), ({int_y - 1, 70, 20})}
            Dim row_ord = m_bnd.ds.tbl_ord.NewRow()
            row_ord("ord_date") = DateSerial(ord(0), 3, 1).ToShortDateString()
            row_ord("ord_year") = CStr(ord(0))
            row_ord("ord_total") = ord(1) : row_ord("ord_costs") = ord(2)
            m_bnd.ds.tbl_ord.Rows.Add(row_ord)
        Next
        m_records.sub_ord_updt()
        m_records.sub_sts_updt()

        TestSupport.AnswerDialogs()
        Dim frm As frm_stats = Bralenix.My.MyProject.Forms.frm_stats
        frm.Show()
        Application.DoEvents()
        ' Margin over total in March: 60 of 100 this year, 50 of 70 the year before.
        Assert.Equal({0.6, 50 / 70}, {CDbl(frm.dgv_ord_m.Rows(0).Cells("dgv_ord_m_prct").Value), CDbl(frm.dgv_ord_m_1.Rows(0).Cells("dgv_ord_m_1_prct").Value)})
        Dim str_rpt As String = ""
        ' The report form opens while bt_view_Click is still running, so this 200 ms tick reads
        ' and closes it from inside that call. Adding the timer to Waits lets the next OpenData
        ' dispose it if it never fires.
        Dim tmr As New Timer With {.Interval = 200} : TestSupport.Waits.Add(tmr)
        AddHandler tmr.Tick, Sub()
                                 ' The timer is stopped first so the handler runs only once.
                                 tmr.Stop()
                                 Dim rpv = Bralenix.My.MyProject.Forms.frm_rpt_lst.rpv
                                 str_rpt = IO.Path.GetFileName(rpv.LocalReport.ReportPath)
                                 For Each src In rpv.LocalReport.DataSources
                                     ' Builds the report file name followed by each data source's
                                     ' name and BindingSource row count, in the viewer's order.
                                     str_rpt &= " " & src.Name & ":" & CType(src.Value, BindingSource).Count
                                 Next
                                 Bralenix.My.MyProject.Forms.frm_rpt_lst.Close()
                             End Sub
        tmr.Start()
        frm.tbc_1.SelectedTab = frm.tbp_01
        frm.bt_view_Click(Nothing, Nothing)
        Assert.Equal("rpt_sts_rslt.rdlc tbl_sts_ord_m:1 tbl_sts_ord_q:1 tbl_sts_ord_glb:2 tbl_sts_ord_adv:1", str_rpt)
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_wheel_notch_up_over_the_months_moves_the_year_before_no_further_than_its_last_month()
        TestSupport.OpenData()
        Dim int_y As Integer = Year(Today)
        ' Twelve months this year, two the year before.
        For Each ord In Enumerable.Range(1, 12).Select(Function(m) {int_y, m}).Concat({({int_y - 1, 3}), ({int_y - 1, 4})})
            Dim row_ord = m_bnd.ds.tbl_ord.NewRow()
            row_ord("ord_date") = DateSerial(ord(0), ord(1), 10).ToShortDateString()
            row_ord("ord_year") = CStr(ord(0))
            row_ord("ord_total") = 100 : row_ord("ord_costs") = 40
            m_bnd.ds.tbl_ord.Rows.Add(row_ord)
        Next
        m_records.sub_ord_updt()
        m_records.sub_sts_updt()

        TestSupport.AnswerDialogs()
        Dim frm As frm_stats = Bralenix.My.MyProject.Forms.frm_stats
        frm.Show()
        Application.DoEvents()
        ' A small screen shows a few months only; the list is scrolled down to September.
        frm.dgv_ord_m.Height = frm.dgv_ord_m.ColumnHeadersHeight + 4 * frm.dgv_ord_m.Rows(0).Height
        Application.DoEvents()
        ' Rows are counted from 0, so row 8 is September.
        frm.dgv_ord_m.FirstDisplayedScrollingRowIndex = 8
        ' The handler is private, so reflection calls it with a delta of 120, one notch upward.
        GetType(frm_stats).GetMethod("dgv_ord_m_MouseWheel", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(frm, {frm.dgv_ord_m, New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120)})
        ' The months grid moves up by the system's wheel lines, 8 - 3 = 5 when that setting is
        ' three. The year before has only March and April, rows 0 and 1, so it stops at 1.
        Assert.Equal({8 - SystemInformation.MouseWheelScrollLines, 1}, {frm.dgv_ord_m.FirstDisplayedScrollingRowIndex, frm.dgv_ord_m_1.FirstDisplayedScrollingRowIndex})
        frm.Close()
    End Sub

    <Fact>
    Public Sub Printing_a_tab_whose_report_file_is_missing_says_so_and_prints_nothing()
        TestSupport.OpenData()
        ' The temp folder holds no rdlc files.
        gstr_path_rpts = IO.Path.GetTempPath() ' a folder without report files
        TestSupport.AnswerDialogs()
        Dim frm As frm_stats = Bralenix.My.MyProject.Forms.frm_stats
        frm.Show()
        Application.DoEvents()
        frm.tbc_1.SelectedTab = frm.tbp_05
        frm.bt_print_Click(Nothing, Nothing)
        Application.DoEvents()
        Assert.Contains(TestSupport.Shown, Function(str) str.StartsWith("The rdlc file cannot be found in the Rpts folder."))
        ' The viewer was given no report path, so nothing was loaded for printing.
        Assert.Null(frm.rpv.LocalReport.ReportPath)
        frm.Close()
    End Sub

End Class
