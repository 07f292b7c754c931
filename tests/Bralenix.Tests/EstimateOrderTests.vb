Imports System.Reflection
Imports Xunit
Imports Bralenix

' Estimates and orders through the program's own forms and modules. Grid lines go in
' as rows of the grid's table, then the grid's own end-of-edit handler totals them (Mono's
' DataGridView cancels its own new row on a bound, filtered grid: a host fault).
<Collection("database")>
Public Class EstimateOrderTests
    Implements IDisposable

    Public Sub New()
        Bralenix.My.MySettings.Default.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Bralenix.My.MyProject.Forms.frm_01_mdi.Close()
    End Sub

    ' A profile set as default, one registered customer with an address and one supplier, as the
    ' admin center and the customer/supplier screens leave them; then the screen of the start
    ' screen's button int_bt (1 estimates, 2 orders) open as the start screen opens it.
    Private Shared Function f_open(int_bt As Integer) As Form
        TestSupport.OpenData()
        Dim row_prs = m_bnd.ds.tbl_prs.NewRow()
        row_prs("id_prs") = 1 : row_prs("prs_profil") = "MAIN"
        m_bnd.ds.tbl_prs.Rows.Add(row_prs)
        m_bnd.adpt_prs.Update(m_bnd.ds.tbl_prs)
        Bralenix.My.MySettings.Default.st_prs = 1
        Dim row_cust = m_bnd.ds.tbl_cust.NewRow()
        row_cust("id_cust") = 1 : row_cust("cust_name") = "ACME" : row_cust("cust_reg") = "y"
        m_bnd.ds.tbl_cust.Rows.Add(row_cust)
        Dim row_addr = m_bnd.ds.tbl_addr.NewRow()
        row_addr("id_addr") = 1 : row_addr("id_cust") = 1 : row_addr("id_supp") = 0 : row_addr("addr_city") = "Lyon"
        m_bnd.ds.tbl_addr.Rows.Add(row_addr)
        m_bnd.adpt_addr.Update(m_bnd.ds.tbl_addr)
        m_records.sub_cust_updt()
        Dim row_supp = m_bnd.ds.tbl_supp.NewRow()
        row_supp("id_supp") = 1 : row_supp("supp_name") = "PRINTCO"
        m_bnd.ds.tbl_supp.Rows.Add(row_supp)
        m_records.sub_supp_updt()
        gstr_pass_1 = "lng" ' (no registration reminder: the starter tables give no setup guide)
        Bralenix.My.MyProject.Forms.frm_01_mdi.Show() : Application.DoEvents()
        CType(Bralenix.My.MyProject.Forms.frm_start.Controls.Find("bt_cmd_" & int_bt, True)(0), Button).PerformClick()
        Application.DoEvents()
        Return Bralenix.My.MyProject.Forms.frm_01_mdi.ActiveMdiChild
    End Function

    ' A line typed into a grid (sales or costs): the row in the grid's table, then the grid's
    ' end-of-edit on its quantity.
    Private Shared Sub sub_line(frm As Form, dgv As DataGridView, tbl As DataTable, str_col_id As String, str_id As String, dec_rate As Decimal, dec_qty As Decimal)
        Dim str_key = tbl.Columns(0).ColumnName, str_pfx = If(tbl.Columns.Contains("id_supp"), "col_cst_", "col_")
        Dim int_id = If(tbl.Rows.Count = 0, 1, tbl.Compute("Max(" & str_key & ")", Nothing) + 1)
        dgv.AllowUserToAddRows = False ' no new row of its own (see above)
        Dim row = tbl.NewRow()
        row(str_key) = int_id
        row(str_col_id) = CInt(str_id) : row("id_cat") = 1 : row("id_lng_s") = 1 : row("id_lng_t") = 1
        row("dtl_rate") = dec_rate : row("dtl_qty") = dec_qty
        If str_pfx = "col_cst_" Then row("id_supp") = 1
        tbl.Rows.Add(row)
        Application.DoEvents()
        dgv.CurrentCell = dgv.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(str_pfx & "id_dtl").Value = int_id).Cells(str_pfx & "qty")
        frm.GetType().GetMethod(dgv.Name & "_CellEndEdit", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, {dgv, Nothing})
    End Sub

    ' A modal form: the action runs once a form of that name is shown.
    ' A click on a cell, as the mouse gives it: the grid's MouseDown (the form's handler, then the grid's own move), then its MouseUp.
    Private Shared Sub sub_click(dgv As DataGridView, int_row As Integer, str_col As String)
        Dim rct = dgv.GetCellDisplayRectangle(dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Name.EndsWith(str_col)).Index, int_row, False)
        Dim mea As New MouseEventArgs(MouseButtons.Left, 1, rct.X + rct.Width \ 2, rct.Y + rct.Height \ 2, 0)
        For Each str_on In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(str_on, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {mea})
        Next
        Application.DoEvents()
    End Sub

    Private Shared Sub sub_on_shown(str_frm As String, act As Action(Of Object))
        Dim tmr As New Timer With {.Interval = 100} : TestSupport.Waits.Add(tmr)
        AddHandler tmr.Tick, Sub()
                                 Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Name = str_frm AndAlso x.Visible)
                                 If f Is Nothing Then Exit Sub
                                 tmr.Stop() : act(f)
                             End Sub
        tmr.Start()
    End Sub

    ' Preview: the report file frm_rpt (or frm_rpt_lst) shows and the rows of each of its sources.
    Private Shared Function f_preview(bt As Button, Optional str_frm As String = "frm_rpt") As String
        gstr_path_rpts = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rpts")
        Dim str_rpt As String = ""
        sub_on_shown(str_frm, Sub(f)
                                  Dim rpv = If(TypeOf f Is frm_rpt, DirectCast(f, frm_rpt).rpv, DirectCast(f, frm_rpt_lst).rpv)
                                  str_rpt = IO.Path.GetFileName(rpv.LocalReport.ReportPath)
                                  For Each src In rpv.LocalReport.DataSources
                                      str_rpt &= " " & src.Name & ":" & src.Value.Count
                                  Next
                                  f.Close()
                              End Sub)
        TestSupport.AnswerDialogs()
        bt.PerformClick()
        Return str_rpt
    End Function

    ' Add on the estimates screen opens frm_estimates_add modally, as the program does.
    Private Shared Function f_add_est(str_object As String) As String
        Dim str_nb As String = ""
        sub_on_shown("frm_estimates_add", Sub(add As frm_estimates_add)
                                              add.rb_registred.Checked = True : add.rb_registred.PerformClick()
                                              add.lst_customers.SelectedValue = 1
                                              add.txt_object.Text &= str_object ' typed: added to what the box holds
                                              add.tbc_1.SelectedTab = add.tbp_02 : Application.DoEvents()
                                              sub_line(add, add.dgv_detail, m_bnd.ds.tbl_dtl, "id_est", add.h_lbl_id.Text, 0.12D, 1000)
                                              sub_line(add, add.dgv_detail, m_bnd.ds.tbl_dtl, "id_est", add.h_lbl_id.Text, 30, 2)
                                              str_nb = add.txt_1.Text
                                              TestSupport.AnswerDialogs()
                                              add.ActiveControl = add.bt_validate ' the click takes the focus first
                                              add.bt_validate.PerformClick()
                                          End Sub)
        Bralenix.My.MyProject.Forms.frm_estimates.bt_add.PerformClick() : Application.DoEvents()
        Return str_nb
    End Function

    <Fact>
    Public Sub An_estimate_is_created_with_its_lines_browsed_previewed_and_deleted()
        Dim frm As frm_estimates = f_open(1)
        Dim str_nb = f_add_est("Manual")
        ' (Mono's Form.Close validates every box, so the number's check runs once more after the save.)
        Assert.Equal("A new record was added successfully under No.: " & str_nb, TestSupport.Shown.Last())
        Dim row_est = m_bnd.adpt_est.GetData().Rows(0)
        Assert.Equal({"ACME", "Manual", "180"}, {row_est("est_cust"), row_est("est_object"), CStr(row_est("est_total"))})
        Assert.Equal(2, m_bnd.adpt_dtl.GetData().Select("id_est = " & row_est("id_est")).Length)
        Assert.Equal({str_nb, "180.00", "2"}, {frm.txt_1.Text, frm.lbl_detail_total.Text, CStr(frm.dgv_detail.Rows.Count)})
        ' Preview: frm_rpt shows rpt_est with the estimate and its two lines.
        Dim str_rpt = f_preview(frm.bt_view)
        Assert.Equal("rpt_est.rdlc tbl_est:1 tbl_dtl_rpt:2 tbl_prs:1", str_rpt)
        ' Delete, confirmed: with no order, its lines go with it.
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Equal({0, 0}, {m_bnd.adpt_est.GetData().Rows.Count, m_bnd.adpt_dtl.GetData().Rows.Count})
        frm.Close()
    End Sub

    <Fact>
    Public Sub An_estimate_not_stored_is_not_reported_added()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("First")
        Dim tbl = m_bnd.adpt_est.GetData(), row = tbl.NewRow() ' another estimate stored under the number the add form gives next
        row("id_est") = 2 : row("id_cust") = 0 : row("id_cont") = 0 : row("id_ord") = 0 : row("id_prs") = 1 : row("id_appli_leg") = 0
        tbl.Rows.Add(row) : m_bnd.adpt_est.Update(tbl)
        f_add_est("Manual")
        Assert.Contains("UNIQUE", TestSupport.Shown(0))
        Assert.DoesNotContain(TestSupport.Shown, Function(str) str.Contains("added successfully"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub An_estimate_added_while_an_older_one_is_browsed_gets_the_next_id_and_its_own_subject()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("First") : f_add_est("Second")
        frm.lst_listing.SelectedIndex = 1 : Application.DoEvents() ' the first estimate chosen in the listing
        f_add_est("Third")
        Assert.Equal({"1 First", "2 Second", "3 Third"}, m_bnd.adpt_est.GetData().Select(Function(r) r.id_est & " " & r.est_object))
        frm.Close()
    End Sub

    <Fact>
    Public Sub An_estimate_is_modified_converted_into_an_order_and_printed()
        Dim frm As frm_estimates = f_open(1)
        Dim str_nb = f_add_est("Manual")
        Dim int_id = CInt(frm.h_lbl_id.Text)

        ' Modify (modal): a quantity that is no number gets the program's message; the new subject is saved.
        Dim lst_shown As New List(Of String)
        sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                              mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                              TestSupport.AnswerDialogs()
                                              mdf.dgv_detail.CurrentCell = mdf.dgv_detail.Rows(0).Cells("col_qty")
                                              mdf.dgv_detail.EditingControl.Text = "ten" : mdf.dgv_detail.NotifyCurrentCellDirty(True)
                                              mdf.dgv_detail.EndEdit()
                                              lst_shown.AddRange(TestSupport.Shown)
                                              mdf.dgv_detail.CancelEdit()
                                              mdf.dgv_detail.BeginEdit(True) : mdf.dgv_detail.EditingControl.Text = "2000" : mdf.dgv_detail.NotifyCurrentCellDirty(True) ' 0.12 x 2000
                                              mdf.dgv_detail.EndEdit() : mdf.tbc_1.SelectedTab = mdf.tbp_01
                                              mdf.txt_object.Text = "Handbook" : mdf.txt_object.DataBindings("Text").WriteValue()
                                              sub_validate(mdf)
                                          End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"Enter a numerical value."}, lst_shown)
        Assert.Equal("Handbook", m_bnd.adpt_est.GetData().FindByid_est(int_id).est_object)
        Assert.Equal(300D, m_bnd.adpt_est.GetData().FindByid_est(int_id).est_total) ' the new sum of its lines
        frm.sub_flt() : Application.DoEvents() ' as choosing it in the listing does

        ' => Order: a new order with the estimate's lines and total; the estimate shows its number.
        TestSupport.AnswerDialogs()
        frm.bt_option.PerformClick() : Application.DoEvents()
        Dim row_ord = m_bnd.adpt_ord.GetData().Rows(0)
        Assert.Equal({"A new record was added successfully under No.: " & row_ord("ord_nb")}, TestSupport.Shown)
        Assert.Equal({int_id, row_ord("id_ord")}, {row_ord("id_est"), m_bnd.adpt_est.GetData().FindByid_est(int_id).id_ord})
        Assert.Equal(2, m_bnd.adpt_dtl.GetData().Select("id_ord = " & row_ord("id_ord")).Length)
        Assert.Equal(row_ord("ord_nb"), frm.txt_order_nb.Text)
        Dim row_dtl = frm.dgv_detail.Rows(0) ' its lines with their names (the grid refilled raised no DataBindingComplete)
        Assert.Equal({"TRANSLATION", "ENGLISH", "ENGLISH"}, {"col_cat_lst", "col_lng_s_lst", "col_lng_t_lst"}.Select(Function(c) CStr(row_dtl.Cells(c).Value)))
        ' Converting it again is refused with the program's message.
        TestSupport.AnswerDialogs()
        frm.bt_option.PerformClick() : Application.DoEvents()
        Assert.Equal(1, TestSupport.Shown.Count) : Assert.Contains(CStr(row_ord("ord_nb")), TestSupport.Shown(0))
        Assert.Equal(1, m_bnd.adpt_ord.GetData().Rows.Count)

        ' Lists › Estimates: all, converted, not converted, with their totals; a double-click opens the card.
        f_add_est("Other") : Dim int_id_2 = CInt(frm.h_lbl_id.Text)
        Dim lst_rslt As New List(Of String)
        sub_on_shown("lst_estimates", Sub(f As lst_estimates)
                                          For Each rb In {f.rb_list_1, f.rb_list_2, f.rb_list_3}
                                              rb.PerformClick()
                                              lst_rslt.Add(f.lbl_counter.Text & " " & f.lbl_total_txt.Text)
                                          Next
                                          lst_rslt.Add("id")
                                          sub_on_shown("frm_estimates_cst", Sub(c As frm_estimates_cst)
                                                                                lst_rslt(3) = lst_rslt(3).Replace(c.h_lbl_id.Text, "id") : c.Close()
                                                                            End Sub)
                                          f.dgv_list.CurrentCell = f.dgv_list.Rows(0).Cells("dgv_list_col_2")
                                          lst_rslt(3) = lst_rslt(3).Replace("id", f.dgv_list.Rows(0).Cells("dgv_list_col_id").Value) ' the card of that row
                                          f.GetType().GetMethod("dgv_list_DoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.dgv_list, EventArgs.Empty})
                                          f.rb_list_1.PerformClick()
                                          lst_rslt.Add(f_preview(f.bt_view, "frm_rpt_lst"))
                                          f.Close()
                                      End Sub)
        Bralenix.My.MyProject.Forms.frm_01_mdi.AppMenu_est.PerformClick()
        Assert.Equal({"2 480.00", "1 300.00", "1 180.00", "id", "rpt_est_lst.rdlc tbl_est_lst:2"}, lst_rslt)
        ' The other estimate, not converted yet, becomes an order of its own.
        frm.lst_listing.SelectedValue = int_id_2 : Application.DoEvents()
        TestSupport.AnswerDialogs()
        frm.bt_option.PerformClick() : Application.DoEvents()
        Assert.Equal(2, m_bnd.adpt_ord.GetData().Select("id_est = " & int_id_2)(0)("id_ord"))
        frm.lst_listing.SelectedValue = int_id : Application.DoEvents() ' back to the converted one

        ' Print: the estimate goes through the report viewer to the printer.
        Assert.Contains("rpt_est.rdlc", TestSupport.PrintedBy(frm.bt_print))

        ' Delete: the order is noticed, then confirmed; the order and its lines stay, unlinked.
        TestSupport.AnswerDialogs(DialogResult.OK, DialogResult.Yes)
        frm.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Equal(2, TestSupport.Shown.Count) : Assert.Contains("DANGER", TestSupport.Shown(1))
        Assert.Null(m_bnd.adpt_est.GetData().FindByid_est(int_id))
        Assert.Equal(0, m_bnd.adpt_ord.GetData().Rows(0)("id_est"))
        Assert.Equal(2, m_bnd.adpt_dtl.GetData().Select("id_ord = " & row_ord("id_ord") & " And id_est = 0").Length)

        frm.Close()
    End Sub

    <Fact>
    Public Sub A_ticked_line_deleted_in_modify_leaves_the_table_and_the_total()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("Manual") ' 120 + 60
        Dim int_id = CInt(frm.h_lbl_id.Text)
        sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                              mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                              mdf.dgv_detail.CurrentCell = mdf.dgv_detail.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("col_qty").Value = 2).Cells("col_est_sel")
                                              mdf.dgv_detail.CurrentCell.Value = True ' ticked, as Mono's cell holds it
                                              TestSupport.AnswerDialogs(DialogResult.Yes)
                                              mdf.bt_dlt.PerformClick() : Application.DoEvents()
                                              sub_validate(mdf)
                                          End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal(1, m_bnd.adpt_dtl.GetData().Select("id_est = " & int_id).Length)
        Assert.Equal(120D, m_bnd.adpt_est.GetData().FindByid_est(int_id).est_total)
        frm.Close()
    End Sub

    ' Add on the orders screen opens frm_orders_add modally: an order for ACME at its address, a line
    ' of 100 and a cost of 40 from PRINTCO (quantities of 1000); act runs on the form before Validate.
    Private Shared Sub sub_add_ord(str_object As String, Optional act As Action(Of frm_orders_add) = Nothing)
        sub_on_shown("frm_orders_add", Sub(add As frm_orders_add)
                                           add.lst_customers.SelectedValue = 1
                                           add.GetType().GetMethod("lst_customers_SelectionChangeCommitted", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(add, {add.lst_customers, EventArgs.Empty})
                                           add.txt_object.Text = str_object
                                           add.tbc_1.SelectedTab = add.tbp_02 : Application.DoEvents()
                                           sub_line(add, add.dgv_detail, m_bnd.ds.tbl_dtl, "id_ord", add.h_lbl_id.Text, 0.1D, 1000)
                                           sub_line(add, add.dgv_detail_costs, m_bnd.ds.tbl_dtl_cst, "id_ord", add.h_lbl_id.Text, 0.04D, 1000)
                                           If act IsNot Nothing Then act(add)
                                           sub_validate(add)
                                       End Sub)
        Bralenix.My.MyProject.Forms.frm_orders.bt_add.PerformClick() : Application.DoEvents()
    End Sub

    Private Shared Sub sub_validate(add As Form)
        Dim bt As Button = add.Controls.Find("bt_validate", True)(0)
        TestSupport.AnswerDialogs()
        add.ActiveControl = bt ' the click takes the focus first
        bt.PerformClick() : Application.DoEvents()
    End Sub

    <Fact>
    Public Sub An_order_is_created_browsed_previewed_and_listed()
        Dim frm As frm_orders = f_open(2)
        Dim lst_add As New List(Of String), str_nb As String = "", int_id As Integer
        sub_add_ord("Website", Sub(add)
                                   lst_add.AddRange({add.txt_totalht.Text, add.txt_costs.Text, add.txt_margin.Text})
                                   ' A number too short is refused with the program's message, and the proposed one comes back.
                                   str_nb = add.txt_1.Text : int_id = CInt(add.h_lbl_id.Text)
                                   TestSupport.AnswerDialogs()
                                   add.txt_1.Text = "12" : add.txt_1_Validated(Nothing, Nothing)
                                   lst_add.AddRange({add.txt_1.Text, CStr(TestSupport.Shown.Count)})
                               End Sub)
        Assert.Equal({"100.00", "40.00", "60.00", str_nb, "1"}, lst_add)
        Assert.Equal("A new record was added successfully under No.: " & str_nb, TestSupport.Shown.Last())
        Dim row_ord = m_bnd.adpt_ord.GetData().FindByid_ord(int_id) ' under the id its lines got
        Assert.Equal({"1", "1", "100", "40"}, {CStr(row_ord.id_cust), CStr(row_ord.id_addr), CStr(row_ord.ord_total), CStr(row_ord.ord_costs)})

        ' Browse: the order with its line, its cost and the margin.
        frm.tbc_1.SelectedTab = frm.tbp_02 : Application.DoEvents()
        Assert.Equal({str_nb, "60.00", "1", "1"}, {frm.txt_1.Text, frm.txt_margin.Text, CStr(frm.dgv_detail.Rows.Count), CStr(frm.dgv_detail_costs.Rows.Count)})

        ' Preview: frm_rpt shows rpt_ord with the order, its line and its cost.
        Assert.Equal("rpt_ord.rdlc tbl_ord_frm:1 tbl_dtl_rpt:1 tbl_dtl_cst_rpt:1 tbl_leg:0", f_preview(frm.bt_view))
        ' Print: the order goes through the report viewer to the printer.
        Assert.Contains("rpt_ord.rdlc", TestSupport.PrintedBy(frm.bt_print))

        ' Lists › Orders: all, delivered, not delivered, with totals; a double-click opens the card.
        Dim lst_rslt As New List(Of String)
        sub_on_shown("lst_orders", Sub(f As lst_orders)
                                       For Each rb In {f.rb_list_1, f.rb_list_2, f.rb_list_3}
                                           rb.PerformClick()
                                           lst_rslt.Add(f.lbl_counter.Text & " " & f.lbl_total_txt.Text & " " & f.lbl_costs_txt.Text & " " & f.lbl_margin_txt.Text)
                                       Next
                                       sub_on_shown("frm_orders_cst", Sub(c As frm_orders_cst)
                                                                          lst_rslt.Add(c.txt_1.Text) : c.Close()
                                                                      End Sub)
                                       f.rb_list_1.PerformClick()
                                       f.dgv_list.CurrentCell = f.dgv_list.Rows(0).Cells("dgv_list_col_2")
                                       f.GetType().GetMethod("dgv_list_DoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.dgv_list, EventArgs.Empty})
                                       lst_rslt.Add(TestSupport.PrintedBy(f.bt_print).Contains("rpt_ord_lst.rdlc"))
                                       f.Close()
                                   End Sub)
        Bralenix.My.MyProject.Forms.frm_01_mdi.AppMenu_ord.PerformClick()
        Assert.Equal({"1 100.00 40.00 60.00", "0 0.00 0.00 0.00", "1 100.00 40.00 60.00", str_nb, "True"}, lst_rslt)
        frm.Close()
    End Sub

    ' Orders › Add: a number with a space among its last three characters is refused as one not ending in three digits.
    <Fact>
    Public Sub An_order_number_with_a_space_among_its_last_three_characters_is_refused()
        Dim frm As frm_orders = f_open(2)
        Dim lst_rslt As New List(Of String)
        sub_add_ord("Website", Sub(add)
                                   Dim str_nb As String = add.txt_1.Text
                                   TestSupport.AnswerDialogs()
                                   add.txt_1.Text = str_nb.Substring(0, str_nb.Length - 3) & " 12" : add.txt_1_Validated(Nothing, Nothing)
                                   lst_rslt.AddRange({CStr(add.txt_1.Text = str_nb), String.Join("|", TestSupport.Shown)})
                               End Sub)
        Assert.Equal({"True", "The last 3 characters must be numbers."}, lst_rslt)
        frm.Close()
    End Sub

    ' Lists › Orders: a double-click on the list filtered to no order (none delivered) opens nothing.
    <Fact>
    Public Sub A_double_click_on_the_orders_list_filtered_empty_opens_nothing()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website")
        Dim str_rslt As String = ""
        sub_on_shown("lst_orders", Sub(f As lst_orders)
                                       f.rb_list_2.PerformClick()
                                       Try
                                           f.GetType().GetMethod("dgv_list_DoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.dgv_list, EventArgs.Empty})
                                           str_rslt = f.dgv_list.Rows.Count & " " & Application.OpenForms.Cast(Of Form).Any(Function(x) x.Name = "frm_orders_cst")
                                       Catch ex As TargetInvocationException
                                           str_rslt = ex.InnerException.GetType().Name
                                       End Try
                                       f.Close()
                                   End Sub)
        Bralenix.My.MyProject.Forms.frm_01_mdi.AppMenu_ord.PerformClick()
        Assert.Equal("0 False", str_rslt)
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_service_picked_by_keyboard_on_an_order_line_is_stored_as_its_id()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Keys", Sub(add)
                                ' Picked by keyboard: Mono raises no SelectionChangeCommitted, its cell holds the name when the edit ends.
                                Dim dgv As DataGridView = add.dgv_detail, row As DataGridViewRow = dgv.Rows(0)
                                DirectCast(row.DataBoundItem, DataRowView)("id_cat") = 0
                                dgv.Focus() : dgv.CurrentCell = row.Cells("col_cat_lst") : Application.DoEvents()
                                dgv.BeginEdit(True) : CType(dgv.EditingControl, ComboBox).Text = "TRANSLATION" : dgv.NotifyCurrentCellDirty(True)
                                dgv.EndEdit()
                            End Sub)
        Assert.Equal(1, m_bnd.adpt_dtl.GetData().Rows(0)("id_cat"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub An_order_is_modified_delivered_and_deleted()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") : sub_add_ord("Brochure")
        Dim int_id_1 = m_bnd.adpt_ord.GetData().Rows(0)("id_ord"), int_id_2 = m_bnd.adpt_ord.GetData().Rows(1)("id_ord")

        ' Modify (modal): Validate clicked while a quantity is still being typed; the costs stay.
        frm.lst_listing.SelectedValue = int_id_1 : Application.DoEvents()
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           CType(m_bnd.bnds_ord.Current, DataRowView).BeginEdit() ' the order row in edit, as the running program holds it from the form's start
                                           mdf.txt_object.Text = "Web site" : mdf.txt_object.DataBindings("Text").WriteValue() ' as leaving the box does
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           mdf.dgv_detail.Focus() : mdf.dgv_detail.CurrentCell = mdf.dgv_detail.Rows(0).Cells("col_qty")
                                           mdf.dgv_detail.EditingControl.Text = "2000" : mdf.dgv_detail.NotifyCurrentCellDirty(True)
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal("Web site", m_bnd.adpt_ord.GetData().FindByid_ord(int_id_1).ord_object)
        Assert.Equal("2000", CStr(Assert.Single(m_bnd.adpt_dtl.GetData().Select("id_ord = " & int_id_1))("dtl_qty")))
        Assert.Equal({"200", "40"}, {CStr(m_bnd.adpt_ord.GetData().FindByid_ord(int_id_1).ord_total), CStr(m_bnd.adpt_ord.GetData().FindByid_ord(int_id_1).ord_costs)})
        Assert.Null(m_bnd.ds.tbl_dtl.GetChanges()) ' no empty line added by the grid while the save rebuilt it

        ' Delivered (the context item): today's date and the flag "d".
        frm.lst_listing.SelectedValue = int_id_1 : Application.DoEvents()
        TestSupport.AnswerDialogs()
        frm.GetType().GetMethod("bt_cntm_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, {Nothing, EventArgs.Empty})
        Dim row_ord = m_bnd.adpt_ord.GetData().FindByid_ord(int_id_1)
        Assert.Equal({Today.ToShortDateString, "d"}, {row_ord.ord_done_date, row_ord.ord_flt})

        ' Lists › Deliveries › Orders: only the other order waits; a tick (Mono's click toggles and commits the box in its content click) dates it today, Validate saves.
        Dim int_rows As Integer
        sub_on_shown("lst_orders", Sub(f As lst_orders)
                                       int_rows = f.dgv_list_2.Rows.Count
                                       f.dgv_list_2.CurrentCell = f.dgv_list_2.Rows(0).Cells("dgv_list_2_col_1")
                                       GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.dgv_list_2, {New DataGridViewCellEventArgs(f.dgv_list_2.CurrentCell.ColumnIndex, 0)})
                                       f.bt_validate.PerformClick()
                                       f.Close()
                                   End Sub)
        Bralenix.My.MyProject.Forms.frm_01_mdi.AppMenu_dlvr_ord.PerformClick()
        row_ord = m_bnd.adpt_ord.GetData().FindByid_ord(int_id_2)
        Assert.Equal({"1", Today.ToShortDateString, "d"}, {CStr(int_rows), row_ord.ord_done_date, row_ord.ord_flt})

        ' Delete, confirmed: the order goes with its line and its cost.
        frm.lst_listing.SelectedValue = int_id_2 : Application.DoEvents()
        frm.tbc_1.SelectedTab = frm.tbp_02 : Application.DoEvents() ' (Mono: a grid not shown yet holds no rows)
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Contains("DANGER", Assert.Single(TestSupport.Shown))
        Assert.Null(m_bnd.adpt_ord.GetData().FindByid_ord(int_id_2))
        Assert.Equal({0, 0}, {m_bnd.adpt_dtl.GetData().Select("id_ord = " & int_id_2).Length, m_bnd.adpt_dtl_cst.GetData().Select("id_ord = " & int_id_2).Length})
        frm.Close()
    End Sub

    <Fact>
    Public Sub Two_estimates_modified_one_after_the_other_keep_their_own_lines()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("First") : f_add_est("Second") ' 120 + 60 each
        For Each int_id In {1, 2}
            frm.lst_listing.SelectedValue = int_id : Application.DoEvents()
            sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                                  mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                                  mdf.dgv_detail.Focus() : mdf.dgv_detail.CurrentCell = mdf.dgv_detail.Rows(0).Cells("col_qty")
                                                  sub_validate(mdf)
                                              End Sub)
            frm.bt_modify.PerformClick() : Application.DoEvents()
            Assert.False(CType(m_bnd.bnds_dtl.Current, DataRowView).IsNew) ' no empty line left pending by the save, for the next modify's grid to store
        Next
        Assert.Equal({"1 120", "1 60", "2 120", "2 60"}, m_bnd.adpt_dtl.GetData().Select(Function(r) r.id_est & " " & r.dtl_total))
        Assert.Equal({180D, 180D}, m_bnd.adpt_est.GetData().Select(Function(r) r.est_total))
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_middle_and_the_first_estimate_of_the_listing_are_deleted()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("A") : f_add_est("B") : f_add_est("C")
        For Each int_i In {1, 0}
            frm.lst_listing.SelectedIndex = int_i : Application.DoEvents()
            TestSupport.AnswerDialogs(DialogResult.Yes)
            frm.bt_delete.PerformClick() : Application.DoEvents()
        Next
        Assert.Equal({"1 A"}, m_bnd.adpt_est.GetData().Select(Function(r) r.id_est & " " & r.est_object))
        Assert.Equal("A", frm.txt_object.Text) ' the screen on the estimate left
        frm.Close()
    End Sub

    <Fact>
    Public Sub Orders_added_in_a_row_for_the_customer_shown_are_stored_with_its_address()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") : sub_add_ord("Brochure") ' the second for the customer of the order shown
        Assert.Equal({"1 1", "2 1"}, m_bnd.adpt_ord.GetData().Select(Function(r) r.id_ord & " " & r.id_addr))
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_rate_typed_wrong_in_modify_then_a_click_gives_one_message_and_the_rate_typed_after_is_stored()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website")
        Dim int_id = CInt(m_bnd.adpt_ord.GetData().Rows(0)("id_ord")), str_shown As String = ""
        Dim lst_shown As New List(Of String)
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           TestSupport.AnswerDialogs()
                                           Dim dgv As DataGridView = mdf.dgv_detail
                                           dgv.Focus() : dgv.CurrentCell = dgv.Rows(0).Cells("col_rate")
                                           dgv.BeginEdit(True) : dgv.EditingControl.Text = "abc" : dgv.NotifyCurrentCellDirty(True)
                                           ' a click on the quantity: the form's MouseDown, then the grid's own move
                                           mdf.GetType().GetMethod("dgv_MouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(mdf, {dgv, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                                           Try : dgv.CurrentCell = dgv.Rows(0).Cells("col_qty") : Catch ex As InvalidOperationException : End Try
                                           lst_shown.AddRange(TestSupport.Shown)
                                           dgv.CurrentCell = dgv.Rows(0).Cells("col_rate")
                                           dgv.BeginEdit(True) : dgv.EditingControl.Text = "0.2" : dgv.NotifyCurrentCellDirty(True) : dgv.EndEdit()
                                           str_shown = mdf.txt_totalht.Text
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"Enter a numerical value."}, lst_shown)
        Assert.Equal({"200.00", "200"}, {str_shown, CStr(m_bnd.adpt_ord.GetData().FindByid_ord(int_id).ord_total)})
        frm.Close()
    End Sub

    ' Orders › Add, a new costs grid: the supplier picked on its first line (was stored as 0: the list's blank entry moved under the pick).
    <Fact>
    Public Sub A_supplier_picked_by_mouse_on_the_first_cost_line_of_a_new_order_is_stored()
        Dim frm As frm_orders = f_open(2)
        Dim row_supp = m_bnd.ds.tbl_supp.NewRow()
        row_supp("id_supp") = 2 : row_supp("supp_name") = "BERGER" : row_supp("supp_compl") = "Hans"
        m_bnd.ds.tbl_supp.Rows.Add(row_supp)
        m_records.sub_supp_updt()
        sub_on_shown("frm_orders_add", Sub(add As frm_orders_add)
                                           add.lst_customers.SelectedValue = 1
                                           add.GetType().GetMethod("lst_customers_SelectionChangeCommitted", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(add, {add.lst_customers, EventArgs.Empty})
                                           add.tbc_1.SelectedTab = add.tbp_02 : Application.DoEvents()
                                           Dim dgv As DataGridView = add.dgv_detail_costs
                                           dgv.Focus() : dgv.CurrentCell = dgv.Rows(0).Cells("col_cst_supp_lst") : Application.DoEvents()
                                           dgv.BeginEdit(True) : Application.DoEvents()
                                           Dim cb As ComboBox = dgv.EditingControl
                                           ' Picked by mouse where the list shows it, then Mono raises SelectionChangeCommitted.
                                           cb.SelectedIndex = cb.Items.Cast(Of Object).ToList().FindIndex(Function(i) i("name_supp") & "" = "BERGER Hans")
                                           add.GetType().GetMethod("cbx_cst_SelectionChangeCommitted", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(add, {cb, EventArgs.Empty})
                                           dgv.NotifyCurrentCellDirty(True) : dgv.EndEdit() : Application.DoEvents()
                                           For Each str_col In {"col_cst_rate", "col_cst_qty"}
                                               dgv.CurrentCell = dgv.Rows(0).Cells(str_col)
                                               dgv.BeginEdit(True) : dgv.EditingControl.Text = "10" : dgv.NotifyCurrentCellDirty(True) : dgv.EndEdit() : Application.DoEvents()
                                           Next
                                           sub_validate(add)
                                       End Sub)
        frm.bt_add.PerformClick() : Application.DoEvents()
        Assert.Equal({"2 100"}, m_bnd.adpt_dtl_cst.GetData().Select(Function(r) r("id_supp") & " " & r("dtl_total")))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Modify_with_a_delivery_date_that_is_no_date_and_a_cancel_shows_and_stores_the_totals_of_the_lines()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") ' a line of 100, a cost of 40
        Dim int_id = CInt(m_bnd.adpt_ord.GetData().Rows(0)("id_ord")), lst_shown As New List(Of String)
        Dim row_ord = m_bnd.ds.tbl_ord.FindByid_ord(int_id) ' stored with a delivery date that is no date and totals 0
        row_ord.ord_done_date = "abc" : row_ord.ord_total = 0 : row_ord.ord_costs = 0 : row_ord.EndEdit() : m_bnd.adpt_ord.Update(m_bnd.ds.tbl_ord)
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           TestSupport.AnswerDialogs()
                                           ' the date box left (the form starts there): its text refused and emptied, then written into the order as leaving the box does
                                           mdf.GetType().GetMethod("txt_done_date_Leave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(mdf, {mdf.txt_done_date, EventArgs.Empty})
                                           mdf.txt_done_date.DataBindings("Text").WriteValue()
                                           lst_shown.AddRange({mdf.txt_totalht.Text, mdf.txt_costs.Text})
                                           ' Cancel: the order and its lines read again, and the date box left once more
                                           mdf.bt_cancel.PerformClick() : Application.DoEvents()
                                           mdf.txt_done_date.DataBindings("Text").WriteValue()
                                           lst_shown.AddRange({mdf.txt_totalht.Text, mdf.txt_costs.Text}) : lst_shown.AddRange(TestSupport.Shown)
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"100.00", "40.00", "100.00", "40.00", "Invalid format!", "Invalid format!"}, lst_shown)
        row_ord = m_bnd.adpt_ord.GetData().FindByid_ord(int_id)
        Assert.Equal({"100", "40", ""}, {CStr(row_ord.ord_total), CStr(row_ord.ord_costs), row_ord.ord_done_date})
        Assert.Equal({1, 1}, {m_bnd.adpt_dtl.GetData().Select("id_ord = " & int_id).Length, m_bnd.adpt_dtl_cst.GetData().Select("id_ord = " & int_id).Length})
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_new_row_clicked_into_in_modify_then_left_untyped_stores_no_empty_line()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website")
        Dim int_id = CInt(m_bnd.adpt_ord.GetData().Rows(0)("id_ord"))
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           ' the new rows' rates, nothing typed, each left by a click: in the other grid, on the first cost line's quantity, on Validate
                                           mdf.dgv_detail.Focus() : sub_click(mdf.dgv_detail, mdf.dgv_detail.NewRowIndex, "rate")
                                           mdf.dgv_detail_costs.Focus() : sub_click(mdf.dgv_detail_costs, mdf.dgv_detail_costs.NewRowIndex, "rate")
                                           sub_click(mdf.dgv_detail_costs, 0, "qty")
                                           sub_click(mdf.dgv_detail_costs, mdf.dgv_detail_costs.NewRowIndex, "rate")
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({1, 1}, {m_bnd.adpt_dtl.GetData().Select("id_ord = " & int_id).Length, m_bnd.adpt_dtl_cst.GetData().Select("id_ord = " & int_id).Length})
        frm.Close()
    End Sub

    <Fact>
    Public Sub An_order_added_while_an_older_one_is_browsed_is_stored_with_its_lines()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") : sub_add_ord("Brochure")
        frm.lst_listing.SelectedIndex = 1 : Application.DoEvents() ' the older order browsed, then Add
        sub_add_ord("Flyer")
        Assert.Equal({"1 100 40", "2 100 40", "3 100 40"}, m_bnd.adpt_ord.GetData().Select(Function(r) r.id_ord & " " & r.ord_total & " " & r.ord_costs))
        frm.Close()
    End Sub

    <Fact>
    Public Sub A_new_row_clicked_into_in_add_then_left_untyped_stores_no_empty_line()
        Dim frm As frm_orders = f_open(2)
        ' the new rows' rates, nothing typed, each left: the lines' by a click in the other grid, the costs' by Validate
        sub_add_ord("Website", Sub(add)
                                   add.dgv_detail.AllowUserToAddRows = True : add.dgv_detail_costs.AllowUserToAddRows = True : Application.DoEvents() ' their new rows, as the form shows them
                                   add.dgv_detail.Focus() : sub_click(add.dgv_detail, add.dgv_detail.NewRowIndex, "rate")
                                   add.dgv_detail_costs.Focus() : sub_click(add.dgv_detail_costs, add.dgv_detail_costs.NewRowIndex, "rate")
                               End Sub)
        Assert.Equal({"1 100", "1 40"}, {m_bnd.adpt_dtl.GetData(), m_bnd.adpt_dtl_cst.GetData()}.Select(Function(t) t.Rows.Count & " " & t.Rows(0)("dtl_total")))
        frm.Close()
    End Sub

    ' Orders › Modify, by keyboard: "abc" as the new row's rate, then Tab (was stored an all-0 line, and the first line's names shown blank stored 0 once entered).
    <Fact>
    Public Sub A_rate_typed_wrong_on_the_new_row_in_modify_then_tab_stores_no_empty_line_and_keeps_the_lines_services()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") ' a line of 100: service 1, languages 1 and 1
        Dim int_id = CInt(m_bnd.adpt_ord.GetData().Rows(0)("id_ord"))
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           TestSupport.AnswerDialogs()
                                           Dim dgv As DataGridView = mdf.dgv_detail
                                           dgv.Focus() : dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("col_rate")
                                           dgv.BeginEdit(True) : dgv.EditingControl.Text = "abc" : dgv.NotifyCurrentCellDirty(True)
                                           Try : dgv.CurrentCell = dgv.Rows(dgv.CurrentCell.RowIndex).Cells("col_qty") : Catch ex As InvalidOperationException : End Try ' Tab
                                           Application.DoEvents()
                                           sub_click(dgv, 0, "cat_lst") ' back on the new row's rate, refused, the first line is reached by a click
                                           For Each str_col In {"col_cat_lst", "col_lng_s_lst", "col_lng_t_lst"} ' the first line's cells entered and left, as by Tab
                                               dgv.CurrentCell = dgv.Rows(0).Cells(str_col) : dgv.BeginEdit(True) : Application.DoEvents() : dgv.EndEdit()
                                           Next
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"1 1 1 100"}, m_bnd.adpt_dtl.GetData().Select("id_ord = " & int_id).Select(Function(r) r("id_cat") & " " & r("id_lng_s") & " " & r("id_lng_t") & " " & r("dtl_total")))
        frm.Close()
    End Sub

    ' Orders › Modify, by keyboard: "abc" as the new row's quantity, then Tab, then a number (it went nowhere: the line stored 10 × 0).
    <Fact>
    Public Sub A_quantity_typed_wrong_on_the_new_row_in_orders_modify_gives_one_message_and_the_number_after_is_stored_on_that_line()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") ' a line of 100
        Dim int_id = CInt(m_bnd.adpt_ord.GetData().Rows(0)("id_ord")), lst_shown As New List(Of String)
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           TestSupport.AnswerDialogs()
                                           Dim dgv As DataGridView = mdf.dgv_detail
                                           sub_type_tab(dgv, False, {Nothing, Nothing, Nothing, "10", "abc"}, {"5"})
                                           lst_shown.AddRange(TestSupport.Shown)
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"Enter a numerical value."}, lst_shown)
        Assert.Equal({"100", "50"}, m_bnd.adpt_dtl.GetData().Select("id_ord = " & int_id, "id_dtl").Select(Function(r) CStr(r("dtl_total"))))
        Assert.Equal(150D, m_bnd.adpt_ord.GetData().FindByid_ord(int_id).ord_total)
        frm.Close()
    End Sub

    ' Estimates › Modify, by keyboard: "abc" as the new row's quantity, then Tab (the message again and again, and the next number went into the first line).
    <Fact>
    Public Sub A_quantity_typed_wrong_on_the_new_row_in_estimates_modify_gives_one_message_and_the_number_after_is_stored_on_that_line()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("Manual") ' lines of 120 and 60
        Dim int_id = CInt(m_bnd.adpt_est.GetData().Rows(0)("id_est")), lst_shown As New List(Of String)
        sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                              mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                              TestSupport.AnswerDialogs()
                                              Dim dgv As DataGridView = mdf.dgv_detail
                                              sub_type_tab(dgv, False, {Nothing, Nothing, Nothing, "10", "abc"}, {"5"})
                                              lst_shown.AddRange(TestSupport.Shown)
                                              sub_validate(mdf)
                                          End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"Enter a numerical value."}, lst_shown)
        Assert.Equal({"120", "60", "50"}, m_bnd.adpt_dtl.GetData().Select("id_est = " & int_id, "id_dtl").Select(Function(r) CStr(r("dtl_total"))))
        Assert.Equal(230D, m_bnd.adpt_est.GetData().FindByid_est(int_id).est_total)
        frm.Close()
    End Sub

    ' Cust. info after an estimate added for another customer (the add form's list leaves the shared customer source on
    ' its pick, past the end of a list filtered to one): the card shows its own customer, id and address, and closes.
    <Fact>
    Public Sub The_customer_card_after_an_estimate_added_for_another_customer_shows_its_own_and_closes()
        f_open(1)
        Dim row_cust = m_bnd.ds.tbl_cust.NewRow()
        row_cust("id_cust") = 2 : row_cust("cust_name") = "ABC" : row_cust("cust_reg") = "y" ' listed before ACME
        m_bnd.ds.tbl_cust.Rows.Add(row_cust)
        m_records.sub_cust_updt()
        Dim row_addr = m_bnd.ds.tbl_addr.NewRow()
        row_addr("id_addr") = 2 : row_addr("id_cust") = 2 : row_addr("id_supp") = 0 : row_addr("addr_city") = "Brno"
        m_bnd.ds.tbl_addr.Rows.Add(row_addr)
        m_bnd.adpt_addr.Update(m_bnd.ds.tbl_addr)
        f_add_est("Website") ' for ACME
        Dim str_seen As String = ""
        sub_on_shown("frm_customers_cst", Sub(cst As frm_customers_cst)
                                              str_seen = cst.txt_1.Text & " " & cst.lbl_id.Text & " " & cst.txt_city.Text
                                              cst.bt_close.PerformClick()
                                              If cst.Visible Then str_seen &= " (not closed)" : cst.Dispose()
                                          End Sub)
        gstr_pass_1 = "2" ' as the estimates screen's Cust. info opens it
        m_functions.sub_open_modal(Bralenix.My.MyProject.Forms.frm_customers_cst)
        Assert.Equal("ABC 0002 Brno", str_seen)
    End Sub

    ' Orders › Add, the customer picked by keyboard (or selected again by its list once shown): no SelectionChangeCommitted (was stored with address 0).
    <Fact>
    Public Sub An_order_for_the_customer_picked_by_keyboard_is_stored_with_its_address()
        Dim frm As frm_orders = f_open(2)
        sub_on_shown("frm_orders_add", Sub(add As frm_orders_add)
                                           add.lst_customers.SelectedValue = 1
                                           sub_validate(add)
                                       End Sub)
        frm.bt_add.PerformClick() : Application.DoEvents()
        Assert.Equal({"1 1 1"}, m_bnd.adpt_ord.GetData().Select(Function(r) r.id_ord & " " & r.id_cust & " " & r.id_addr))
        frm.Close()
    End Sub

    ' Orders › Add › Cancel (was: another order's data on the screen, its lines filtered away, and Modify stored 0/0).
    <Fact>
    Public Sub Add_cancelled_leaves_the_screen_on_its_order_with_its_lines()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") : sub_add_ord("Brochure")
        sub_on_shown("frm_orders_add", Sub(add As frm_orders_add) add.bt_cancel.PerformClick())
        frm.bt_add.PerformClick() : Application.DoEvents()
        Assert.Equal({"2", frm.lst_listing.Text, "1 1"}, {frm.h_lbl_id.Text, frm.txt_1.Text, m_bnd.bnds_dtl.Count & " " & m_bnd.bnds_dtl_cst.Count})
        frm.Close()
    End Sub

    ' Orders › Modify: a line ticked (Mono's tick holds True, not its TrueValue 1: it said "No record is selected!") is deleted by D.
    <Fact>
    Public Sub A_ticked_line_is_deleted_in_modify()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website", Sub(add) sub_line(add, add.dgv_detail, m_bnd.ds.tbl_dtl, "id_ord", add.h_lbl_id.Text, 0.2D, 1000)) ' lines of 100 and 200
        Dim int_id = CInt(m_bnd.adpt_ord.GetData().Rows(0)("id_ord"))
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           mdf.dgv_detail.CurrentCell = mdf.dgv_detail.Rows(1).Cells("col_rate") ' the tick is left for the other line, as by a click
                                           mdf.dgv_detail.Rows(0).Cells("col_sel").Value = True ' ticked, as Mono's cell holds it
                                           TestSupport.AnswerDialogs(DialogResult.Yes)
                                           mdf.bt_dlt.PerformClick() : Application.DoEvents()
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"200"}, m_bnd.adpt_dtl.GetData().Select("id_ord = " & int_id).Select(Function(r) CStr(r("dtl_total"))))
        Assert.Equal(200D, m_bnd.adpt_ord.GetData().FindByid_ord(int_id).ord_total)
        frm.Close()
    End Sub

    ' Orders › Modify, Delete with the focus on a line not ticked: only the focused line was checked, so a line of the estimate ticked
    ' was deleted, and a cost line ticked was refused because the focused one is a purchase's.
    <Fact>
    Public Sub Delete_in_modify_checks_the_ticked_lines_and_not_the_focused_one()
        Dim frm_est As frm_estimates = f_open(1)
        f_add_est("Manual")
        TestSupport.AnswerDialogs()
        frm_est.bt_option.PerformClick() : Application.DoEvents() ' the order, with the estimate's lines
        CType(frm_est.Controls.Find("bt_cmd_2", True)(0), Button).PerformClick() : Application.DoEvents()
        Dim int_id = CInt(m_bnd.adpt_ord.GetData().Rows(0)("id_ord")), lst_shown As New List(Of String)
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           sub_line(mdf, mdf.dgv_detail, m_bnd.ds.tbl_dtl, "id_ord", int_id, 0.1D, 1000) ' a line of its own, which takes the focus
                                           mdf.dgv_detail.Rows(0).Cells("col_sel").Value = True ' a line of the estimate ticked
                                           TestSupport.AnswerDialogs(DialogResult.Yes)
                                           mdf.bt_dlt.PerformClick() : Application.DoEvents()
                                           lst_shown.AddRange(TestSupport.Shown)
                                           For Each dec_rate In {0.04D, 0.02D} : sub_line(mdf, mdf.dgv_detail_costs, m_bnd.ds.tbl_dtl_cst, "id_ord", int_id, dec_rate, 1000) : Next
                                           CType(mdf.dgv_detail_costs.CurrentRow.DataBoundItem, DataRowView)("id_prch") = 1 ' the focused cost line, a purchase's
                                           mdf.dgv_detail_costs.Rows.Cast(Of DataGridViewRow).First(Function(r) r IsNot mdf.dgv_detail_costs.CurrentRow).Cells("col_cst_sel").Value = True
                                           TestSupport.AnswerDialogs(DialogResult.Yes)
                                           mdf.bt_dlt_cst.PerformClick() : Application.DoEvents()
                                           sub_validate(mdf)
                                       End Sub)
        Bralenix.My.MyProject.Forms.frm_orders.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Contains("DELETING IS IMPOSSIBLE", Assert.Single(lst_shown))
        Assert.Equal(3, m_bnd.adpt_dtl.GetData().Select("id_ord = " & int_id).Length)
        Assert.Equal(20D, m_bnd.adpt_ord.GetData().FindByid_ord(int_id).ord_costs)
        Bralenix.My.MyProject.Forms.frm_orders.Close()
    End Sub

    ' Cust. info of an estimate for a customer not registered (id 0) after the card of a registered one: its source filtered
    ' empty, Mono's boxes kept that customer's name, id and date.
    <Fact>
    Public Sub The_customer_card_of_a_customer_not_registered_shows_no_other_customer()
        f_open(1)
        Dim str_seen As String = ""
        For Each str_id In {"1", "0"}
            sub_on_shown("frm_customers_cst", Sub(cst As frm_customers_cst)
                                                  str_seen = cst.lbl_subtitle.Text & "|" & cst.lbl_id.Text & "|" & cst.lbl_rdate.Text
                                                  cst.bt_close.PerformClick()
                                              End Sub)
            gstr_pass_1 = str_id ' as the estimates screen's Cust. info opens it
            m_functions.sub_open_modal(Bralenix.My.MyProject.Forms.frm_customers_cst)
        Next
        Assert.Equal("|0000|", str_seen)
    End Sub

    ' Orders › Add, by mouse: the new row's quantity clicked, then its service (ended the program: ArgumentOutOfRangeException in OnCellLeave).
    <Fact>
    Public Sub The_new_rows_quantity_then_its_service_clicked_in_add_store_the_order_with_its_line()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website", Sub(add)
                                   add.dgv_detail.AllowUserToAddRows = True : Application.DoEvents() ' its new row, as the form shows it
                                   add.dgv_detail.Focus() : sub_click(add.dgv_detail, add.dgv_detail.NewRowIndex, "qty")
                                   sub_click(add.dgv_detail, add.dgv_detail.CurrentCellAddress.Y, "cat_lst")
                               End Sub)
        Assert.Equal({"100"}, m_bnd.adpt_dtl.GetData().Select(Function(r) CStr(r("dtl_total"))))
        frm.Close()
    End Sub

    ' Orders › Modify: a supplier picked on the new cost row, then Cancel (the grid dropped a stored cost line), then Validate (stored the costs without it).
    <Fact>
    Public Sub Cancel_in_modify_with_a_half_typed_cost_line_then_validate_stores_the_costs_of_the_stored_lines()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website", Sub(add) sub_line(add, add.dgv_detail_costs, m_bnd.ds.tbl_dtl_cst, "id_ord", add.h_lbl_id.Text, 0.02D, 1000)) ' costs 40 + 20
        Dim int_id = CInt(m_bnd.adpt_ord.GetData().Rows(0)("id_ord")), int_shown As Integer
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           Dim dgv As DataGridView = mdf.dgv_detail_costs
                                           dgv.Focus() : sub_click(dgv, dgv.NewRowIndex, "supp_lst")
                                           dgv.BeginEdit(True) : CType(dgv.EditingControl, ComboBox).SelectedIndex = 0 : dgv.NotifyCurrentCellDirty(True) : Application.DoEvents()
                                           mdf.bt_cancel.PerformClick() : Application.DoEvents()
                                           int_shown = dgv.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"2", "60"}, {CStr(int_shown), CStr(m_bnd.adpt_ord.GetData().FindByid_ord(int_id).ord_costs)})
        frm.Close()
    End Sub

    ' Cust. info of an estimate for a customer not registered (id 0): a supplier's phone and mail (their rows carry
    ' customer id 0) were listed as the customer's.
    <Fact>
    Public Sub The_customer_card_of_a_customer_not_registered_lists_no_suppliers_phone_or_mail()
        f_open(1)
        Dim row_phone = m_bnd.ds.tbl_phone.NewRow()
        row_phone("id_phone") = 1 : row_phone("id_cust") = 0 : row_phone("id_supp") = 1 : row_phone("phone") = "0102030405"
        m_bnd.ds.tbl_phone.Rows.Add(row_phone)
        m_bnd.adpt_phone.Update(m_bnd.ds.tbl_phone)
        Dim row_mail = m_bnd.ds.tbl_mail.NewRow()
        row_mail("id_mail") = 1 : row_mail("id_cust") = 0 : row_mail("id_supp") = 1 : row_mail("mail") = "info@printco.example"
        m_bnd.ds.tbl_mail.Rows.Add(row_mail)
        m_bnd.adpt_mail.Update(m_bnd.ds.tbl_mail)
        Dim str_seen As String = ""
        sub_on_shown("frm_customers_cst", Sub(cst As frm_customers_cst)
                                              str_seen = cst.dgv_phone.Rows.Count & " " & cst.dgv_mail.Rows.Count
                                              cst.bt_close.PerformClick()
                                          End Sub)
        gstr_pass_1 = "0" ' as the estimates screen's Cust. info opens it
        m_functions.sub_open_modal(Bralenix.My.MyProject.Forms.frm_customers_cst)
        Assert.Equal("0 0", str_seen)
    End Sub

    ' Orders › Add opened with no customer shown, Detail clicked (the Detail page stayed under the Order tab, whose click no longer switched pages).
    <Fact>
    Public Sub Detail_clicked_in_add_with_no_customer_shows_the_order_page_under_its_tab()
        Dim frm As frm_orders = f_open(2)
        Dim str_seen As String = ""
        sub_on_shown("frm_orders_add", Sub(add As frm_orders_add)
                                           add.tbc_1.SelectedIndex = 1 : Application.DoEvents() ' as the tab's click sets it
                                           str_seen = add.lst_customers.Text & "|" & add.tbc_1.SelectedIndex & " " & add.tbp_01.Visible & " " & add.tbp_02.Visible
                                           add.bt_cancel.PerformClick()
                                       End Sub)
        frm.bt_add.PerformClick() : Application.DoEvents()
        Assert.Equal("|0 True False", str_seen)
        frm.Close()
    End Sub

    ' Lines typed by keys into a grid's new row, cell after cell from its service, each cell left by the grid's own Tab (Nothing: a
    ' list cell only tabbed through); a line ends with Tab from its quantity. The last text of the last line is left in edit if half.
    Private Shared Sub sub_type_tab(dgv As DataGridView, bln_half As Boolean, ParamArray lines()() As String)
        Dim tab = GetType(DataGridView).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance)
        dgv.AllowUserToAddRows = True : dgv.Focus() : Application.DoEvents()
        dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells(dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Name.EndsWith("cat_lst")).Index) : Application.DoEvents()
        Dim texts = lines.SelectMany(Function(l) l).ToArray()
        For i = 0 To texts.Length - 1
            If texts(i) IsNot Nothing Then dgv.BeginEdit(True) : dgv.EditingControl.Text = texts(i) : dgv.NotifyCurrentCellDirty(True)
            If Not (bln_half AndAlso i = texts.Length - 1) Then tab.Invoke(dgv, {Keys.Tab})
            Application.DoEvents()
        Next
    End Sub

    ' Estimates › Add (the estimate's customer picked) with its lines typed by keys (act), then Validate.
    Private Shared Sub sub_add_est_keys(act As Action(Of Form))
        sub_on_shown("frm_estimates_add", Sub(add As frm_estimates_add)
                                              add.rb_registred.Checked = True : add.rb_registred.PerformClick()
                                              add.lst_customers.SelectedValue = 1
                                              add.tbc_1.SelectedTab = add.tbp_02 : Application.DoEvents()
                                              act(add)
                                              sub_validate(add)
                                          End Sub)
        Bralenix.My.MyProject.Forms.frm_estimates.bt_add.PerformClick() : Application.DoEvents()
    End Sub

    ' Estimates › Add, Orders › Add, Estimates › Modify and Orders › Modify (int_lines stored before): two lines typed by keys one
    ' after the other, each ended by Tab from its quantity, are both stored, and the total of the lines (Add: the second took the
    ' first's place, the grid put back on its first row; Modify: the first stayed pending with no new row below, Tab walked into
    ' the ids and the second went nowhere).
    <Theory>
    <InlineData(1, False, 0)>
    <InlineData(2, False, 1)>
    <InlineData(1, True, 2)>
    <InlineData(2, True, 1)>
    Public Sub Two_lines_typed_on_with_Tab_from_their_quantity_are_both_stored(int_bt As Integer, bln_mdf As Boolean, int_lines As Integer)
        Dim frm As Form = f_open(int_bt)
        Dim lines = {({Nothing, Nothing, Nothing, "3", "40"}), ({Nothing, Nothing, Nothing, "25", "2"})}
        Dim typing As Action(Of Form) = Sub(f) sub_type_tab(f.Controls.Find("dgv_detail", True)(0), False, lines)
        If int_bt = 1 Then
            If bln_mdf Then f_add_est("Manual") Else sub_add_est_keys(typing)
        Else
            sub_add_ord("Website", If(bln_mdf, Nothing, typing))
        End If
        If bln_mdf Then
            sub_on_shown(If(int_bt = 1, "frm_estimates_mdf", "frm_orders_mdf"), Sub(mdf As Form)
                                                                                     CType(mdf.Controls.Find("tbc_1", True)(0), TabControl).SelectedIndex = 1 : Application.DoEvents()
                                                                                     typing(mdf)
                                                                                     sub_validate(mdf)
                                                                                 End Sub)
            CType(frm.Controls.Find("bt_modify", True)(0), Button).PerformClick() : Application.DoEvents()
        End If
        Dim row As DataRow = If(int_bt = 1, CType(m_bnd.adpt_est.GetData(), DataTable), m_bnd.adpt_ord.GetData()).Rows(0)
        Dim str_id = If(int_bt = 1, "id_est", "id_ord")
        Dim totals = m_bnd.adpt_dtl.GetData().Select(str_id & " = " & row(str_id), "id_dtl").Select(Function(r) CDec(r("dtl_total"))).ToArray()
        Assert.Equal(int_lines + 2, totals.Length)
        Assert.Equal({120D, 50D}, totals.Skip(int_lines))
        Assert.Equal(totals.Sum(), CDec(row(If(int_bt = 1, "est_total", "ord_total"))))
        frm.Close()
    End Sub

    ' Estimates › Add: a line typed, Tab from its quantity, a second half typed (its quantity in edit), then a click on the first
    ' line's quantity: both are stored (the program ended: Mono's move rebuilt the grid inside itself, OnCellEnter).
    <Fact>
    Public Sub A_click_on_an_earlier_line_while_a_new_line_is_half_typed_in_estimates_add_keeps_both()
        Dim frm As frm_estimates = f_open(1)
        sub_add_est_keys(Sub(add As frm_estimates_add)
                             sub_type_tab(add.dgv_detail, True, {Nothing, Nothing, Nothing, "3", "40"}, {Nothing, Nothing, Nothing, "30", "2"})
                             sub_click(add.dgv_detail, 0, "qty")
                         End Sub)
        Assert.Equal({"120", "60"}, m_bnd.adpt_dtl.GetData().Select(Function(r) CStr(r("dtl_total"))))
        Assert.Equal(180D, m_bnd.adpt_est.GetData().Rows(0)("est_total"))
        frm.Close()
    End Sub

    ' Estimates › Modify of an estimate of three lines › Cancel › Validate: the three lines are shown and their total stored (the
    ' grid rebuilt by the refill moved onto its new row, which hid a stored line; Validate stored the total without it).
    <Fact>
    Public Sub Cancel_in_estimates_modify_then_validate_keeps_every_line_and_stores_their_total()
        Dim frm As frm_estimates = f_open(1)
        sub_add_est_keys(Sub(add As frm_estimates_add)
                             For Each dec_rate In {1D, 2D, 3D}
                                 sub_line(add, add.dgv_detail, m_bnd.ds.tbl_dtl, "id_est", add.h_lbl_id.Text, dec_rate, 10)
                             Next
                         End Sub) ' 60
        Dim int_id = CInt(m_bnd.adpt_est.GetData().Rows(0)("id_est")), int_shown As Integer
        sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                              mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                              mdf.bt_cancel.PerformClick() : Application.DoEvents()
                                              int_shown = mdf.dgv_detail.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
                                              sub_validate(mdf)
                                          End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"3", "60"}, {CStr(int_shown), CStr(m_bnd.adpt_est.GetData().FindByid_est(int_id).est_total)})
        frm.Close()
    End Sub

    ' The estimates' year list with no order yet, Estimates › Add's Detail with no customer, an emptied order date.
    Private Shared Sub sub_leave(frm As Form, str_box As String)
        frm.GetType().GetMethod(str_box & "_Leave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, {Nothing, EventArgs.Empty})
    End Sub

    ' Estimates of two years, no order: each year listed both (the filter waited for the orders' years).
    <Fact>
    Public Sub With_no_order_each_year_of_the_estimates_lists_only_its_own()
        Dim frm As frm_estimates = f_open(1)
        For Each str_date In {"10/10/2025", Today.ToShortDateString}
            sub_on_shown("frm_estimates_add", Sub(add As frm_estimates_add)
                                                  add.rb_registred.Checked = True : add.rb_registred.PerformClick()
                                                  add.lst_customers.SelectedValue = 1
                                                  add.txt_date.Text = str_date : sub_leave(add, "txt_date")
                                                  sub_validate(add)
                                              End Sub)
            frm.bt_add.PerformClick() : Application.DoEvents()
        Next
        Dim lst_seen As New List(Of String)
        For Each str_year In {"2025", CStr(Year(Today))}
            frm.lst_year.Text = str_year : Application.DoEvents()
            lst_seen.Add(str_year & " " & frm.lst_listing.Items.Count)
        Next
        Assert.Equal({"2025 1", Year(Today) & " 1"}, lst_seen)
        frm.Close()
    End Sub

    ' Estimates › Add, Detail clicked before a customer is given (the Detail page stayed under the Estimate tab, and no click went back).
    <Fact>
    Public Sub Detail_clicked_in_estimates_add_with_no_customer_shows_the_estimate_page_under_its_tab()
        Dim frm As frm_estimates = f_open(1)
        Dim str_seen As String = ""
        sub_on_shown("frm_estimates_add", Sub(add As frm_estimates_add)
                                              add.tbc_1.SelectedIndex = 1 : Application.DoEvents() ' as the tab's click sets it
                                              str_seen = add.tbc_1.SelectedIndex & " " & add.tbp_01.Visible & " " & add.tbp_02.Visible
                                              add.bt_cancel.PerformClick()
                                          End Sub)
        frm.bt_add.PerformClick() : Application.DoEvents()
        Assert.Equal("0 True False", str_seen)
        frm.Close()
    End Sub

    ' Orders › Add, the date emptied and left, then Modify of that order, its empty date left (ended the program: the year of no date).
    <Fact>
    Public Sub An_order_date_emptied_in_add_and_left_empty_in_modify_is_stored_empty()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website", Sub(add)
                                   add.txt_date.Text = ""
                                   sub_leave(add, "txt_date")
                               End Sub)
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           sub_leave(mdf, "txt_date")
                                           mdf.txt_object.Text = "Website 2"
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"|Website 2"}, m_bnd.adpt_ord.GetData().Select(Function(r) r.ord_date & "|" & r.ord_object))
        frm.Close()
    End Sub

    ' Estimates › Add and Modify, a click on an earlier line after Tab from a new line; the screen after Add or Modify › Validate;
    ' Modify of a converted estimate.

    ' A line typed by keys, Tab from its quantity (onto the new row), then a click on the first line's quantity: no all-0 line is stored
    ' (the new row's line, ended by the click, was stored so).
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub A_click_on_an_earlier_line_after_Tab_from_a_new_lines_quantity_stores_no_empty_line(bln_mdf As Boolean)
        Dim frm As frm_estimates = f_open(1)
        Dim typing As Action(Of Form) = Sub(f)
                                            Dim dgv As DataGridView = f.Controls.Find("dgv_detail", True)(0)
                                            sub_type_tab(dgv, False, {Nothing, Nothing, Nothing, "3", "40"})
                                            sub_click(dgv, 0, "qty")
                                        End Sub
        If bln_mdf Then
            f_add_est("Manual")
            sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                                  mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                                  typing(mdf) : sub_validate(mdf)
                                              End Sub)
            frm.bt_modify.PerformClick() : Application.DoEvents()
        Else
            sub_add_est_keys(typing)
        End If
        Assert.Equal(If(bln_mdf, {"120", "60", "120"}, {"120"}), m_bnd.adpt_dtl.GetData().Select(Function(r) CStr(r("dtl_total"))))
        frm.Close()
    End Sub

    ' Estimates of two years; after Add › Validate, then Modify › Validate of the listing's first, the screen is on that estimate with
    ' its total formatted, and no number question (the year list refilled by the save put the screen on the year's first estimate).
    <Fact>
    Public Sub After_add_and_modify_the_screen_shows_the_estimate_selected_with_no_number_question()
        Dim frm As frm_estimates = f_open(1)
        For Each str_date In {"10/10/2025", Today.ToShortDateString, Today.ToShortDateString}
            sub_on_shown("frm_estimates_add", Sub(add As frm_estimates_add)
                                                  add.rb_registred.Checked = True : add.rb_registred.PerformClick()
                                                  add.lst_customers.SelectedValue = 1
                                                  add.txt_date.Text = str_date : sub_leave(add, "txt_date")
                                                  sub_line(add, add.dgv_detail, m_bnd.ds.tbl_dtl, "id_est", add.h_lbl_id.Text, 0.5D, 3)
                                                  sub_validate(add)
                                              End Sub)
            frm.bt_add.PerformClick() : Application.DoEvents()
        Next
        Dim lst_seen As New List(Of String) From {frm.lst_listing.Text & " " & frm.txt_1.Text}
        sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                              mdf.txt_object.Text = "Changed" : mdf.txt_object.DataBindings("Text").WriteValue()
                                              sub_validate(mdf)
                                          End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        lst_seen.Add(frm.lst_listing.Text & " " & frm.txt_1.Text & " " & frm.txt_totalht.Text & " " & TestSupport.Shown.Count)
        Dim str_nb = m_bnd.adpt_est.GetData().FindByid_est(3).est_nb
        Assert.Equal({str_nb & " " & str_nb, str_nb & " " & str_nb & " " & FormatNumber(1.5, 2) & " 0"}, lst_seen)
        frm.Close()
    End Sub

    ' Modify of an estimate converted into an order: its one message (a second one, on the number, followed).
    <Fact>
    Public Sub Modify_of_a_converted_estimate_shows_its_one_message()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("Manual")
        TestSupport.AnswerDialogs()
        frm.bt_option.PerformClick() : Application.DoEvents()
        TestSupport.AnswerDialogs()
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Single(TestSupport.Shown) : Assert.Contains(frm.txt_order_nb.Text, TestSupport.Shown(0))
        frm.Close()
    End Sub

    ' Orders › Modify, an order with no cost line: one click into the empty cost grid's supplier leaves the keys to that cell (they changed the order grid's current line, or landed on the tick).
    <Fact>
    Public Sub One_click_into_an_empty_cost_grid_in_modify_leaves_the_keys_to_the_cell_clicked()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website")
        m_bnd.ds.tbl_dtl_cst.Rows(0).Delete() : m_bnd.adpt_dtl_cst.Update(m_bnd.ds.tbl_dtl_cst)
        Dim str_seen As String = ""
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           mdf.dgv_detail.Focus() : sub_click(mdf.dgv_detail_costs, 0, "supp_lst") : Application.DoEvents()
                                           str_seen = mdf.dgv_detail_costs.ContainsFocus & " " & mdf.dgv_detail_costs.CurrentCell?.OwningColumn.Name
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal("True col_cst_supp_lst", str_seen)
        frm.Close()
    End Sub

    ' Modify › Validate of a middle estimate of the listing shows its total formatted (the modify form's Close wrote it back unformatted).
    <Fact>
    Public Sub After_modify_of_a_middle_estimate_the_screen_shows_its_total_formatted()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("A") : f_add_est("B") : f_add_est("C")
        frm.lst_listing.SelectedValue = 2 : Application.DoEvents()
        sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf) sub_validate(mdf))
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal(frm.lst_listing.Text & " " & FormatNumber(180, 2), frm.txt_1.Text & " " & frm.txt_totalht.Text)
        frm.Close()
    End Sub

    ' Modify of an estimate for a customer not registered (Mono left the customers' list on its first entry, which was stored).
    <Fact>
    Public Sub Modify_of_an_estimate_for_a_customer_not_registered_keeps_that_customer()
        Dim frm As frm_estimates = f_open(1)
        sub_on_shown("frm_estimates_add", Sub(add As frm_estimates_add)
                                              add.rb_notregistered.Checked = True : add.rb_notregistered.PerformClick()
                                              add.txt_customer.Text = "EVA NOVAK" : add.GetType().GetMethod("txt_customer_Validated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(add, {Nothing, EventArgs.Empty})
                                              sub_validate(add)
                                          End Sub)
        frm.bt_add.PerformClick() : Application.DoEvents()
        sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf) sub_validate(mdf))
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"0 EVA NOVAK n"}, m_bnd.adpt_est.GetData().Select(Function(r) r.id_cust & " " & r.est_cust & " " & r.est_cust_type))
        frm.Close()
    End Sub

    ' Modify, the number of another estimate typed and refused with No: the estimate's row kept it (the date box validated by
    ' the click on Validate put it back into the number box, and it was stored).
    <Fact>
    Public Sub A_number_refused_with_No_in_modify_is_not_stored()
        Dim frm As frm_estimates = f_open(1)
        Dim str_nb_1 = f_add_est("A"), str_nb_2 = f_add_est("B"), str_seen As String = ""
        sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                              mdf.ActiveControl = mdf.txt_1 : mdf.txt_1.Text = str_nb_1
                                              TestSupport.AnswerDialogs(DialogResult.No)
                                              mdf.ActiveControl = mdf.txt_date : Application.DoEvents() ' Tab
                                              str_seen = CType(m_bnd.bnds_est.Current, DataRowView)("est_nb")
                                              sub_validate(mdf)
                                          End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({str_nb_2, str_nb_1, str_nb_2}, {str_seen}.Concat(m_bnd.adpt_est.GetData().Select(Function(r) r.est_nb)))
        frm.Close()
    End Sub

    ' A click on the blank part of an empty grid (below its new row), as the mouse gives it: the grid's current cell once the posted moves are done.
    Private Shared Function f_click_blank(dgv As DataGridView) As String
        Dim mea As New MouseEventArgs(MouseButtons.Left, 1, dgv.Width \ 2, dgv.Height - 5, 0)
        For Each str_on In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(str_on, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {mea})
        Next
        Application.DoEvents() : Application.DoEvents()
        Return dgv.CurrentCell?.OwningColumn.Name
    End Function

    ' Orders › Add and Modify, Estimates › Add and Modify: a key in an empty grid entered with no current cell (Tab) is left to the grid, and a click on its
    ' blank part gives it its first cell of the new row, as Windows does (the key ended the program in the form's KeyPress, NullReferenceException).
    <Theory>
    <InlineData("frm_orders_add", "col_cst_supp_lst")>
    <InlineData("frm_orders_mdf", "col_cst_sel")>
    <InlineData("frm_estimates_add", "col_cat_lst")>
    <InlineData("frm_estimates_mdf", "col_est_sel")>
    Public Sub A_key_in_an_empty_grid_entered_by_Tab_ends_nothing_and_a_click_on_its_blank_part_gives_it_its_first_cell(str_frm As String, str_col As String)
        Dim frm As Form = f_open(If(str_frm.StartsWith("frm_estimates"), 1, 2)), str_seen As String = ""
        If str_frm = "frm_orders_mdf" Then sub_add_ord("Website") : m_bnd.ds.tbl_dtl_cst.Rows(0).Delete() : m_bnd.adpt_dtl_cst.Update(m_bnd.ds.tbl_dtl_cst)
        If str_frm = "frm_estimates_mdf" Then f_add_est("Manual") : m_bnd.ds.tbl_dtl.Select().ToList().ForEach(Sub(r) r.Delete()) : m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
        sub_on_shown(str_frm, Sub(f As Form)
                                  If str_frm = "frm_orders_add" Then CType(f, frm_orders_add).lst_customers.SelectedValue = 1
                                  If str_frm = "frm_estimates_add" Then CType(f, frm_estimates_add).rb_registred.PerformClick() : CType(f, frm_estimates_add).lst_customers.SelectedValue = 1
                                  CType(f.Controls.Find("tbc_1", True)(0), TabControl).SelectedIndex = 1 : Application.DoEvents()
                                  Dim dgv As DataGridView = f.Controls.Find(If(str_frm.StartsWith("frm_estimates"), "dgv_detail", "dgv_detail_costs"), True)(0)
                                  dgv.Focus() : f.GetType().GetMethod(str_frm & "_KeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, New KeyPressEventArgs("t"c)})
                                  str_seen = f_click_blank(dgv)
                                  sub_validate(f)
                              End Sub)
        CType(frm.Controls.Find(If(str_frm.EndsWith("mdf"), "bt_modify", "bt_add"), True)(0), Button).PerformClick() : Application.DoEvents()
        Assert.Equal(str_col, str_seen)
        frm.Close()
    End Sub

    ' Orders › Add, a rate typed as no number on the line being typed, then Tab: no message (Mono's IsCurrentCellDirty is never set), the line
    ' ended all the same with a blank row. The message, then the number typed on the rate is stored.
    <Fact>
    Public Sub A_rate_typed_wrong_on_the_line_being_typed_in_orders_add_gives_the_message_and_the_rate_typed_after_is_stored()
        f_open(2)
        Dim lst_shown As New List(Of String), f_on = Function(t As Type, str_m As String) t.GetMethod(str_m, BindingFlags.Instance Or BindingFlags.NonPublic)
        sub_on_shown("frm_orders_add", Sub(add As frm_orders_add)
                                           add.lst_customers.SelectedValue = 1
                                           f_on(GetType(frm_orders_add), "lst_customers_SelectionChangeCommitted").Invoke(add, {add.lst_customers, EventArgs.Empty})
                                           add.tbc_1.SelectedTab = add.tbp_02 : Application.DoEvents()
                                           Dim dgv As DataGridView = add.dgv_detail
                                           dgv.Focus() : dgv.CurrentCell = dgv.Rows(0).Cells("col_cat_lst") : Application.DoEvents()
                                           TestSupport.AnswerDialogs()
                                           For Each str_text In {"TRANSLATION", "ENGLISH", "ENGLISH", "abc", "12", "3"}
                                               dgv.BeginEdit(True) : dgv.EditingControl.Text = str_text
                                               f_on(GetType(DataGridView), "ProcessDialogKey").Invoke(dgv, {Keys.Tab}) : Application.DoEvents() : Application.DoEvents()
                                           Next
                                           lst_shown.AddRange(TestSupport.Shown)
                                           sub_validate(add)
                                       End Sub)
        Bralenix.My.MyProject.Forms.frm_orders.bt_add.PerformClick() : Application.DoEvents()
        Assert.Equal({"Enter a numerical value."}, lst_shown)
        Assert.Equal({"12 3 36"}, m_bnd.adpt_dtl.GetData().Select(Function(r) r.dtl_rate & " " & r.dtl_qty & " " & r.dtl_total))
        Bralenix.My.MyProject.Forms.frm_orders.Close()
    End Sub

    ' Estimates opened again after another estimate on another profile was chosen: the Profile box (and Print) kept that estimate's profile.
    <Fact>
    Public Sub Estimates_opened_again_show_the_profile_of_the_listed_estimate()
        Dim frm As frm_estimates = f_open(1)
        Dim row_prs = m_bnd.ds.tbl_prs.NewRow()
        row_prs("id_prs") = 2 : row_prs("prs_profil") = "LYON" : m_bnd.ds.tbl_prs.Rows.Add(row_prs) : m_bnd.adpt_prs.Update(m_bnd.ds.tbl_prs)
        f_add_est("Main") : Bralenix.My.MySettings.Default.st_prs = 2 : f_add_est("Lyon")
        frm.lst_listing.SelectedIndex = 1 : Application.DoEvents() ' the estimate on profile 1
        frm.bt_cmd_2.PerformClick() : Application.DoEvents()
        Bralenix.My.MyProject.Forms.frm_orders.bt_cmd_1.PerformClick() : Application.DoEvents()
        frm = Bralenix.My.MyProject.Forms.frm_estimates
        Assert.Equal("Lyon 2 2", frm.txt_object.Text & " " & frm.lst_profil.SelectedValue & " " & frm.h_lbl_id_prs.Text)
        frm.Close()
    End Sub

    ' Orders, the year picked again: the page stayed on the year's first order, the listing and title on another, total unformatted.
    <Fact>
    Public Sub The_year_picked_again_on_orders_shows_the_order_of_the_listing_with_its_total_formatted()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") : sub_add_ord("Brochure")
        frm.lst_year_SelectedValueChanged(frm.lst_year, EventArgs.Empty) : Application.DoEvents() ' as Mono raises it on a pick of the year shown
        Assert.Equal(frm.lst_listing.Text & " " & FormatNumber(100, 2), frm.txt_1.Text & " " & frm.txt_totalht.Text)
        frm.Close()
    End Sub

    ' Orders › Delete of the order an estimate made (Detail shown): each line given back to the estimate left Mono's filtered grid at once and the next
    ' was skipped (it kept the deleted order's id, or nothing was deleted); the order shown after it, its lines without names.
    <Fact>
    Public Sub Delete_of_an_order_made_from_an_estimate_gives_every_line_back_and_the_order_shown_after_has_its_names()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") : CType(frm.Controls.Find("bt_cmd_1", True)(0), Button).PerformClick() : Application.DoEvents()
        Dim frm_est As frm_estimates = Bralenix.My.MyProject.Forms.frm_estimates
        f_add_est("Manual") : Dim int_id_est = CInt(frm_est.h_lbl_id.Text)
        TestSupport.AnswerDialogs()
        frm_est.bt_option.PerformClick() : Application.DoEvents()
        CType(frm_est.Controls.Find("bt_cmd_2", True)(0), Button).PerformClick() : Application.DoEvents()
        frm = Bralenix.My.MyProject.Forms.frm_orders ' the screen opened anew
        frm.lst_listing.SelectedValue = 2 : Application.DoEvents()
        frm.tbc_1.SelectedTab = frm.tbp_02 : Application.DoEvents()
        TestSupport.AnswerDialogs(DialogResult.OK, DialogResult.Yes)
        frm.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Equal({"0 0", "0 0"}, m_bnd.adpt_dtl.GetData().Select("id_est = " & int_id_est).Select(Function(r) r("id_ord") & " " & m_bnd.adpt_est.GetData().FindByid_est(int_id_est).id_ord))
        Assert.Equal("TRANSLATION", frm.dgv_detail.Rows(0).Cells("col_cat_lst").Value)
        frm.Close()
    End Sub

    ' Orders opened again after another screen, a year then this year picked: the closed screen's year list, still bound to the
    ' shared year source, put the page back on the year's first order (listing and title on another, Print and Modify on it, total unformatted).
    <Fact>
    Public Sub The_years_picked_on_orders_opened_again_show_the_order_of_the_listing()
        f_open(2)
        sub_add_ord("Old", Sub(add)
                               add.txt_date.Text = "10/10/2025" : sub_leave(add, "txt_date")
                           End Sub)
        sub_add_ord("Website") : sub_add_ord("Brochure")
        Bralenix.My.MyProject.Forms.frm_orders.bt_cmd_1.PerformClick() : Application.DoEvents()
        Bralenix.My.MyProject.Forms.frm_estimates.bt_cmd_2.PerformClick() : Application.DoEvents()
        Dim frm As frm_orders = Bralenix.My.MyProject.Forms.frm_orders
        For Each int_i In {1, 0} : frm.lst_year.SelectedIndex = int_i : Application.DoEvents() : Next ' 2025, then this year
        Assert.Equal(frm.lst_listing.Text & " " & FormatNumber(100, 2), frm.txt_1.Text & " " & frm.txt_totalht.Text)
        frm.Close()
    End Sub

    ' Orders › List › another order's card closed: the screen kept the card's order under its listing's (Modify and Delete on it).
    <Fact>
    Public Sub After_a_card_from_the_list_the_orders_screen_shows_the_order_selected()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") : sub_add_ord("Brochure")
        sub_on_shown("lst_orders", Sub(f As lst_orders)
                                       sub_on_shown("frm_orders_cst", Sub(c As frm_orders_cst) c.Close())
                                       f.dgv_list.CurrentCell = f.dgv_list.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("dgv_list_col_id").Value) <> frm.h_lbl_id.Text).Cells("dgv_list_col_2")
                                       f.GetType().GetMethod("dgv_list_DoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.dgv_list, EventArgs.Empty})
                                       f.Close()
                                   End Sub)
        frm.bt_liste.PerformClick() : Application.DoEvents()
        Assert.Equal({frm.lst_listing.Text, CStr(frm.lst_listing.SelectedValue)}, {frm.txt_1.Text, frm.h_lbl_id.Text})
        frm.Close()
    End Sub

    ' Orders › List › an order's card showed its lines' and costs' services, languages and suppliers blank (another order) or as ids (the order shown).
    <Fact>
    Public Sub The_card_of_an_order_from_the_list_shows_the_names_of_its_lines_and_costs()
        Dim frm As frm_orders = f_open(2)
        m_bnd.ds.tbl_supp.Rows(0)("supp_compl") = "Ltd" : m_records.sub_supp_updt() ' (its listing name: none with no complement)
        sub_add_ord("Website") : sub_add_ord("Brochure")
        Dim lst_seen As New List(Of String)
        sub_on_shown("lst_orders", Sub(f As lst_orders)
                                       For Each dgvr As DataGridViewRow In f.dgv_list.Rows ' another order, then the one shown
                                           sub_on_shown("frm_orders_cst", Sub(c As frm_orders_cst)
                                                                              lst_seen.Add(String.Join(" ", {"col_cat_lst", "col_lng_s_lst", "col_lng_t_lst"}.Select(Function(str_c) c.dgv_detail.Rows(0).Cells(str_c).FormattedValue)) & " / " &
                                                                                           String.Join(" ", {"col_cst_supp_lst", "col_cst_cat_lst", "col_cst_lng_s_lst", "col_cst_lng_t_lst"}.Select(Function(str_c) c.dgv_detail_costs.Rows(0).Cells(str_c).FormattedValue)))
                                                                              c.Close()
                                                                          End Sub)
                                           f.dgv_list.CurrentCell = dgvr.Cells("dgv_list_col_2")
                                           f.GetType().GetMethod("dgv_list_DoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.dgv_list, EventArgs.Empty})
                                       Next
                                       f.Close()
                                   End Sub)
        frm.bt_liste.PerformClick() : Application.DoEvents()
        Assert.Equal(Enumerable.Repeat("TRANSLATION ENGLISH ENGLISH / PRINTCO Ltd TRANSLATION ENGLISH ENGLISH", 2), lst_seen)
        frm.Close()
    End Sub

    ' Application › Lists › Orders and an order's card closed over the estimates screen left it on the order's number and lines.
    <Fact>
    Public Sub After_a_list_of_another_kind_and_its_card_the_estimates_screen_shows_its_estimate()
        f_open(2)
        sub_add_ord("Website")
        Bralenix.My.MyProject.Forms.frm_orders.bt_cmd_1.PerformClick() : Application.DoEvents()
        Dim frm As frm_estimates = Bralenix.My.MyProject.Forms.frm_estimates
        f_add_est("Manual")
        sub_on_shown("lst_orders", Sub(f As lst_orders)
                                       sub_on_shown("frm_orders_cst", Sub(c As frm_orders_cst) c.Close())
                                       f.dgv_list.CurrentCell = f.dgv_list.Rows(0).Cells("dgv_list_col_2")
                                       f.GetType().GetMethod("dgv_list_DoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.dgv_list, EventArgs.Empty})
                                       f.Close()
                                   End Sub)
        Bralenix.My.MyProject.Forms.frm_01_mdi.AppMenu_ord.PerformClick() : Application.DoEvents()
        Assert.Equal({CStr(frm.lst_listing.SelectedValue), "", "2"}, {frm.h_lbl_id.Text, frm.txt_order_nb.Text, CStr(frm.dgv_detail.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))})
        frm.Close()
    End Sub

    ' Modify of an estimate converted to USD showed EUR with a converted total 0.00, and Validate stored EUR at the USD rate;
    ' a conversion validated with nothing else changed stored the currency at rate 1.
    <Fact>
    Public Sub An_estimate_converted_in_modify_keeps_its_currency_and_rate_when_modified_again()
        f_open(2)
        m_bnd.ds.tbl_cur.Rows.Add(2, "USD") : m_bnd.adpt_cur.Update(m_bnd.ds.tbl_cur)
        m_bnd.ds.tbl_est.Rows.Add(1, 1, 0, 0, 1, "ES-1", Today.ToShortDateString, CStr(Year(Now)), "Manual", "", "", 180D, "EUR", "EUR", 1D, "", "n", "y", "ACME", "", 0)
        m_bnd.ds.tbl_dtl.Rows.Add(1, 0, 0, 1, 1, 1, 1, 0.18D, 1000D, 180D)
        m_records.sub_est_updt()
        Bralenix.My.MyProject.Forms.frm_orders.bt_cmd_1.PerformClick() : Application.DoEvents() ' an estimate stored, then the estimates screen
        Dim frm As frm_estimates = Bralenix.My.MyProject.Forms.frm_estimates
        Dim lst_shown As New List(Of String)
        For Each str_rate In {"1.08", ""} ' converted, then modified with no change
            sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                                  lst_shown.AddRange({mdf.lbl_cur.Text, mdf.txt_totalht_cur.Text})
                                                  If str_rate <> "" Then mdf.bt_cur.PerformClick()
                                                  sub_validate(mdf)
                                              End Sub)
            If str_rate <> "" Then sub_on_shown("frm_cur", Sub(cur As frm_cur)
                                                               cur.lst_cur.Text = "USD" : cur.txt_rate.Text = str_rate
                                                               cur.bt_ok.PerformClick() : cur.bt_validate.PerformClick()
                                                           End Sub)
            frm.bt_modify.PerformClick() : Application.DoEvents()
            Dim row = m_bnd.adpt_est.GetData()(0)
            Assert.Equal("USD 1.08", row.est_cur_issued & " " & row.est_rate)
        Next
        Assert.Equal({"EUR", "180.00", "USD", "194.40"}, lst_shown)
        frm.Close()
    End Sub

    ' Orders › Modify, the new row's quantity typed, then its rate clicked and typed: the rate is stored (the line's end, posted, rebuilt the grid
    ' onto the line's tick: the rate typed went nowhere, 0 × 5 stored).
    <Fact>
    Public Sub The_rate_clicked_after_the_new_rows_quantity_in_modify_takes_the_rate_typed()
        Dim frm As frm_orders = f_open(2)
        sub_add_ord("Website") ' a line of 100
        sub_on_shown("frm_orders_mdf", Sub(mdf As frm_orders_mdf)
                                           mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                           Dim dgv As DataGridView = mdf.dgv_detail
                                           dgv.Focus() : sub_click(dgv, dgv.NewRowIndex, "qty")
                                           dgv.EditingControl.Text = "5" : dgv.NotifyCurrentCellDirty(True)
                                           sub_click(dgv, dgv.CurrentCellAddress.Y, "rate")
                                           If dgv.EditingControl IsNot Nothing Then dgv.EditingControl.Text = "9" : dgv.NotifyCurrentCellDirty(True) ' typed into the cell in edit
                                           sub_validate(mdf)
                                       End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"0.1 1000", "9 5"}, m_bnd.adpt_dtl.GetData().Select(Function(r) r.dtl_rate & " " & r.dtl_qty))
        frm.Close()
    End Sub

    ' Estimates › Modify, a stored line's quantity typed, then Tab: the caret goes onto the next line's first cell (it stayed in Amount, the next Tab in
    ' the line's id, which the digits typed there changed: SendKeys moves no caret under Mono).
    <Fact>
    Public Sub Tab_from_a_stored_lines_quantity_in_estimates_modify_goes_onto_the_next_lines_service()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("Manual") ' two lines
        Dim str_seen As String = ""
        sub_on_shown("frm_estimates_mdf", Sub(mdf As frm_estimates_mdf)
                                              mdf.tbc_1.SelectedTab = mdf.tbp_02 : Application.DoEvents()
                                              Dim dgv As DataGridView = mdf.dgv_detail
                                              dgv.Focus() : dgv.CurrentCell = dgv.Rows(0).Cells("col_qty")
                                              dgv.BeginEdit(True) : dgv.EditingControl.Text = "9" : dgv.NotifyCurrentCellDirty(True)
                                              GetType(DataGridView).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dgv, {Keys.Tab})
                                              Application.DoEvents() : Application.DoEvents()
                                              str_seen = dgv.CurrentCellAddress.Y & " " & dgv.CurrentCell.OwningColumn.Name
                                              sub_validate(mdf)
                                          End Sub)
        frm.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal("1 col_cat_lst", str_seen)
        frm.Close()
    End Sub

    ' Estimates › Add, the empty grid's quantity clicked first, "abc" Tab (the message), then "3": taken (the line, dropped untyped, left no current cell).
    <Fact>
    Public Sub A_quantity_typed_wrong_as_the_first_entry_in_estimates_add_takes_the_number_typed_next()
        Dim frm As frm_estimates = f_open(1)
        sub_add_est_keys(Sub(add As frm_estimates_add)
                             Dim dgv As DataGridView = add.dgv_detail, tab = GetType(DataGridView).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance)
                             TestSupport.AnswerDialogs()
                             dgv.Focus() : sub_click(dgv, dgv.NewRowIndex, "qty")
                             For Each str_text In {"abc", "3"}
                                 If dgv.EditingControl IsNot Nothing Then dgv.EditingControl.Text = str_text : dgv.NotifyCurrentCellDirty(True) ' typed into the cell in edit
                                 tab.Invoke(dgv, {Keys.Tab}) : Application.DoEvents() : Application.DoEvents()
                             Next
                         End Sub)
        Assert.Equal({"0 3"}, m_bnd.adpt_dtl.GetData().Select(Function(r) r.dtl_rate & " " & r.dtl_qty))
        frm.Close()
    End Sub

    ' Estimates › Add, a line typed by keys, Tab from its quantity (the caret on a line of the new row), then Shift+Tab as the keyboard gives it (the
    ' form's ProcessCmdKey, then the grid's): the caret is on the line's quantity, the line stored (Mono's move off the new row's line ended it inside itself
    ' and rebuilt the grid there: the program ended, OnCellLeave).
    <Fact>
    Public Sub Shift_Tab_from_the_new_line_in_estimates_add_goes_onto_the_quantity_of_the_line_above()
        Dim frm As frm_estimates = f_open(1), str_seen As String = ""
        sub_add_est_keys(Sub(add As frm_estimates_add)
                             Dim dgv As DataGridView = add.dgv_detail, key As Keys = Keys.Shift Or Keys.Tab
                             sub_type_tab(dgv, False, {Nothing, Nothing, Nothing, "3", "40"})
                             If Not GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(add, {New Message(), key}) Then GetType(DataGridView).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dgv, {key})
                             Application.DoEvents()
                             str_seen = dgv.CurrentCellAddress.Y & " " & dgv.CurrentCell.OwningColumn.Name
                         End Sub)
        Assert.Equal({"0 col_qty", "120"}, {str_seen, CStr(m_bnd.adpt_est.GetData().Rows(0)("est_total"))})
        frm.Close()
    End Sub

    ' Tables › Categories, the Delete of a category in use refused while the estimates screen is open: the screen keeps its
    ' estimate's lines (the check left their shared source filtered on that category's invoice lines: none shown, and Add lost the line typed).
    <Fact>
    Public Sub A_refused_delete_of_a_category_in_use_leaves_the_estimates_screen_its_lines()
        Dim frm As frm_estimates = f_open(1)
        f_add_est("Website") ' two lines of TRANSLATION
        sub_on_shown("frm_tbl_cat", Sub(cat As frm_tbl_cat)
                                        TestSupport.AnswerDialogs()
                                        cat.bt_modify_Click(Nothing, Nothing) ' TRANSLATION chosen
                                        cat.bt_delete_Click(Nothing, Nothing)
                                        cat.Close()
                                    End Sub)
        Bralenix.My.MyProject.Forms.frm_01_mdi.AppMenu_cat.PerformClick() : Application.DoEvents()
        Assert.Equal({"DELETING IS IMPOSSIBLE!", "2"}, {TestSupport.Shown.Last().Split(vbLf)(0).Trim(), CStr(frm.dgv_detail.Rows.Count)})
        frm.Close()
    End Sub

    ' Estimates on last year's estimate, which has no line, then Add with a line typed: the new estimate is stored with its line
    ' (numbering it moved the screen onto this year's estimate, whose line Mono's grid, bound by then, took in and dropped: the line went
    ' onto a row no longer the grid's, stored with no estimate, or its Service picked ended the program).
    <Fact>
    Public Sub Estimates_add_opened_on_last_years_estimate_with_no_line_stores_the_line_typed()
        f_open(2)
        m_bnd.ds.tbl_est.Rows.Add(1, 1, 0, 0, 1, "ES-1", Today.ToShortDateString, CStr(Year(Now)), "This year", "", "", 180D, "EUR", "EUR", 1D, "", "n", "y", "ACME", "", 0)
        m_bnd.ds.tbl_dtl.Rows.Add(1, 0, 0, 1, 1, 1, 1, 0.18D, 1000D, 180D)
        m_bnd.ds.tbl_est.Rows.Add(2, 1, 0, 0, 1, "ES-0", "10/10/" & Year(Now) - 1, CStr(Year(Now) - 1), "Last year", "", "", 0D, "EUR", "EUR", 1D, "", "n", "y", "ACME", "", 0)
        m_records.sub_est_updt()
        Bralenix.My.MyProject.Forms.frm_orders.bt_cmd_1.PerformClick() : Application.DoEvents()
        Dim frm As frm_estimates = Bralenix.My.MyProject.Forms.frm_estimates
        frm.lst_year.SelectedIndex = 1 : Application.DoEvents() ' last year
        sub_add_est_keys(Sub(add As frm_estimates_add) sub_type_tab(add.dgv_detail, False, {Nothing, Nothing, Nothing, "3", "40"}))
        Assert.Equal({"3 120"}, m_bnd.adpt_dtl.GetData().Where(Function(r) r.id_dtl > 1).Select(Function(r) r.id_est & " " & r.dtl_total))
        frm.Close()
    End Sub

    ' Estimates › Add, the first line's rate typed (in edit), then Up: the line is kept and the caret stays on its rate, as there is no line
    ' above (it was on no cell: the next Tab went onto the source language and the quantity typed was lost).
    <Fact>
    Public Sub Up_on_the_first_line_typed_in_estimates_add_keeps_the_caret_on_its_cell()
        Dim frm As frm_estimates = f_open(1), str_seen As String = ""
        sub_add_est_keys(Sub(add As frm_estimates_add)
                             sub_type_tab(add.dgv_detail, True, {Nothing, Nothing, Nothing, "5"})
                             GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(add, {New Message(), Keys.Up})
                             Application.DoEvents()
                             str_seen = add.dgv_detail.CurrentCellAddress.Y & " " & add.dgv_detail.CurrentCell?.OwningColumn.Name
                         End Sub)
        Assert.Equal({"0 col_rate", "5"}, {str_seen, CStr(m_bnd.adpt_dtl.GetData().Rows(0)("dtl_rate"))})
        frm.Close()
    End Sub

End Class
