' Drives the program's invoicing screens end to end through their controls, and checks what
' reaches the database tables, the screens, the messages and the printouts. Each test seeds data
' with sub_data, which saves a profile, a VAT rate, a term, a customer with an address and
' delivered orders, then opens the main window. The test then clicks through the start screen,
' invoicing, invoices and list forms. Modal forms are driven by OnShown: its handler must be
' registered before the call that blocks on the form, and it runs from a timer inside the modal
' message loop. Errors raised in those handlers are kept in err and rethrown by Dispose, and
' messages and printouts are read back through TestSupport.Shown and TestSupport.Printed.
Imports Xunit
Imports Bralenix

' Invoicing and invoices: from the start screen, on orders saved and delivered
' as the order screens save them (m_bnd tables, m_records.sub_ord_updt).
<Collection("database")>
Public Class InvoiceTests
    Implements IDisposable

    ''' <summary>
    ''' The My.Forms collection holds the default instances that the program itself opens, so
    ''' Fm.frm_invoices is the very form that the start screen's button brings up.
    ''' </summary>
    Private ReadOnly Property Fm As Bralenix.My.MyProject.MyForms = Bralenix.My.MyProject.Forms

    ''' <summary>
    ''' Holds the last exception thrown by an OnShown action; a later failure overwrites an earlier
    ''' one. Dispose rethrows it, so a failed assertion inside a modal form fails the test instead
    ''' of being swallowed by the timer's tick.
    ''' </summary>
    Private err As Exception

    ' Modal forms: the action runs once a form of that name is shown (a timer of its own, as a
    ' running tick of one timer holds back its next ticks).
    Private Sub OnShown(str_frm As String, act As Action(Of Form))
        ' Polls every 100 ms, and each timer is handed to TestSupport.Waits. A modal ShowDialog
        ' runs its own message loop, so this tick still fires while the test's click is blocked
        ' waiting for that form to close.
        Dim t As New Timer With {.Interval = 100} : TestSupport.Waits.Add(t)
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Name = str_frm AndAlso x.Visible AndAlso x.Opacity > 0) ' shown: not while still unseen in its Load (a message there)
                               If f Is Nothing Then Exit Sub
                               ' Stopped before the action runs, so the action runs only once,
                               ' even when it opens further modal forms whose message loops would
                               ' pump more ticks of this timer.
                               t.Stop()
                               ' On failure the form is closed so that the blocked ShowDialog
                               ' returns and the test can reach Dispose, where err is rethrown;
                               ' without the Close, the test would wait on a modal form that
                               ' nothing closes.
                               Try : act(f) : Catch ex As Exception : err = ex : f.Close() : End Try
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' xUnit creates and disposes a new instance for each test. Closing the MDI window also closes
    ''' its child screens, and the rethrow comes after that, so the windows are gone even when a
    ''' test fails.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Fm.frm_01_mdi.Close()
        If err IsNot Nothing Then Throw err
    End Sub

    ' One row saved and read back through its adapter, as the table editors save it.
    Private Sub sub_row(tbl As DataTable, adpt As Object, str_col As String, val As Object)
        ' adpt is late-bound, so any typed table adapter with Update and Fill works here. The Fill
        ' after the Update reloads the table, so the saved row carries the id the database gave
        ' it, and sub_data reads that id from Rows(0) right after.
        Dim row = tbl.NewRow() : row(str_col) = val : tbl.Rows.Add(row)
        adpt.Update(tbl) : adpt.Fill(tbl)
    End Sub

    ' A profile, VAT rates 20 and 0, a term, a customer with an address and two delivered orders
    ' of 100 and 50 with their lines; then the main window with the start screen.
    Private Sub sub_data(Optional dec_totals() As Decimal = Nothing)
        ' Only some tables are filled here: the order lines below read the first row of tbl_cat
        ' and tbl_lng, which this method does not fill. Those rows' names later appear in the
        ' grids as TRANSLATION and ENGLISH.
        TestSupport.OpenData()
        Dim st = Bralenix.My.MySettings.Default
        sub_row(m_bnd.ds.tbl_prs, m_bnd.adpt_prs, "prs_profil", "Main")
        sub_row(m_bnd.ds.tbl_vat, m_bnd.adpt_vat, "vat", 20)
        sub_row(m_bnd.ds.tbl_terms, m_bnd.adpt_terms, "terms_en", "30 days")
        sub_row(m_bnd.ds.tbl_cur, m_bnd.adpt_cur, "cur", "USD")
        ' The settings point at the rows just saved: the profile, the rate 20 picked by value
        ' rather than by position, and the term. This is why invoices later carry inv_vat 20 and
        ' inv_terms "30 days".
        st.st_prs = m_bnd.ds.tbl_prs.Rows(0)("id_prs")
        st.st_vat = m_bnd.ds.tbl_vat.Select("vat = 20")(0)("id_vat")
        st.st_term = m_bnd.ds.tbl_terms.Rows(0)("id_terms")
        ' The default currency is EUR, matching ord_curr on the orders; the USD row saved above is
        ' the currency that the frm_cur dialog picks in a later test.
        st.st_currency = "EUR"
        Dim row_cust = m_bnd.ds.tbl_cust.NewRow()
        row_cust("cust_name") = "Acme" : row_cust("cust_reg") = "y"
        m_bnd.ds.tbl_cust.Rows.Add(row_cust)
        ' The customer is saved before the address so that it has its id_cust, which is then read
        ' from the reloaded row.
        m_records.sub_cust_updt()
        Dim int_cust As Integer = m_bnd.ds.tbl_cust.Rows(0)("id_cust")
        Dim row_addr = m_bnd.ds.tbl_addr.NewRow()
        row_addr("id_cust") = int_cust : row_addr("id_supp") = 0 : row_addr("addr_1") = "1 Main St" : row_addr("addr_city") = "Town"
        m_bnd.ds.tbl_addr.Rows.Add(row_addr)
        ' A second save stores the address, so the orders below can take its id_addr from
        ' tbl_addr.
        m_records.sub_cust_updt()
        ' With no totals passed, the default gives two orders of 100 and 50. Any array passed
        ' replaces it: {100D} gives a single order and {100D, 50D, 30D} gives three.
        For Each dec_total In If(dec_totals, {100D, 50D})
            Dim row_ord = m_bnd.ds.tbl_ord.NewRow()
            row_ord("id_cust") = int_cust : row_ord("id_addr") = m_bnd.ds.tbl_addr.Rows(0)("id_addr") : row_ord("id_faddr") = 0
            ' The number and project come from the total: 100D gives "O-100" and "P100", which the
            ' assertions later search by.
            row_ord("ord_nb") = "O-" & dec_total : row_ord("ord_project") = "P" & dec_total
            row_ord("ord_date") = Today.ToShortDateString : row_ord("ord_year") = CStr(Year(Today))
            row_ord("ord_total") = dec_total : row_ord("ord_costs") = 0 : row_ord("ord_curr") = "EUR"
            m_bnd.ds.tbl_ord.Rows.Add(row_ord)
        Next
        ' The orders are saved once here so that each has its id_ord before the lines below refer
        ' to it.
        m_records.sub_ord_updt()
        For Each row_ord As DataRow In m_bnd.ds.tbl_ord.Rows
            Dim row_dtl = m_bnd.ds.tbl_dtl.NewRow()
            row_dtl("id_cat") = m_bnd.ds.tbl_cat.Rows(0)("id_cat") : row_dtl("id_lng_s") = m_bnd.ds.tbl_lng.Rows(0)("id_lng") : row_dtl("id_lng_t") = m_bnd.ds.tbl_lng.Rows(0)("id_lng")
            ' Gives one line per order, with quantity 1 and a rate equal to the order total, so
            ' the line total matches the order. For example, the 100 order gets one line of 100,
            ' which is what the detail grids show.
            row_dtl("id_ord") = row_ord("id_ord") : row_dtl("dtl_qty") = 1 : row_dtl("dtl_rate") = row_ord("ord_total") : row_dtl("dtl_total") = row_ord("ord_total")
            m_bnd.ds.tbl_dtl.Rows.Add(row_dtl)
            ' Delivered: a done date and the flag "d".
            row_ord("ord_done_date") = Today.ToShortDateString : row_ord("ord_flt") = "d"
        Next
        ' A second save writes the lines and the done date and "d" flag set on each order in the
        ' loop.
        m_records.sub_ord_updt()
        ' The reports used by later tests, rpt_inv.rdlc and rpt_inv_lst.rdlc, are looked up in the
        ' Rpts folder beside the test binaries.
        gstr_path_rpts = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rpts") ' as frm_start_open sets it
        gstr_pass_1 = "lng"
        Fm.frm_01_mdi.Show()
        ' Lets the main window and its start screen finish showing before any button is clicked.
        Application.DoEvents()
    End Sub

    ' Start screen › Invoicing, tick the orders, then Separate or Global, then Validate.
    Private Sub sub_invoicing(str_bt As String, int_validate As Integer, Optional str_date As String = "", Optional int_rows As Integer = Integer.MaxValue, Optional bt_from As Button = Nothing, Optional int_term As Integer = 0, Optional str_nb As String = "")
        ' Both handlers are registered before the final click opens frm_invoicing, because that
        ' click blocks until the modal forms close.
        OnShown("frm_invoicing", Sub(f)
                                     Dim frm As frm_invoicing = f
                                     ' Ticks the check column of the first int_rows rows. The
                                     ' default Integer.MaxValue ticks every order listed, while 1
                                     ' or 2 leaves the rest for a later run of this method.
                                     For Each row As DataGridViewRow In frm.dgv_list.Rows.Cast(Of DataGridViewRow).Take(int_rows) : row.Cells("dgv_col_1").Value = True : Next
                                     ' Controls.Find searches nested containers, so the button is
                                     ' found by name wherever it sits; an unknown name throws, and
                                     ' the error ends up in err.
                                     CType(frm.Controls.Find(str_bt, True)(0), Button).PerformClick()
                                     frm.Close()
                                 End Sub)
        ' Separate: one Validate per order, the form proposing the next order after each.
        OnShown("frm_invoices_add", Sub(f)
                                        ' With Separate, int_validate is the number of proposals
                                        ' to validate: sub_invoicing("bt_separate", 2) creates
                                        ' INV-yy-001 and then INV-yy-002. Global is called with 1,
                                        ' as all the ticked orders go on one invoice.
                                        For i = 1 To int_validate
                                            ' The date and the typed number apply only to the
                                            ' first proposal, while the term is set again before
                                            ' each Validate.
                                            If i = 1 AndAlso str_date <> "" Then CType(f, frm_invoices_add).txt_date.Text = str_date
                                            If i = 1 AndAlso str_nb <> "" Then CType(f, frm_invoices_add).txt_1.Text = str_nb ' typed over the proposal
                                            If int_term > 0 Then CType(f, frm_invoices_add).lst_term.SelectedValue = int_term ' a term picked
                                            CType(f, frm_invoices_add).bt_validate_Click(Nothing, Nothing)
                                        Next
                                    End Sub)
        ' bt_from lets the same flow start from another screen's button, such as
        ' frm_invoices.bt_add or frm_orders.bt_cmd_8; without it, the start screen's bt_cmd_8 is
        ' clicked.
        CType(If(bt_from, Fm.frm_start.bt_cmd_8), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub Delivered_orders_are_invoiced_one_per_order()
        sub_data()
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_separate", 2)
        ' The two digits of the current year, which sit in the middle of each invoice number:
        ' INV-yy-001.
        Dim str_y As String = Format(Today, "yy")
        Assert.Equal({"A new record was added successfully under No.: INV-" & str_y & "-001", "A new record was added successfully under No.: INV-" & str_y & "-002"}, TestSupport.Shown)
        ' Each invoice's total is its order's pre-tax amount, inv_vat is the rate 20 taken from
        ' the settings, and the numbers rise by one with each Validate.
        Assert.Equal({"100|20|INV-" & str_y & "-001", "50|20|INV-" & str_y & "-002"}, m_bnd.adpt_inv.GetData().Select(Function(r) r.inv_total & "|" & r.inv_vat & "|" & r.inv_nb).ToArray())
        ' Each order and its line carry their invoice; nothing is left to invoice.
        Assert.Equal({"1|INV-" & str_y & "-001|d", "2|INV-" & str_y & "-002|d"}, m_bnd.adpt_ord.GetData().Select(Function(r) r.id_inv & "|" & r.ord_inv_bn & "|" & r.ord_flt).ToArray())
        Assert.Equal({1, 2}, m_bnd.adpt_dtl.GetData().Select(Function(r) r.id_inv).ToArray())
        ' tbl_ord_inv, the list of orders still to invoice, is empty once both orders are
        ' invoiced.
        Assert.Empty(m_bnd.ds_list.tbl_ord_inv)
    End Sub

    ' Orders › Modify of an invoiced order: its one message, and the form closes (Mono's Close validated the
    ' number box, still its designer text, and a second message said its last 3 characters must be numbers).
    <Fact>
    Public Sub Modify_of_an_invoiced_order_gives_its_one_message()
        sub_data()
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_separate", 2)
        ' bt_cmd_2 opens the Orders screen on an order that is already invoiced.
        Fm.frm_start.bt_cmd_2.PerformClick() : Application.DoEvents()
        ' AnswerDialogs is called again, so Shown holds only what Modify brings up and not the two
        ' messages from invoicing.
        TestSupport.AnswerDialogs()
        Fm.frm_orders.bt_modify.PerformClick() : Application.DoEvents()
        Assert.Equal({"MODIFICATION IS IMPOSSIBLE!" & vbLf & vbLf & "The order has already been invoiced under No. " & Fm.frm_orders.txt_invoice_nb.Text}, TestSupport.Shown)
    End Sub

    ' Invoices › Delete: the Orders screen shows its order with no invoice (it still showed the invoice's number).
    <Fact>
    Public Sub After_Invoices_Delete_the_orders_screen_shows_its_order_with_no_invoice()
        sub_data({100D})
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_separate", 1)
        ' bt_cmd_4 opens the Invoices screen, and the Yes answer confirms the deletion asked
        ' below.
        Fm.frm_start.bt_cmd_4.PerformClick() : Application.DoEvents()
        TestSupport.AnswerDialogs(DialogResult.Yes)
        Fm.frm_invoices.bt_delete.PerformClick()
        ' The invoices screen's bt_cmd_2 opens Orders, which must read its order again: the number
        ' box is empty and the hidden id is 0.
        Fm.frm_invoices.bt_cmd_2.PerformClick() : Application.DoEvents()
        Assert.Equal({"O-100", "", "0"}, {Fm.frm_orders.txt_1.Text, Fm.frm_orders.txt_invoice_nb.Text, Fm.frm_orders.h_lbl_id_inv.Text})
    End Sub

    ' Invoicing › Global: Lists › Orders counts its orders as invoiced (its Invoiced view left them out).
    <Fact>
    Public Sub After_a_global_invoice_the_orders_list_counts_its_orders_invoiced()
        sub_data()
        TestSupport.AnswerDialogs()
        ' Global is used with every order ticked, so both orders go on one invoice.
        sub_invoicing("bt_global", 1)
        Dim str_seen As String = ""
        OnShown("lst_orders", Sub(f)
                                  Dim lst As lst_orders = f
                                  ' The view on rb_list_4 must count both orders: 2 orders and 100
                                  ' + 50 = 150.00 before tax.
                                  lst.rb_list_4.PerformClick()
                                  str_seen = lst.lbl_counter.Text & " " & lst.lbl_total_txt.Text
                                  lst.Close()
                              End Sub)
        Fm.frm_01_mdi.AppMenu_ord.PerformClick()
        Assert.Equal("2 150.00", str_seen)
    End Sub

    <Fact>
    Public Sub A_global_invoice_is_browsed_and_modified_with_totals_at_its_vat_rate()
        sub_data()
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_global", 1)
        Fm.frm_start.bt_cmd_4.PerformClick()
        Application.DoEvents()
        Dim frm As frm_invoices = Fm.frm_invoices
        Dim str_nb As String = "INV-" & Format(Today, "yy") & "-001"
        ' The list and the number box show the same number; the totals are 150.00 before tax, 20%
        ' of it as 30.00, and 180.00 with tax.
        Assert.Equal({str_nb, str_nb, "150.00", "30.00", "180.00"}, {frm.lst_listing.Text, frm.txt_1.Text, frm.txt_totalht.Text, frm.txt_vat.Text, frm.txt_totalttc.Text})
        ' Both orders are listed on the one global invoice; they are sorted here because their
        ' order in the list is not checked.
        Assert.Equal({"O-100", "O-50"}, frm.lbx_order_nb.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("ord_nb"))).OrderBy(Function(x) x).ToArray())

        ' Modify: a deposit, the exempt rate 0, then 1.5 USD to the euro through frm_cur.
        OnShown("frm_invoices_mdf", Sub(f)
                                        Dim mdf As frm_invoices_mdf = f
                                        mdf.txt_deposit.Text = "10"
                                        mdf.lst_vat.Text = "0"
                                        ' With rate 0 and a deposit of 10, VAT is 0.00 and the
                                        ' total is 150 + 0 − 10 = 140.00.
                                        Assert.Equal({"0.00", "140.00"}, {mdf.txt_vat.Text, mdf.txt_totalttc.Text})
                                        mdf.bt_cur.PerformClick()
                                        mdf.bt_validate.PerformClick()
                                    End Sub)
        OnShown("frm_cur", Sub(f)
                               Dim cur As frm_cur = f
                               cur.lst_cur.Text = "USD" : cur.txt_rate.Text = "1.5"
                               cur.bt_ok.PerformClick()
                               ' 225.00 is 150 × 1.5, the pre-tax total converted at the new rate.
                               Assert.Equal("225.00", cur.lbl_txt_ttl_new.Text)
                               cur.bt_validate.PerformClick()
                           End Sub)
        frm.bt_modify.PerformClick()
        Dim row = m_bnd.adpt_inv.GetData()(0)
        ' Stored values: rate 0, deposit 10, USD at 1.5, and the term text taken from the
        ' settings.
        Assert.Equal({"0", "10", "USD", "1.5", "30 days"}, {CStr(row.inv_vat), CStr(row.inv_deposit), row.inv_cur_issued, CStr(row.inv_rate), row.inv_terms})
        ' After Modify the screen shows 140.00 and its converted amount, 140 × 1.5 = 210.00.
        Assert.Equal({"0.00", "140.00", "210.00"}, {frm.txt_vat.Text, frm.txt_totalttc.Text, frm.txt_totalttc_cur.Text})
        ' The first message, the one from invoicing, is the only one allowed.
        Assert.Empty(TestSupport.Shown.Skip(1))
    End Sub

    <Fact>
    Public Sub The_invoices_screen_opens_with_no_invoice_yet()
        sub_data()
        TestSupport.AnswerDialogs()
        gstr_pass_1 = "lng" ' (no registration reminder if it falls back to the start screen)
        Fm.frm_start.bt_cmd_4.PerformClick()
        Application.DoEvents()
        ' Even with no invoice yet, the invoices screen must become the active child and show no
        ' message.
        Assert.Same(Fm.frm_invoices, Fm.frm_01_mdi.ActiveMdiChild)
        Assert.Empty(TestSupport.Shown)
    End Sub

    ' Two orders invoiced one per order, then Start screen › Invoices.
    Private Function TwoInvoicesOnScreen() As frm_invoices
        sub_data()
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_separate", 2)
        Fm.frm_start.bt_cmd_4.PerformClick()
        Application.DoEvents()
        ' The screen opens on the later invoice, INV-yy-002; setting lst_listing's SelectedIndex
        ' to 1 moves it to INV-yy-001, which the tests using this helper rely on.
        Return Fm.frm_invoices
    End Function

    <Fact>
    Public Sub Invoices_modified_one_after_another_each_keep_their_own_values()
        Dim frm As frm_invoices = TwoInvoicesOnScreen()
        Dim str_y As String = Format(Today, "yy")
        Dim lst_nb As New List(Of String)
        ' The screen starts on -002, so "Second" goes to that invoice and, after the move to index
        ' 1, "First" goes to -001. lst_nb records which number each Modify form showed.
        For Each str_obj In {"Second", "First"}
            OnShown("frm_invoices_mdf", Sub(f)
                                            Dim mdf As frm_invoices_mdf = f
                                            lst_nb.Add(mdf.txt_1.Text)
                                            mdf.txt_object.Text = str_obj
                                            mdf.lst_vat.Text = "0"
                                            mdf.bt_validate.PerformClick()
                                        End Sub)
            frm.bt_modify.PerformClick()
            ' Moving the selection after each Modify makes the next Modify open on the other
            ' invoice.
            frm.lst_listing.SelectedIndex = 1
        Next
        Assert.Equal({"INV-" & str_y & "-002", "INV-" & str_y & "-001"}, lst_nb)
        ' Each invoice keeps its own subject and the rate 0, and the term is kept.
        Assert.Equal({"INV-" & str_y & "-001|First|0|30 days", "INV-" & str_y & "-002|Second|0|30 days"}, m_bnd.adpt_inv.GetData().Select(Function(r) r.inv_nb & "|" & r.inv_object & "|" & r.inv_vat & "|" & r.inv_terms).ToArray())
        ' Only the two messages from invoicing are allowed.
        Assert.Empty(TestSupport.Shown.Skip(2))
    End Sub

    <Fact>
    Public Sub An_invoice_is_settled_printed_previewed_and_a_paid_one_is_kept_from_deletion()
        Dim frm As frm_invoices = TwoInvoicesOnScreen()
        Dim str_y As String = Format(Today, "yy")
        Assert.Equal("INV-" & str_y & "-002", frm.txt_1.Text)

        ' Settled (context menu): today's date and the flag "y".
        frm.cntm_frm.Items("cntm_frm_paid").PerformClick()
        ' Invoice 2 is the one shown on the screen; a fresh GetData reads it back from the
        ' database.
        Dim row = m_bnd.adpt_inv.GetData().FindByid_inv(2)
        Assert.Equal({Today.ToShortDateString, "y"}, {row.inv_paid, row.inv_flt})
        Assert.Equal(Today.ToShortDateString, frm.txt_paid.Text)

        ' A paid invoice is not deleted: the program's message 325.
        TestSupport.AnswerDialogs()
        ' Exactly one message, the refusal, is shown, and both invoices remain.
        frm.bt_delete.PerformClick()
        Assert.Equal(1, TestSupport.Shown.Count)
        Assert.Equal(2, m_bnd.adpt_inv.GetData().Count)

        ' Print and preview the other one, look at its customer, then delete it.
        frm.lst_listing.SelectedIndex = 1
        ' Index 1 selects INV-yy-001, the unpaid invoice.
        Assert.Equal("INV-" & str_y & "-001", frm.txt_1.Text)
        ' Printed runs the click and returns the text TestSupport recorded: the report file and
        ' the row count of each data source. vbCr is dropped so the match holds with either line
        ' ending.
        Assert.Contains("Report rpt_inv.rdlc" & vbLf & "tbl_inv_frm: 1 rows" & vbLf & "tbl_dtl_rpt_inv: 1 rows" & vbLf & "tbl_prs: 1 rows", TestSupport.Printed(AddressOf frm.bt_print.PerformClick).Replace(vbCr, ""))
        Dim str_preview As String = ""
        OnShown("frm_rpt", Sub(f)
                               Dim lr = CType(f, frm_rpt).rpv.LocalReport
                               ' Takes the report's file name from ReportPath, turning \ into / so
                               ' either separator works, followed by each data source with its row
                               ' count.
                               str_preview = lr.ReportPath.Replace("\", "/").Split("/"c).Last() & ": " & String.Join(", ", lr.DataSources.Select(Function(d) d.Name & " " & CType(d.Value, DataView).Count))
                               f.Close()
                           End Sub)
        frm.bt_view.PerformClick()
        Assert.StartsWith("rpt_inv.rdlc: tbl_inv_frm 1, tbl_dtl_rpt_inv 1, tbl_prs 1", str_preview)
        Dim str_cust As String = ""
        OnShown("frm_customers_cst", Sub(f)
                                         str_cust = CType(f, frm_customers_cst).txt_1.Text
                                         f.Close()
                                     End Sub)
        ' bt_info opens the card of the invoice's customer.
        frm.bt_info.PerformClick()
        Assert.Equal("Acme", str_cust)
        TestSupport.AnswerDialogs(DialogResult.Yes)
        ' Yes confirms the deletion: invoice 1 is deleted and invoice 2 remains.
        frm.bt_delete.PerformClick()
        Assert.Equal({2}, m_bnd.adpt_inv.GetData().Select(Function(r) r.id_inv).ToArray())
        Dim row_ord = m_bnd.adpt_ord.GetData().First(Function(r) r.ord_nb = "O-100")
        ' Its order is released: id_inv is 0, it has no number, and it is back in tbl_ord_inv.
        Assert.Equal({"0", ""}, {CStr(row_ord.id_inv), row_ord.ord_inv_bn})
        Assert.Equal({"O-100"}, m_bnd.ds_list.tbl_ord_inv.Select(Function(r) r.ord_nb)) ' to invoice again
    End Sub

    <Fact>
    Public Sub The_invoice_list_filters_paid_unpaid_overdue_and_a_customer_prints_and_opens_the_card()
        sub_data()
        TestSupport.AnswerDialogs()
        ' Both invoices are dated 40 days back, which is more than the 30 days of the default
        ' term.
        sub_invoicing("bt_separate", 2, Today.AddDays(-40).ToShortDateString)
        ' The list table is filled again after invoicing, so it holds the two new invoices.
        m_bnd.adpt_inv_lst.Fill(m_bnd.ds_list.tbl_inv_lst)
        Dim str_y As String = Format(Today, "yy")

        ' Lists › Invoices: all, unpaid, over 30 days, a customer; print the list; open the card.
        Dim lst_rows As New List(Of String)
        OnShown("lst_invoices", Sub(f)
                                    Dim lst As lst_invoices = f
                                    ' Each radio button records its count and total with tax. "2
                                    ' 180.00" is both invoices (120 + 60), and "1 120.00" is only
                                    ' the invoice of the 100 order, 100 plus 20.
                                    For Each rb In {lst.rb_list_1, lst.rb_list_2, lst.rb_list_3, lst.rb_list_4}
                                        rb.PerformClick()
                                        lst_rows.Add(lst.lbl_counter.Text & " " & lst.lbl_totalttc_txt.Text)
                                    Next
                                    ' Picking index 0 of lst_selection keeps both invoices, as
                                    ' they belong to the only customer.
                                    lst.lst_selection.SelectedIndex = 0
                                    lst_rows.Add(lst.lbl_counter.Text)
                                    ' This print happens inside the Printed call made below, so
                                    ' its output lands in str_out.
                                    lst.bt_print.PerformClick()
                                    Application.DoEvents()
                                    ' Registered inside the handler, before bt_view opens the
                                    ' preview modally.
                                    OnShown("frm_rpt_lst", Sub(r)
                                                               lst_rows.Add(CType(r, frm_rpt_lst).rpv.LocalReport.DataSources(0).Name)
                                                               r.Close()
                                                           End Sub)
                                    lst.bt_view.PerformClick()
                                    ' CurrentCell is put on row 0 so the double-click handler,
                                    ' which is not public and is invoked by reflection, opens that
                                    ' row's invoice card; the next handler records the card's
                                    ' number.
                                    lst.dgv_list.CurrentCell = lst.dgv_list.Rows(0).Cells("dgv_list_col_3")
                                    lst.GetType().GetMethod("dgv_list_DoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lst, {Nothing, Nothing})
                                    lst.Close()
                                End Sub)
        OnShown("frm_invoices_cst", Sub(f)
                                        lst_rows.Add(CType(f, frm_invoices_cst).txt_1.Text)
                                        f.Close()
                                    End Sub)
        ' AppMenu_inv opens the list modally; wrapping this click in Printed captures the print
        ' made from inside it.
        Dim str_out As String = TestSupport.Printed(AddressOf Fm.frm_01_mdi.AppMenu_inv.PerformClick)
        Assert.Equal({"2 180.00", "0 0.00", "2 180.00", "1 120.00", "2", "tbl_inv_lst", "INV-" & str_y & "-001"}, lst_rows)
        Assert.Contains("Report rpt_inv_lst.rdlc", str_out)
        ' Two messages about remaining printings, counting down from 20 to 19.
        Assert.Equal({"Remaining printings: 20", "Remaining printings: 19"}, TestSupport.Shown.Where(Function(m) m.StartsWith("Remaining")))

        Assert.DoesNotContain(TestSupport.Shown, Function(m) m.StartsWith("Error"))
    End Sub

    <Fact>
    Public Sub Invoices_are_settled_in_bulk_from_the_menu()
        sub_data()
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_separate", 2)
        ' Lists › Settlements › Invoices: tick the first unpaid invoice (Mono's click toggles and
        ' commits the box in its content click), enter a date on the second.
        Dim str_date As String = Today.AddDays(-3).ToShortDateString
        OnShown("lst_invoices", Sub(f)
                                    Dim lst As lst_invoices = f
                                    ' Both invoices are unpaid and listed, and the form has a
                                    ' single tab page.
                                    Assert.Equal({2, 1}, {lst.dgv_list_2.Rows.Count, lst.tbc_1.TabPages.Count})
                                    lst.dgv_list_2.CurrentCell = lst.dgv_list_2.Rows(0).Cells("dgv_list_2_col_1")
                                    ' OnCellContentClick is protected on DataGridView, so it is
                                    ' invoked by reflection for column 0 of row 0; the tick fills
                                    ' today's date into col_2.
                                    GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lst.dgv_list_2, {New DataGridViewCellEventArgs(0, 0)})
                                    Assert.Equal(Today.ToShortDateString, lst.dgv_list_2.Rows(0).Cells("dgv_list_2_col_2").Value)
                                    lst.dgv_list_2.Rows(1).Cells("dgv_list_2_col_2").Value = str_date
                                    lst.bt_validate.PerformClick()
                                    lst.bt_close_Click(Nothing, Nothing)
                                End Sub)
        Fm.frm_01_mdi.AppMenu_settl_inv.PerformClick()
        ' Ordered by id: invoice 1 is paid today through the tick, invoice 2 on the typed date,
        ' and both are flagged "y".
        Assert.Equal({Today.ToShortDateString & "|y", str_date & "|y"}, m_bnd.adpt_inv.GetData().OrderBy(Function(r) r.id_inv).Select(Function(r) r.inv_paid & "|" & r.inv_flt).ToArray())
        Assert.Empty(TestSupport.Shown.Skip(2))
    End Sub

    <Fact>
    Public Sub Two_invoices_of_other_customers_and_accounts_show_their_own_on_the_screen_and_in_Modify()
        sub_data()
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_separate", 2)
        ' Two accounts are saved with ids 1 and 2 given explicitly, so the invoices below can
        ' point to them.
        m_bnd.ds.tbl_acc.Rows.Add(1, "MAIN") : m_bnd.ds.tbl_acc.Rows.Add(2, "SECOND")
        m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
        Dim row_cust = m_bnd.ds.tbl_cust.NewRow()
        row_cust("cust_name") = "Beta" : row_cust("cust_reg") = "y"
        m_bnd.ds.tbl_cust.Rows.Add(row_cust)
        m_records.sub_cust_updt()
        ' The second invoice is Beta's, on the account SECOND; the first Acme's, on MAIN.
        Dim int_acc() As Integer = {1, 2}
        ' The invoices are changed through a table taken from GetData and saved with its adapter,
        ' followed by sub_inv_updt.
        Dim tbl_inv = m_bnd.adpt_inv.GetData()
        tbl_inv(0).id_acc = int_acc(0)
        ' Beta's id is looked up by name, as it was given by the database.
        tbl_inv(1).id_acc = int_acc(1) : tbl_inv(1).id_cust = m_bnd.ds.tbl_cust.Select("cust_name = 'Beta'")(0)("id_cust")
        m_bnd.adpt_inv.Update(tbl_inv)
        m_records.sub_inv_updt()
        Fm.frm_start.bt_cmd_4.PerformClick()
        Application.DoEvents()
        Dim frm As frm_invoices = Fm.frm_invoices
        Dim lst_seen As New List(Of String)
        For i = 0 To 1
            ' Each pass records what the screen shows (customer, account, and the first line's
            ' category and source language), then what Modify shows, then moves to index 1.
            Dim dgv_row = frm.dgv_detail.Rows(0)
            lst_seen.Add(frm.txt_client.Text & "|" & frm.lbl_account_txt.Text & "|" & dgv_row.Cells("col_cat_lst").Value & "|" & dgv_row.Cells("col_lng_s_lst").Value)
            OnShown("frm_invoices_mdf", Sub(f)
                                            Dim mdf As frm_invoices_mdf = f
                                            lst_seen.Add(mdf.txt_client.Text & "|" & mdf.lst_acount.Text & "|" & mdf.dgv_detail.Rows(0).Cells("col_cat_lst").Value)
                                            mdf.bt_validate.PerformClick()
                                        End Sub)
            frm.bt_modify.PerformClick()
            frm.lst_listing.SelectedIndex = 1
        Next
        ' The screen starts on the second invoice (Beta, SECOND) and then moves to the first
        ' (Acme, MAIN), and Modify shows the same values as the screen.
        Assert.Equal({"Beta|SECOND|TRANSLATION|ENGLISH", "Beta|SECOND|TRANSLATION", "Acme|MAIN|TRANSLATION|ENGLISH", "Acme|MAIN|TRANSLATION"}, lst_seen)
        ' Validate in Modify leaves each invoice on the account it had.
        Assert.Equal(int_acc, m_bnd.adpt_inv.GetData().Select(Function(r) r.id_acc).ToArray())
    End Sub

    <Fact>
    Public Sub An_invoice_added_from_the_invoices_screen_keeps_the_term_picked_and_the_year_list()
        sub_data()
        ' A second term is added, and its id is read back by its text.
        sub_row(m_bnd.ds.tbl_terms, m_bnd.adpt_terms, "terms_en", "60 days")
        Dim int_term As Integer = m_bnd.ds.tbl_terms.Select("terms_en = '60 days'")(0)("id_terms")
        TestSupport.AnswerDialogs()
        ' The invoices screen is opened first, still empty, so invoicing starts from its bt_add.
        Fm.frm_start.bt_cmd_4.PerformClick()
        Application.DoEvents()
        ' Only the first order is ticked, and the "60 days" term is picked.
        sub_invoicing("bt_separate", 1, , 1, Fm.frm_invoices.bt_add, int_term)
        Assert.Equal({int_term}, m_bnd.adpt_inv.GetData().Select(Function(r) r.id_terms).ToArray())
        ' Once an invoice exists, the year list is shown.
        Assert.True(Fm.frm_invoices.lst_year.Visible)
    End Sub

    <Fact>
    Public Sub A_global_invoice_shows_its_lines_after_browsing_once_the_orders_screen_is_closed()
        ' Three orders are created: 100, 50 and 30.
        sub_data({100D, 50D, 30D})
        TestSupport.AnswerDialogs()
        Fm.frm_start.bt_cmd_2.PerformClick()
        Application.DoEvents()
        ' From the Orders screen's button: Global of the first two rows (100 and 50), then
        ' Separate of the order that is left.
        sub_invoicing("bt_global", 1, , 2, Fm.frm_orders.bt_cmd_8)
        sub_invoicing("bt_separate", 1, , , Fm.frm_orders.bt_cmd_8)
        ' The Orders screen's bt_cmd_4 opens the invoices screen.
        Fm.frm_orders.bt_cmd_4.PerformClick()
        Application.DoEvents()
        Dim frm As frm_invoices = Fm.frm_invoices
        frm.lst_listing.SelectedIndex = 1 ' the global invoice, after the other
        ' The global invoice's grid holds the lines of 100 and 50, each with its category.
        Assert.Equal({"100|TRANSLATION", "50|TRANSLATION"}, frm.dgv_detail.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("col_total").Value) & "|" & CStr(r.Cells("col_cat_lst").Value)).ToArray())
    End Sub

    <Fact>
    Public Sub A_paid_date_refused_in_Modify_leaves_the_invoice_unpaid()
        Dim frm As frm_invoices = TwoInvoicesOnScreen()
        OnShown("frm_invoices_mdf", Sub(f)
                                        Dim mdf As frm_invoices_mdf = f
                                        ' The text is no real date whichever way its day and month
                                        ' are read. txt_paid_Leave is not public and is invoked to
                                        ' run the check that leaving the box would run.
                                        mdf.txt_paid.Text = "31/02/2026"
                                        mdf.GetType().GetMethod("txt_paid_Leave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(mdf, {Nothing, Nothing})
                                        mdf.bt_validate.PerformClick()
                                    End Sub)
        frm.bt_modify.PerformClick()
        Assert.Contains("Invalid format!", TestSupport.Shown)
        ' Both invoices keep an empty paid date and the flag "n".
        Assert.Equal({"|n", "|n"}, m_bnd.adpt_inv.GetData().Select(Function(r) r.inv_paid & "|" & r.inv_flt).ToArray())
    End Sub

    <Fact>
    Public Sub The_currency_button_is_offered_on_an_unpaid_invoice_modified_after_a_paid_one()
        Dim frm As frm_invoices = TwoInvoicesOnScreen()
        ' The invoice shown, number 2, is marked as paid.
        frm.cntm_frm.Items("cntm_frm_paid").PerformClick()
        Dim lst_cur As New List(Of Boolean)
        ' The first pass modifies the paid invoice 2, the second the unpaid invoice 1.
        For i = 0 To 1
            OnShown("frm_invoices_mdf", Sub(f)
                                            lst_cur.Add(CType(f, frm_invoices_mdf).bt_cur.Visible)
                                            CType(f, frm_invoices_mdf).bt_validate.PerformClick()
                                        End Sub)
            frm.bt_modify.PerformClick()
            frm.lst_listing.SelectedIndex = 1
        Next
        ' The currency button is hidden for the paid invoice and shown for the unpaid one.
        Assert.Equal({False, True}, lst_cur)
    End Sub

    <Fact>
    Public Sub After_a_card_from_the_list_the_invoices_screen_and_Modify_keep_the_invoice_selected_and_its_account()
        Dim frm = frm_two_accounts() ' the card's invoice on MAIN, the one selected on SECOND
        OnShown("lst_invoices", Sub(f)
                                    Dim lst As lst_invoices = f
                                    lst.dgv_list.CurrentCell = lst.dgv_list.Rows(0).Cells("dgv_list_col_3")
                                    lst.GetType().GetMethod("dgv_list_DoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lst, {Nothing, Nothing})
                                    lst.Close()
                                End Sub)
        OnShown("frm_invoices_cst", Sub(f) f.Close())
        ' bt_liste opens the invoice list, and the card opened from it is closed at once.
        frm.bt_liste.PerformClick()
        ' Invoice 2 is still selected: 50 + 20% = 60.00, on the account SECOND.
        Assert.Equal({"INV-" & Format(Today, "yy") & "-002", "2", "60.00", "SECOND"}, {frm.txt_1.Text, frm.h_lbl_id.Text, frm.txt_totalttc.Text, frm.lbl_account_txt.Text})
        Dim str_mdf = str_mdf_acc(frm)
        Assert.Equal({"SECOND", "SECOND"}, {frm.lbl_account_txt.Text, str_mdf})
        ' The stored accounts are unchanged.
        Assert.Equal({1, 2}, m_bnd.adpt_inv.GetData().Select(Function(r) r.id_acc).ToArray())
    End Sub

    ' The bank accounts editor opened over the invoices screen, Modify, a row added (first by name) and
    ' Validate, then closed: the invoice's Modify keeps its own account and stores it.
    <Fact>
    Public Sub The_bank_accounts_editor_used_and_closed_leaves_Modify_on_the_invoice_s_own_account()
        Dim frm = frm_two_accounts()
        OnShown("frm_tbl_acc", Sub(f)
                                   Dim acc As frm_tbl_acc = f
                                   ' Modify, then Add; DoEvents lets the new row take the current
                                   ' cell.
                                   acc.bt_modify.PerformClick() : acc.bt_add.PerformClick() : Application.DoEvents()
                                   acc.dgv_list.BeginEdit(True) : acc.dgv_list.EditingControl.Text = "AAA" : Application.DoEvents()
                                   ' Selecting Validate moves the focus off the grid, so the typed
                                   ' cell is committed before the click.
                                   acc.bt_validate.Select() : Application.DoEvents()
                                   acc.bt_validate.PerformClick() : Application.DoEvents()
                                   acc.bt_close.PerformClick()
                               End Sub)
        ' The editor is opened modally through sub_open_modal, and the handler above drives it.
        m_functions.sub_open_modal(Fm.frm_tbl_acc)
        Dim str_mdf = str_mdf_acc(frm)
        ' A fresh table is filled from the database, so the check reads what was saved; the new
        ' row gets id 3, after 1 and 2.
        Dim tbl_acc As New ds_frm.tbl_accDataTable
        m_bnd.adpt_acc.Fill(tbl_acc)
        ' AAA is stored, and both the screen and Modify still show SECOND.
        Assert.Equal({"AAA", "SECOND", "SECOND"}, {CStr(tbl_acc.Select("id_acc = 3")(0)("acc_name")), frm.lbl_account_txt.Text, str_mdf})
        Assert.Equal({1, 2}, m_bnd.adpt_inv.GetData().Select(Function(r) r.id_acc).ToArray())
    End Sub

    ' Two invoices, the first on the account MAIN, the second (selected on the invoices screen) on SECOND.
    Private Function frm_two_accounts() As frm_invoices
        sub_data()
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_separate", 2)
        ' The ids are given explicitly so the invoices below can point to them: invoice 1 to MAIN,
        ' invoice 2 to SECOND.
        m_bnd.ds.tbl_acc.Rows.Add(1, "MAIN") : m_bnd.ds.tbl_acc.Rows.Add(2, "SECOND")
        m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
        Dim tbl_inv = m_bnd.adpt_inv.GetData()
        tbl_inv(0).id_acc = 1 : tbl_inv(1).id_acc = 2
        m_bnd.adpt_inv.Update(tbl_inv)
        m_records.sub_inv_updt()
        Fm.frm_start.bt_cmd_4.PerformClick()
        Application.DoEvents()
        Return Fm.frm_invoices
    End Function

    ' The account the invoice's Modify shows; Validate keeps it.
    Private Function str_mdf_acc(frm As frm_invoices) As String
        Dim str_mdf As String = ""
        ' Registered before the click that opens Modify; the account text it records is the value
        ' returned.
        OnShown("frm_invoices_mdf", Sub(f)
                                        str_mdf = CType(f, frm_invoices_mdf).lst_acount.Text
                                        CType(f, frm_invoices_mdf).bt_validate.PerformClick()
                                    End Sub)
        frm.bt_modify.PerformClick()
        Return str_mdf
    End Function

    <Fact>
    Public Sub An_invoice_settled_by_right_click_stays_settled_after_a_bulk_payment_with_nothing_typed()
        Dim frm As frm_invoices = TwoInvoicesOnScreen()
        ' Invoice 2 is marked as paid through the context menu.
        frm.cntm_frm.Items("cntm_frm_paid").PerformClick()
        OnShown("lst_invoices", Sub(f)
                                    Dim lst As lst_invoices = f
                                    ' Validate is clicked with no box ticked and no date typed.
                                    lst.bt_validate.PerformClick()
                                    lst.bt_close_Click(Nothing, Nothing)
                                End Sub)
        Fm.frm_01_mdi.AppMenu_settl_inv.PerformClick()
        ' Invoice 1 stays unpaid, while invoice 2 keeps today's date and "y".
        Assert.Equal({"|n", Today.ToShortDateString & "|y"}, m_bnd.adpt_inv.GetData().OrderBy(Function(r) r.id_inv).Select(Function(r) r.inv_paid & "|" & r.inv_flt).ToArray())
    End Sub

    <Fact>
    Public Sub An_emptied_date_in_Modify_is_left_and_a_date_typed_again_is_stored()
        Dim frm As frm_invoices = TwoInvoicesOnScreen()
        Dim str_date As String = New Date(Year(Today), 1, 2).ToShortDateString
        OnShown("frm_invoices_mdf", Sub(f)
                                        Dim mdf As frm_invoices_mdf = f
                                        ' txt_date_Leave is not public and is invoked by
                                        ' reflection, once after the box is emptied and once after
                                        ' a date is typed, as leaving the box would do.
                                        Dim leave = mdf.GetType().GetMethod("txt_date_Leave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                        mdf.txt_date.Text = ""
                                        leave.Invoke(mdf, {Nothing, Nothing})
                                        mdf.txt_date.Text = str_date
                                        leave.Invoke(mdf, {Nothing, Nothing})
                                        mdf.bt_validate.PerformClick()
                                    End Sub)
        frm.bt_modify.PerformClick()
        ' Invoice 2, the one shown, is stored with the retyped date.
        Assert.Equal(str_date, m_bnd.adpt_inv.GetData().FindByid_inv(2).inv_date)
    End Sub

    ' A number typed over the proposal, for one order (Separate) then for the other (Global).
    <Fact>
    Public Sub A_number_typed_over_the_proposal_goes_to_the_invoice_its_orders_and_the_message()
        sub_data()
        TestSupport.AnswerDialogs()
        ' First a Separate invoice for the first order only, with a number typed; then a Global
        ' invoice for the remaining order with another number.
        sub_invoicing("bt_separate", 1, , 1, , , "INV-A-050")
        sub_invoicing("bt_global", 1, , , , , "INV-B-060")
        Assert.Equal({"A new record was added successfully under No.: INV-A-050", "A new record was added successfully under No.: INV-B-060"}, TestSupport.Shown)
        Assert.Equal({"INV-A-050", "INV-B-060"}, m_bnd.adpt_inv.GetData().Select(Function(r) r.inv_nb).ToArray())
        ' Each order carries the number of its own invoice.
        Assert.Equal({"INV-A-050", "INV-B-060"}, m_bnd.adpt_ord.GetData().Select(Function(r) r.ord_inv_bn).ToArray())
    End Sub

    ' Modify of an invoice of a past year, picked on the invoices screen, leaves the other one of that year as it was.
    <Fact>
    Public Sub Modify_of_an_invoice_of_a_past_year_leaves_the_other_invoices_of_that_year()
        sub_data({100D, 50D, 30D})
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_separate", 3)
        Dim tbl_inv = m_bnd.adpt_inv.GetData()
        ' The first two invoices are moved to a past year, both their date and their year.
        For Each row In tbl_inv.Take(2) : row.inv_date = "01/06/2025" : row.inv_year = "2025" : Next
        m_bnd.adpt_inv.Update(tbl_inv)
        m_records.sub_inv_updt()
        Fm.frm_start.bt_cmd_4.PerformClick()
        Application.DoEvents()
        Dim frm As frm_invoices = Fm.frm_invoices
        ' The year list is set to that year, then invoice 1 is picked by value.
        frm.lst_year.Text = "2025"
        frm.lst_listing.SelectedValue = 1
        ' A snapshot of every column of invoice 2, taken before Modify.
        Dim str_other As String = String.Join("|", m_bnd.adpt_inv.GetData().FindByid_inv(2).ItemArray)
        OnShown("frm_invoices_mdf", Sub(f)
                                        CType(f, frm_invoices_mdf).txt_refcust.Text = "REF-7"
                                        CType(f, frm_invoices_mdf).bt_validate.PerformClick()
                                    End Sub)
        frm.bt_modify.PerformClick()
        Assert.Equal("REF-7", m_bnd.adpt_inv.GetData().FindByid_inv(1).inv_refcust)
        ' Invoice 2 must be unchanged after invoice 1 is modified.
        Assert.Equal(str_other, String.Join("|", m_bnd.adpt_inv.GetData().FindByid_inv(2).ItemArray))
    End Sub

    ' Invoices › Modify of an invoice with a delivery address: unticked then ticked again, it is saved with that address.
    <Fact>
    Public Sub A_delivery_address_unticked_then_ticked_again_in_Modify_stays_on_the_invoice()
        sub_data()
        ' A delivery address is saved for the customer, and its id is read back after the save.
        Dim row_faddr = m_bnd.ds.tbl_faddr.NewRow()
        row_faddr("id_cust") = m_bnd.ds.tbl_cust.Rows(0)("id_cust") : row_faddr("id_supp") = 0 : row_faddr("faddr_1") = "9 Dock Rd" : row_faddr("faddr_city") = "Port"
        m_bnd.ds.tbl_faddr.Rows.Add(row_faddr)
        m_records.sub_cust_updt()
        Dim int_faddr As Integer = m_bnd.ds.tbl_faddr.Rows(0)("id_faddr")
        TestSupport.AnswerDialogs()
        sub_invoicing("bt_separate", 1, , 1)
        Dim tbl_inv = m_bnd.adpt_inv.GetData()
        ' The invoice's delivery address is set directly, then saved and refreshed through
        ' sub_inv_updt.
        tbl_inv(0).id_faddr = int_faddr
        m_bnd.adpt_inv.Update(tbl_inv)
        m_records.sub_inv_updt()
        Fm.frm_start.bt_cmd_4.PerformClick()
        Application.DoEvents()
        OnShown("frm_invoices_mdf", Sub(f)
                                        Dim mdf As frm_invoices_mdf = f
                                        Dim click = mdf.GetType().GetMethod("chk_faddr_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                        ' Checked is set and the Click handler is invoked by
                                        ' reflection, first unticked and then ticked, as two
                                        ' clicks would do.
                                        For Each bol_checked In {False, True}
                                            mdf.chk_faddr.Checked = bol_checked
                                            click.Invoke(mdf, {Nothing, Nothing})
                                        Next
                                        mdf.bt_validate.PerformClick()
                                    End Sub)
        Fm.frm_invoices.bt_modify.PerformClick()
        ' The invoice must still carry the same delivery address id.
        Assert.Equal(int_faddr, m_bnd.adpt_inv.GetData()(0).id_faddr)
    End Sub

End Class
