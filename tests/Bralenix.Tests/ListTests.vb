' Fills the ds_lst list adapters from rows inserted straight into a fresh database, checking the
' derived columns (VAT, totals, day differences, margins, year lists), then drives the program's
' own list windows on that database. sub_add does every insert, and sub_inv and sub_prch wrap it
' with the program's column sets. sub_program opens the program on the data, refreshes its bound
' tables and shows the main window. sub_on_list then opens a modal list, runs checks while a timer
' finds the shown form, and closes it; sub_tick ticks a grid row.
Imports System.Data.SqlServerCe
Imports Bralenix
Imports Xunit

' The ds_lst list adapters on a fresh copy of the shipped database, holding records written as the
' program writes them: dates as the culture's short date text, the year apart, flags 'n'/'d'/'y'/'p'.
<Collection("database")>
Public Class ListTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own copy of the database
    ''' folder, which Dispose deletes.
    ''' </summary>
    Private ReadOnly str_dir As String = TestSupport.FreshData()
    ''' <summary>
    ''' One dataset is shared by all adapters of a test; tables are refilled after an Update to read
    ''' back what was saved.
    ''' </summary>
    Private ReadOnly ds As New ds_lst

    ''' <summary>
    ''' This runs after each test. The DataDirectory setting is cleared before the folder is
    ''' removed, so nothing resolves |DataDirectory| to a deleted folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        IO.Directory.Delete(str_dir, True)
    End Sub

    ''' <summary>
    ''' Dates are written as the program stores them, in the current culture's short date text, so
    ''' inserted rows compare and parse like the program's own.
    ''' </summary>
    Private Shared Function d(y As Integer, m As Integer, dd As Integer) As String
        Return New Date(y, m, dd).ToShortDateString
    End Function

    ' One INSERT, its values given as @p1, @p2 ... in the order of the columns.
    Private Sub sub_add(str_table As String, str_cols As String, ParamArray values() As Object)
        ' A new connection is opened and closed around each single statement; |DataDirectory|
        ' resolves through the setting that Dispose clears.
        Dim cn As New SqlCeConnection("Data Source=|DataDirectory|\BralenixDB.sdf")
        Dim cmd As New SqlCeCommand()
        cmd.Connection = cn
        ' For example, three values give VALUES (@p1, @p2, @p3), so the column list must name
        ' exactly as many columns, in the same order.
        cmd.CommandText = "INSERT INTO " & str_table & " (" & str_cols & ") VALUES (" & _
            String.Join(", ", Enumerable.Range(1, values.Length).Select(Function(i) "@p" & i)) & ")"
        For i As Integer = 0 To values.Length - 1
            ' Every parameter is declared NVarChar, numbers included, whatever the type of the
            ' value passed.
            cmd.Parameters.Add(New SqlCeParameter("@p" & (i + 1), SqlDbType.NVarChar, 0, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, values(i)))
        Next
        cn.Open()
        cmd.ExecuteNonQuery()
        cn.Close()
    End Sub

    ''' <summary>
    ''' An invoice row with every key 0 except the customer (1), numbered I-&lt;id&gt;. The year is
    ''' taken from the date text, the rate is 1, and the flag is 'y' when a paid date is given, else
    ''' 'n'.
    ''' </summary>
    Private Sub sub_inv(id As Integer, str_date As String, str_paid As String, dec_total As Decimal, dec_vat As Decimal, dec_deposit As Decimal)
        sub_add("tbl_inv", "id_inv, id_cust, id_addr, id_faddr, id_prs, id_acc, id_terms, id_appli_leg, inv_nb, inv_date, inv_year, " & _
                "inv_paid, inv_total, inv_vat, inv_deposit, inv_rate, inv_flt", id, 1, 0, 0, 0, 0, 0, 0, "I-" & id, str_date, _
                CStr(Year(CDate(str_date))), str_paid, dec_total, dec_vat, dec_deposit, 1, If(str_paid = "", "n", "y"))
    End Sub

    <Fact>
    Public Sub Invoice_list_shows_vat_total_net_of_deposit_days_to_payment_and_a_settlement_saves()
        ' The invoice list joins the customer, so invoice 2 below reads its name.
        sub_add("tbl_cust", "id_cust, cust_reg, cust_name", 1, "y", "ACME")
        sub_inv(1, d(2025, 3, 5), d(2025, 4, 20), 100, 20, 0)
        sub_inv(2, Today.AddDays(-40).ToShortDateString, "", 250, 20, 50)
        Dim adpt As New ds_lstTableAdapters.tbl_inv_lst_adpt
        adpt.Fill(ds.tbl_inv_lst)
        Dim r1 = ds.tbl_inv_lst.FindByid_inv(1), r2 = ds.tbl_inv_lst.FindByid_inv(2)
        ' Both rows fit vat = total × rate / 100 and total_ttc = total + vat − deposit. Invoice 1
        ' gives 20 and 120, with 26 + 20 = 46 days from 5 March to 20 April. Invoice 2 gives 50
        ' and 250 + 50 − 50 = 250, with 40 days since it was dated.
        Assert.Equal({20D, 120D, 46D}, {r1.vat, r1.total_ttc, CDec(r1.difference)})
        ' Unpaid: the days run on to today, so it shows under "> 30".
        Assert.Equal({50D, 250D, 40D}, {r2.vat, r2.total_ttc, CDec(r2.difference)})
        Assert.Equal("ACME", r2.cust_name)
        ' Settlement (lst_invoices.sub_validate): the paid date and flag are saved through tbl_inv_paid.
        Dim adpt_paid As New ds_lstTableAdapters.tbl_inv_paid_adpt
        adpt_paid.Fill(ds.tbl_inv_paid)
        ' Only invoice 2's paid date and flag change, so Update writes one row, which is the count
        ' asserted next.
        ds.tbl_inv_paid.FindByid_inv(2).inv_paid = Today.ToShortDateString
        ds.tbl_inv_paid.FindByid_inv(2).inv_flt = "y"
        Assert.Equal(1, adpt_paid.Update(ds.tbl_inv_paid))
        ' The list adapter is refilled to read the saved paid date back through it.
        adpt.Fill(ds.tbl_inv_lst)
        Assert.Equal(Today.ToShortDateString, ds.tbl_inv_lst.FindByid_inv(2).inv_paid)
        Dim adpt_year As New ds_lstTableAdapters.tbl_inv_year_adpt
        adpt_year.Fill(ds.tbl_inv_year)
        ' One entry per year is expected, latest first.
        Assert.Equal({CStr(Today.Year), "2025"}, ds.tbl_inv_year.Select(Function(r) r.inv_year).ToArray())
    End Sub

    <Fact>
    Public Sub Vat_declaration_sums_the_bases_per_month_and_quarter_and_rate()
        sub_inv(1, d(2025, 1, 10), "", 100, 20, 0)
        sub_inv(2, d(2025, 1, 25), "", 50, 20, 0)
        sub_inv(3, d(2025, 2, 3), "", 30, 10, 0)
        Dim adpt_m As New ds_lstTableAdapters.tbl_vat_dclr_m_adpt, adpt_q As New ds_lstTableAdapters.tbl_vat_dclr_q_adpt
        adpt_m.Fill(ds.tbl_vat_dclr_m)
        adpt_q.Fill(ds.tbl_vat_dclr_q)
        ' Rows are turned to text and sorted, so the check does not depend on the order the
        ' adapter returns. January holds two 20% invoices (100 + 50 = 150), and February one 10%
        ' invoice (30).
        Assert.Equal({"2025 1 20 150", "2025 2 10 30"}, ds.tbl_vat_dclr_m.Select(Function(r) r.vat_year & " " & r.vat_period & " " & _
                     CInt(r.vat_rate) & " " & CInt(r.vat_base)).OrderBy(Function(s) s).ToArray())
        ' Both months fall in Q1, still split by rate: 10% on 30 and 20% on 150.
        Assert.Equal({"Q1 10 30", "Q1 20 150"}, ds.tbl_vat_dclr_q.Select(Function(r) r.vat_period & " " & CInt(r.vat_rate) & " " & _
                     CInt(r.vat_base)).OrderBy(Function(s) s).ToArray())
    End Sub

    <Fact>
    Public Sub Orders_show_margin_and_delay_and_only_delivered_uninvoiced_ones_are_to_invoice()
        ' Order 1 is already invoiced (id_inv 1), delivered on 12 March against a 10 March due
        ' date, and costs 40 on a total of 100.
        sub_add("tbl_ord", "id_ord, id_cust, id_addr, id_faddr, id_inv, ord_inv_bn, ord_nb, ord_date, ord_year, ord_due_date, " & _
                "ord_done_date, ord_costs, ord_total, ord_flt", 1, 1, 0, 0, 1, "I-1", "O-1", d(2025, 3, 2), "2025", d(2025, 3, 10), _
                d(2025, 3, 12), 40, 100, "d")
        ' Order 2 is delivered ('d') on 8 April, before its 10 April due date, and is not invoiced
        ' (id_inv 0).
        sub_add("tbl_ord", "id_ord, id_cust, id_addr, id_faddr, id_inv, ord_inv_bn, ord_nb, ord_date, ord_year, ord_due_date, " & _
                "ord_done_date, ord_costs, ord_total, ord_flt", 2, 1, 0, 0, 0, "", "O-2", d(2025, 4, 1), "2025", d(2025, 4, 10), _
                d(2025, 4, 8), 0, 200, "d")
        Dim adpt As New ds_lstTableAdapters.tbl_ord_lst_adpt, adpt_inv As New ds_lstTableAdapters.tbl_ord_inv_adpt
        adpt.Fill(ds.tbl_ord_lst)
        ' The margin is total − costs: 100 − 40 = 60.
        Assert.Equal(60D, ds.tbl_ord_lst.FindByid_ord(1).margin)
        ' ord_diff is the done date minus the due date in days: 12 − 10 March = 2, and 8 − 10
        ' April = −2.
        Assert.Equal({2, -2}, {ds.tbl_ord_lst.FindByid_ord(1).ord_diff, ds.tbl_ord_lst.FindByid_ord(2).ord_diff})
        adpt_inv.Fill(ds.tbl_ord_inv)
        ' Only order 2 is listed to invoice, because order 1, though delivered, already carries
        ' invoice 1.
        Assert.Equal({2}, ds.tbl_ord_inv.Select(Function(r) r.id_ord).ToArray())
    End Sub

    <Fact>
    Public Sub Purchases_are_payable_once_delivered_and_list_their_supplier_by_the_listing_name()
        sub_add("tbl_supp", "id_supp, supp_cat, supp_name, supp_compl", 1, "t", "Novak", "Jan")
        ' Purchase 1 is delivered on 7 March with flag 'd'. Purchase 2 has no done date and flag
        ' 'n'. Both are due on 9 March.
        For Each id As Integer In {1, 2}
            sub_add("tbl_prch", "id_prch, id_supp, id_ord, id_prs, id_appli_leg, prch_nb, prch_date, prch_year, prch_due_date, " & _
                    "prch_done_date, prch_paid, prch_total, prch_flt", id, 1, 0, 0, 0, "P-" & id, d(2025, 3, 3), "2025", _
                    d(2025, 3, 9), If(id = 1, d(2025, 3, 7), ""), "", 40, If(id = 1, "d", "n"))
        Next
        Dim adpt_paid As New ds_lstTableAdapters.tbl_prch_paid_adpt, adpt_dlvr As New ds_lstTableAdapters.tbl_prch_delivery_adpt
        adpt_paid.Fill(ds.tbl_prch_paid)
        ' Only the delivered purchase is payable.
        Assert.Equal({1}, ds.tbl_prch_paid.Select(Function(r) r.id_prch).ToArray())
        ' Delivery (lst_purchases.sub_validate_2) makes the second one payable too.
        adpt_dlvr.Fill(ds.tbl_prch_delivery)
        ds.tbl_prch_delivery.FindByid_prch(2).prch_done_date = d(2025, 3, 12)
        ds.tbl_prch_delivery.FindByid_prch(2).prch_flt = "d"
        ' Writes the new done date and flag, so the payable list refilled next holds both
        ' purchases.
        adpt_dlvr.Update(ds.tbl_prch_delivery)
        adpt_paid.Fill(ds.tbl_prch_paid)
        Assert.Equal(2, ds.tbl_prch_paid.Count)
        Dim adpt_lst As New ds_lstTableAdapters.tbl_prch_lst_adpt, adpt_supp As New ds_lstTableAdapters.tbl_supp_listing_adpt
        adpt_lst.Fill(ds.tbl_prch_lst)
        adpt_supp.Fill(ds.tbl_supp_listing)
        ' prch_diff is the done date minus the due date in days: 7 − 9 = −2 and 12 − 9 = 3.
        Assert.Equal({-2, 3}, {ds.tbl_prch_lst.FindByid_prch(1).prch_diff, ds.tbl_prch_lst.FindByid_prch(2).prch_diff})
        ' The list's supplier text must equal the only supplier's name_supp in the listing table.
        Assert.Equal(ds.tbl_supp_listing(0).name_supp, ds.tbl_prch_lst.FindByid_prch(2).supplier)
    End Sub

    <Fact>
    Public Sub Estimates_list_their_order_and_the_years_come_latest_first()
        ' Order 1 lets estimate 1, linked through id_ord 1, show an order number.
        sub_add("tbl_ord", "id_ord, ord_nb, ord_year, id_inv", 1, "O-1", "2025", 0)
        sub_add("tbl_est", "id_est, id_cust, id_cont, id_ord, id_prs, id_appli_leg, est_nb, est_date, est_year, est_total", _
                1, 1, 0, 1, 0, 0, "E-1", d(2025, 3, 1), "2025", 100)
        sub_add("tbl_est", "id_est, id_cust, id_cont, id_ord, id_prs, id_appli_leg, est_nb, est_date, est_year, est_total", _
                2, 1, 0, 0, 0, 0, "E-2", d(2024, 5, 1), "2024", 50)
        Dim adpt As New ds_lstTableAdapters.tbl_est_lst_adpt, adpt_year As New ds_lstTableAdapters.tbl_est_year_adpt
        adpt.Fill(ds.tbl_est_lst)
        ' lst_estimates: converted ones are [id_ord] Not = '0', the others [id_ord] = '0'.
        Assert.Equal("O-1", ds.tbl_est_lst.Select("[id_ord] Not = '0'").Single()("ord_nb"))
        ' Estimate 2 keeps id_ord 0, so it is the only one not converted.
        Assert.Equal(2, ds.tbl_est_lst.Select("[id_ord] = '0'").Single()("id_est"))
        adpt_year.Fill(ds.tbl_est_year)
        ' Years are expected in descending order, not in insertion order.
        Assert.Equal({"2025", "2024"}, ds.tbl_est_year.Select(Function(r) r.est_year).ToArray())
    End Sub

    <Fact>
    Public Sub Customers_list_their_phone_and_mail_through_pmfe_and_the_mail_list_names_them()
        sub_add("tbl_cust", "id_cust, cust_reg, cust_name", 1, "y", "ACME")
        sub_add("tbl_cust", "id_cust, cust_reg, cust_name", 2, "n", "Beta")
        sub_add("tbl_phone", "id_phone, id_cust, id_supp, phone", 1, 1, 0, "+33 1 23")
        sub_add("tbl_mail", "id_mail, id_cust, id_supp, mail", 1, 1, 0, "a@acme.test")
        ' Customer 1's phone and mail are reached through this row's id_phone 1 and id_mail 1; fax
        ' and mobile are 0.
        sub_add("tbl_pmfe_cust", "id_cust, id_phone, id_fax, id_mobil, id_mail", 1, 1, 0, 0, 1)
        Dim adpt As New ds_lstTableAdapters.tbl_cust_lst_adpt, adpt_mail As New ds_lstTableAdapters.tbl_mail_cust_supp_adpt
        adpt.Fill(ds.tbl_cust_lst)
        Assert.Equal({"+33 1 23", "a@acme.test"}, {ds.tbl_cust_lst.FindByid_cust(1).phone, ds.tbl_cust_lst.FindByid_cust(1).mail})
        ' Customer 2 has no pmfe row and a cust_reg of 'n', yet is still listed.
        Assert.Equal("Beta", ds.tbl_cust_lst.FindByid_cust(2).cust_name)
        adpt_mail.Fill(ds.tbl_mail_cust_supp)
        ' Only the mail row tied to a customer (id_cust > 0) carries that customer's name.
        Assert.Equal("ACME", ds.tbl_mail_cust_supp.Select("[id_cust] > 0").Single()("cust_name"))
    End Sub

    ' The program on a fresh database (TestSupport.OpenData), rows of the year inserted, the lists
    ' refilled as the program refills them, then the main window.
    Private Sub sub_program(ParamArray acts() As Action)
        TestSupport.OpenData()
        ' Customer 1, supplier 1 and a profile are inserted before the test's own rows, which
        ' refer to them.
        sub_add("tbl_cust", "id_cust, cust_reg, cust_name", 1, "y", "ACME")
        sub_add("tbl_supp", "id_supp, supp_cat, supp_name, supp_compl", 1, "t", "Novak", "")
        sub_add("tbl_prs", "id_prs, prs_profil", 1, "Main") ' a profile, so the start screen asks for none
        ' The bound profile table is refilled by hand so the program holds the profile just
        ' inserted.
        m_bnd.adpt_prs.Fill(m_bnd.ds.tbl_prs)
        ' The test's rows go in only after the common ones above.
        For Each act In acts : act() : Next
        ' The program's bound orders, purchases and invoices are refreshed after the inserts, so
        ' its windows see the new rows.
        m_records.sub_ord_updt() : m_records.sub_prch_updt() : m_records.sub_inv_updt()
        gstr_pass_1 = "lng"
        ' The main window is shown non-modally, and DoEvents lets it finish loading before a test
        ' clicks its menus.
        Bralenix.My.MyProject.Forms.frm_01_mdi.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A purchase dated and due today, for 40 EUR at rate 1. Given a done date it is stored
    ''' delivered ('d'), else new ('n').
    ''' </summary>
    Private Sub sub_prch(id As Integer, str_done As String, Optional id_supp As Integer = 1)
        sub_add("tbl_prch", "id_prch, id_supp, id_ord, id_prs, id_appli_leg, prch_nb, prch_date, prch_year, prch_due_date, " & _
                "prch_done_date, prch_paid, prch_total, prch_cur, prch_rate, prch_total_cur, prch_cur_issued, prch_flt", id, id_supp, 0, 0, 0, "P-" & id, _
                Today.ToShortDateString, CStr(Year(Today)), Today.ToShortDateString, str_done, "", 40, "EUR", 1, 40, "EUR", If(str_done = "", "n", "d"))
    End Sub

    ' A list opened modal from a menu (or a form from a button): the action runs once it is shown (the program's loop turns meanwhile),
    ' then the list is closed, as its Close button does; unless kept for the next opening, it is disposed, so
    ' that the next test gets a new one.
    Private Shared Sub sub_on_list(mnu As Object, str_frm As String, act As Action(Of Form), Optional bol_keep As Boolean = False)
        ' The timer ticks every 100 ms inside the modal window's message loop, and each tick looks
        ' for the window.
        Dim t As New Timer With {.Interval = 100}, frm As Form = Nothing : TestSupport.Waits.Add(t)
        AddHandler t.Tick, Sub()
                               ' Only a visible form of that name counts, so a kept instance is
                               ' not taken before it is shown again.
                               frm = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Name = str_frm AndAlso x.Visible)
                               If frm Is Nothing Then Exit Sub
                               ' Stopping the timer before the action makes the action run once,
                               ' even if it pumps messages itself.
                               t.Stop()
                               ' Close runs even when an assertion throws, so the modal loop ends
                               ' and PerformClick returns instead of the test hanging.
                               Try : act(frm) : Finally : frm.Close() : End Try
                           End Sub
        t.Start()
        ' PerformClick blocks until the window closes. Disposing it frees the default instance so
        ' the next opening builds a new one, while bol_keep lets the same instance reopen.
        Try : mnu.PerformClick() : Finally : If frm IsNot Nothing AndAlso Not bol_keep Then frm.Dispose()
        End Try
    End Sub

    ' A tick as Mono's click gives it (the box toggled and committed in its content click).
    Private Shared Sub sub_tick(dgv As DataGridView, int_row As Integer)
        ' The tick column is named after its grid, for example dgv_list_2_col_1, and making it
        ' current aims the click at that cell.
        dgv.CurrentCell = dgv.Rows(int_row).Cells(dgv.Name & "_col_1")
        ' OnCellContentClick is protected, so reflection invokes it with the current column and
        ' the given row.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(dgv, {New DataGridViewCellEventArgs(dgv.CurrentCell.ColumnIndex, int_row)})
    End Sub

    <Fact>
    Public Sub A_text_typed_over_a_delivery_or_settlement_date_that_is_no_date_is_refused_and_nothing_stored_for_it()
        ' Four orders, four delivered purchases and four unpaid invoices are inserted, all dated
        ' today.
        sub_program(Sub()
                        For id = 1 To 4
                            sub_add("tbl_ord", "id_ord, id_cust, id_addr, id_faddr, id_inv, ord_inv_bn, ord_nb, ord_date, ord_year, ord_due_date, " & _
                                    "ord_done_date, ord_costs, ord_total, ord_flt", id, 1, 0, 0, 0, "", "O-" & id, Today.ToShortDateString, CStr(Year(Today)), _
                                    Today.ToShortDateString, "", 0, 100, "n")
                            sub_prch(id, Today.ToShortDateString)
                            sub_inv(id, Today.ToShortDateString, "", 100, 20, 0)
                        Next
                    End Sub)
        ' The d/M/yyyy format writes 2 January of this year, which the grid must accept and store
        ' in short form.
        Dim str_typed As String = New Date(Year(Today), 1, 2).ToString("d/M/yyyy") ' a real date, not in the short form
        Dim mdi = Bralenix.My.MyProject.Forms.frm_01_mdi
        ' Lists › Deliveries › Orders, Settlements › Purchases, Settlements › Invoices: two rows ticked,
        ' a real date typed in the third, "abc" typed in the fourth (Return ends each edit), Validate.
        For Each lst In {Tuple.Create(mdi.AppMenu_dlvr_ord, "lst_orders", "dgv_list_2"), Tuple.Create(mdi.AppMenu_settl_prch, "lst_purchases", "dgv_list_3"),
                         Tuple.Create(mdi.AppMenu_settl_inv, "lst_invoices", "dgv_list_2")}
            ' This is called before each list so that the single message asserted below belongs to
            ' that list.
            TestSupport.AnswerDialogs()
            sub_on_list(lst.Item1, lst.Item2, Sub(f)
                                                   Dim dgv As DataGridView = f.Controls.Find(lst.Item3, True)(0)
                                                   ' Four rows, one per record inserted, since none is
                                                   ' yet delivered or settled.
                                                   Assert.Equal(4, dgv.Rows.Count)
                                                   sub_tick(dgv, 0) : sub_tick(dgv, 1)
                                                   For Each r In {2, 3}
                                                       ' The date is column col_2 of the same grid, and
                                                       ' BeginEdit(True) selects the cell text so the typed
                                                       ' text replaces it.
                                                       dgv.Focus() : dgv.CurrentCell = dgv.Rows(r).Cells(lst.Item3 & "_col_2") : dgv.BeginEdit(True)
                                                       dgv.EditingControl.Text = If(r = 2, str_typed, "abc")
                                                       ' EndEdit commits the text as Return does, and
                                                       ' DoEvents lets the grid's handlers run before the
                                                       ' next row is edited.
                                                       dgv.EndEdit()
                                                       Application.DoEvents()
                                                   Next
                                                   ' The purchases settlement list's third grid has its
                                                   ' own Validate button, bt_validate_3.
                                                   CType(f.Controls.Find("bt_validate" & If(lst.Item3 = "dgv_list_3", "_3", ""), True)(0), Button).PerformClick()
                                               End Sub)
            ' Exactly one message is expected per list: the "abc" row is refused, while the typed
            ' date is accepted.
            Assert.Equal({"Invalid format!"}, TestSupport.Shown)
        Next
        Dim str_today As String = Today.ToShortDateString, str_date As String = CDate(str_typed).ToShortDateString
        ' Rows 1 and 2 take today's date and row 3 the typed date in short form. Row 4 keeps no
        ' date and its old flag, and delivered orders become 'd'.
        Assert.Equal({str_today & " d", str_today & " d", str_date & " d", " n"}, m_bnd.adpt_ord.GetData().OrderBy(Function(r) r.id_ord).Select(Function(r) r.ord_done_date & " " & r.ord_flt))
        ' Settled purchases become 'p', and the refused one stays delivered ('d').
        Assert.Equal({str_today & " p", str_today & " p", str_date & " p", " d"}, m_bnd.adpt_prch.GetData().OrderBy(Function(r) r.id_prch).Select(Function(r) r.prch_paid & " " & r.prch_flt))
        ' Settled invoices become 'y', and the refused one stays 'n'.
        Assert.Equal({str_today & " y", str_today & " y", str_date & " y", " n"}, m_bnd.adpt_inv.GetData().OrderBy(Function(r) r.id_inv).Select(Function(r) r.inv_paid & " " & r.inv_flt))
        mdi.Close()
    End Sub

    <Fact>
    Public Sub A_purchase_marked_delivered_by_right_click_is_then_settled_in_the_payment_list()
        ' One purchase with no done date, so it is not payable yet.
        sub_program(Sub() sub_prch(1, ""))
        Dim mdi = Bralenix.My.MyProject.Forms.frm_01_mdi, frm = Bralenix.My.MyProject.Forms.frm_purchases
        ' The handler is private, so reflection calls it as a click on the start screen's third
        ' button would.
        Bralenix.My.MyProject.Forms.frm_start.GetType().GetMethod("bt_cmd_3_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Bralenix.My.MyProject.Forms.frm_start, {Nothing, EventArgs.Empty})
        Application.DoEvents()
        ' Purchases › right-click › Delivered, then Lists › Settlements › Purchases: tick it, Validate.
        frm.GetType().GetMethod("bt_cntm_1_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frm, {Nothing, EventArgs.Empty})
        TestSupport.AnswerDialogs()
        Dim lst_rows As New List(Of String)
        sub_on_list(mdi.AppMenu_settl_prch, "lst_purchases", Sub(f)
                                                                 Dim lst As lst_purchases = f
                                                                 ' The number and date of each payable row are
                                                                 ' recorded inside the action, before Validate runs.
                                                                 lst_rows.AddRange(lst.dgv_list_3.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("dgv_list_3_col_3").Value) & " " & CStr(r.Cells("dgv_list_3_col_4").Value)))
                                                                 sub_tick(lst.dgv_list_3, 0)
                                                                 lst.bt_validate_3.PerformClick()
                                                             End Sub)
        ' Only P-1 is payable, now carrying today's delivery date.
        Assert.Equal({"P-1 " & Today.ToShortDateString}, lst_rows)
        Dim row = m_bnd.adpt_prch.GetData().FindByid_prch(1)
        ' Delivery and settlement are both stamped today, and the flag moves from 'd' to 'p'.
        Assert.Equal({Today.ToShortDateString, Today.ToShortDateString, "p"}, {row.prch_done_date, row.prch_paid, row.prch_flt})
        Assert.Empty(TestSupport.Shown)
        mdi.Close()
    End Sub

    <Fact>
    Public Sub Invoices_are_settled_again_in_a_settlement_list_opened_a_second_time()
        sub_program(Sub()
                        For id = 1 To 3 : sub_inv(id, Today.ToShortDateString, "", 100, 20, 0) : Next
                    End Sub)
        Dim mdi = Bralenix.My.MyProject.Forms.frm_01_mdi
        ' Lists › Settlements › Invoices: one ticked, Validate, closed; opened again: the two left ticked, Validate.
        For Each int_ticks In {1, 2}
            TestSupport.AnswerDialogs()
            sub_on_list(mdi.AppMenu_settl_inv, "lst_invoices", Sub(f)
                                                                   Dim lst As lst_invoices = f
                                                                   For i = 0 To int_ticks - 1 : sub_tick(lst.dgv_list_2, i) : Next
                                                                   lst.bt_validate.PerformClick()
                                                               End Sub, int_ticks = 1)
            ' No message is expected either time, so the reopened window validates as the first
            ' did.
            Assert.Empty(TestSupport.Shown)
        Next
        ' All three invoices end settled.
        Assert.Equal({"y", "y", "y"}, m_bnd.adpt_inv.GetData().Select(Function(r) r.inv_flt))
        mdi.Close()
    End Sub

    ' Lists › Estimates, Lists › Invoices after Customers › Add (its listing, which the list's customer box shares, left on the
    ' new customer): Mono's box took the first customer back, and with "All" ticked only that one's rows were listed.
    <Fact>
    Public Sub The_estimates_and_invoices_lists_after_a_customer_added_show_every_row()
        ' Two customers, each with one estimate and one invoice: 100 for the first and 200 for the
        ' second.
        sub_program(Sub()
                        sub_add("tbl_cust", "id_cust, cust_reg, cust_name", 2, "y", "BOHEMIA")
                        For id = 1 To 2
                            sub_add("tbl_est", "id_est, id_cust, id_cont, id_ord, id_prs, id_appli_leg, est_nb, est_date, est_year, est_total, est_cust", _
                                    id, id, 0, 0, 0, 0, "E-" & id, Today.ToShortDateString, CStr(Year(Today)), 100 * id, If(id = 1, "ACME", "BOHEMIA"))
                            sub_add("tbl_inv", "id_inv, id_cust, id_addr, id_faddr, id_prs, id_acc, id_terms, id_appli_leg, inv_nb, inv_date, inv_year, " & _
                                    "inv_paid, inv_total, inv_vat, inv_deposit, inv_rate, inv_flt", id, id, 0, 0, 0, 0, 0, 0, "I-" & id, Today.ToShortDateString, _
                                    CStr(Year(Today)), "", 100 * id, 20, 0, 1, "n")
                        Next
                        ' Customers and estimates are refreshed here, because sub_program
                        ' refreshes only orders, purchases and invoices.
                        m_records.sub_cust_updt() : m_records.sub_est_updt()
                    End Sub)
        Dim mdi = Bralenix.My.MyProject.Forms.frm_01_mdi
        ' The start screen's fifth button is clicked once, before the loop moves frm_customers'
        ' listing to customer 2 on each turn.
        Bralenix.My.MyProject.Forms.frm_start.bt_cmd_5.PerformClick() : Application.DoEvents()
        ' Expected totals: estimates 100 + 200 = 300.00, and invoices with 20% VAT (100 + 20) +
        ' (200 + 40) = 360.00.
        For Each lst In {Tuple.Create(mdi.AppMenu_est, "lst_estimates", "lbl_total_txt", "300.00"), Tuple.Create(mdi.AppMenu_inv, "lst_invoices", "lbl_totalttc_txt", "360.00")}
            Bralenix.My.MyProject.Forms.frm_customers.lst_listing.SelectedValue = 2 ' as Customers › Add leaves it
            Dim str_seen As String = ""
            sub_on_list(lst.Item1, lst.Item2, Sub(f)
                                                  Dim ctl = Function(str_name As String) f.Controls.Find(str_name, True)(0)
                                                  ' Selection text, the first radio button, the row
                                                  ' counter and the total are joined with | so one
                                                  ' comparison covers all four.
                                                  str_seen = ctl("lst_selection").Text & "|" & CType(ctl("rb_list_1"), RadioButton).Checked & "|" & ctl("lbl_counter").Text & "|" & ctl(lst.Item3).Text
                                              End Sub)
            ' An empty selection with the first option checked and two rows counted means both
            ' customers' rows are listed.
            Assert.Equal("|True|2|" & lst.Item4, str_seen)
        Next
        mdi.Close()
    End Sub

    ' Lists › Purchases, Lists › Orders: the box's first supplier or customer picked first, Mono's box already on it
    ' behind the empty text raised no TextChanged, and every row stayed listed.
    <Fact>
    Public Sub The_purchases_and_orders_lists_filter_on_the_first_supplier_or_customer_picked_first()
        ' Supplier 2 and customer 2 each own only the third purchase and order; the first two
        ' belong to supplier 1 and customer 1.
        sub_program(Sub()
                        sub_add("tbl_supp", "id_supp, supp_cat, supp_name, supp_compl", 2, "t", "Zeta", "")
                        sub_add("tbl_cust", "id_cust, cust_reg, cust_name", 2, "y", "BOHEMIA")
                        For id = 1 To 3
                            sub_prch(id, "", If(id = 3, 2, 1))
                            sub_add("tbl_ord", "id_ord, id_cust, id_addr, id_faddr, id_inv, ord_inv_bn, ord_nb, ord_date, ord_year, ord_costs, ord_total, ord_flt", _
                                    id, If(id = 3, 2, 1), 0, 0, 0, "", "O-" & id, Today.ToShortDateString, CStr(Year(Today)), 0, 100, "n")
                        Next
                        m_records.sub_cust_updt() : m_records.sub_supp_updt()
                    End Sub)
        Dim mdi = Bralenix.My.MyProject.Forms.frm_01_mdi
        ' Expected: two purchases of the first supplier at 40 each (80.00), and two orders of the
        ' first customer at 100 each (200.00).
        For Each lst In {Tuple.Create(mdi.AppMenu_prch, "lst_purchases", "2 80.00"), Tuple.Create(mdi.AppMenu_ord, "lst_orders", "2 200.00")}
            Dim str_seen As String = ""
            sub_on_list(lst.Item1, lst.Item2, Sub(f)
                                                  Dim ctl = Function(str_name As String) f.Controls.Find(str_name, True)(0)
                                                  ' Picking index 0 must filter the list even when the
                                                  ' box may already stand on that entry.
                                                  CType(ctl("lst_selection"), ComboBox).SelectedIndex = 0 ' Novak, ACME
                                                  str_seen = ctl("lbl_counter").Text & " " & ctl("lbl_total_txt").Text
                                              End Sub)
            Assert.Equal(lst.Item3, str_seen)
        Next
        mdi.Close()
    End Sub

    ' Orders on last year, then Add: the new order's numbering moved the screen onto this year's first order,
    ' whose lines Mono's grids of the new order, bound by then, took in: its totals were shown, and Validate crashed now and then.
    <Fact>
    Public Sub Orders_add_opened_on_last_year_shows_no_other_orders_totals()
        sub_program(Sub()
                        For id = 1 To 2
                            ' Year(Today) + 1 − id gives order 1 this year and order 2 last year.
                            Dim int_year As Integer = Year(Today) + 1 - id
                            sub_add("tbl_ord", "id_ord, id_cust, id_addr, id_faddr, id_inv, ord_inv_bn, ord_nb, ord_date, ord_year, ord_costs, ord_total, ord_flt", _
                                    id, 1, 0, 0, 0, "", "O-" & id, d(int_year, 1, 2), CStr(int_year), 10, 100, "n")
                            ' Each order has one detail line of 100, so any total other than 0.00
                            ' on a new order comes from these lines.
                            sub_add("tbl_dtl", "id_ord, id_inv, id_est, id_cat, id_lng_s, id_lng_t, dtl_rate, dtl_qty, dtl_total", id, 0, 0, 1, 1, 1, 100, 1, 100)
                        Next
                        ' The detail table is refilled so the program holds the lines, and st_prs
                        ' is set to the profile sub_program inserted.
                        m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl) : Bralenix.My.MySettings.Default.st_prs = 1
                    End Sub)
        Dim frm = Bralenix.My.MyProject.Forms.frm_orders, str_seen As String = ""
        ' The start screen's second button is clicked before frm's year box is used.
        Bralenix.My.MyProject.Forms.frm_start.bt_cmd_2.PerformClick() : Application.DoEvents()
        ' Index 1 picks the second entry of the year box, and DoEvents lets the window follow the
        ' change before Add.
        frm.lst_year.SelectedIndex = 1 : Application.DoEvents()
        ' Add opens frm_orders_add modally; it is read and cancelled inside the action.
        sub_on_list(frm.bt_add, "frm_orders_add", Sub(f)
                                                      Dim add As frm_orders_add = f
                                                      str_seen = add.lbl_detail_total.Text ' the Detail page's total
                                                      add.bt_cancel.PerformClick()
                                                  End Sub)
        ' A new order has no detail lines, so its Detail total must stay 0.00.
        Assert.Equal("0.00", str_seen)
        Bralenix.My.MyProject.Forms.frm_01_mdi.Close()
    End Sub

End Class
