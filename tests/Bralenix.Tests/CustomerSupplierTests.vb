Imports Xunit
Imports Bralenix

' Customers and suppliers: the program's own forms, opened as the start screen opens
' them, on records entered through the add forms. Grid rows go in as rows of the grids' tables
' (Mono's DataGridView cancels its own new row on a bound, filtered grid: a host fault).
<Collection("database")>
Public Class CustomerSupplierTests

    ' Another run's Save may have left the shared test settings empty (DESIGN: Mono's empty settings).
    Public Sub New()
        Bralenix.My.MySettings.Default.Reset()
    End Sub

    ' Adds a customer through frm_customers_add with one row in each address, phone and mail grid
    ' (none without a mail).
    Private Shared Function AddCustomer(str_name As String, str_web As String, str_mail As String) As frm_customers
        Dim frm_c As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        If Not frm_c.Visible Then frm_c.Show() : Application.DoEvents()
        Dim frm As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        frm.Show() : Application.DoEvents()
        frm.txt_1.Text = str_name
        frm.txt_link_web.Text = str_web
        Dim int_id As Integer = CInt(frm.h_lbl_id.Text)
        For Each grid In If(str_mail Is Nothing, {}, {({m_bnd.ds.tbl_addr, "addr_1", "1 Main Street"}), ({m_bnd.ds.tbl_faddr, "faddr_1", "PO Box 9"}),
                          ({m_bnd.ds.tbl_phone, "phone", "0102030405"}), ({m_bnd.ds.tbl_mail, "mail", str_mail}),
                          ({m_bnd.ds.tbl_bnk, "bnk_iban", "FR76 0000"})})
            Dim row As DataRow = CType(grid(0), DataTable).NewRow()
            row(CStr(grid(1))) = grid(2) : row("id_cust") = int_id
            CType(grid(0), DataTable).Rows.Add(row)
        Next
        TestSupport.AnswerDialogs()
        frm.bt_validate.PerformClick()
        Application.DoEvents()
        Return frm_c
    End Function

    <Fact>
    Public Sub A_customer_added_is_browsed_with_its_address_web_site_and_bank_and_listed()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "http://acme.example", "info@acme.example")
        Assert.Equal({"The new record was added successfully."}, TestSupport.Shown)
        Assert.Equal("Acme", frm_c.txt_1.Text)
        Assert.Equal("1 Main Street", frm_c.txt_addr_1.Text)
        Assert.Equal("http://acme.example", frm_c.lbl_link_web.Text)
        Assert.Equal("info@acme.example", frm_c.dgv_mail.Rows(0).Cells("dgv_mail_col_1").Value)
        Assert.Equal("FR76 0000", frm_c.txt_bank_iban.Text)

        ' The customers list rebuilds its contact directory on opening.
        Dim lst As lst_customers = Bralenix.My.MyProject.Forms.lst_customers
        lst.Show() : Application.DoEvents()
        Assert.Equal({"Acme", "0102030405", "info@acme.example"}, {lst.dgv_list.Rows(0).Cells("dgv_list_col_1").Value,
                     lst.dgv_list.Rows(0).Cells("dgv_list_col_2").Value, lst.dgv_list.Rows(0).Cells("dgv_list_col_5").Value})
        lst.Close() : frm_c.Close()
    End Sub

    ' The browse screen clears the boxes of an invoicing address the customer has not.
    <Fact>
    Public Sub A_customer_without_invoicing_address_is_browsed_without_the_previous_ones()
        TestSupport.OpenData()
        AddCustomer("Acme", "", "info@acme.example")
        Dim frm_c = AddCustomer("Beta", "", Nothing)
        Assert.Equal({"Beta", ""}, {frm_c.txt_1.Text, frm_c.txt_faddr_1.Text})
        frm_c.Close()
    End Sub

    ' Customers › Modify: a phone typed into the new row (its note cell left in edit) is saved.
    <Fact>
    Public Sub A_phone_typed_into_the_modify_forms_new_row_is_saved()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", "info@acme.example")
        gstr_pass_1 = frm_c.h_lbl_id.Text
        Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm_m.Show() : Application.DoEvents()
        Dim dgv As DataGridView = frm_m.dgv_phone
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("dgv_phone_col_1") : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "0607080910" : dgv.EndEdit()
        dgv.CurrentCell = dgv.CurrentRow.Cells("dgv_phone_col_2") : Application.DoEvents()
        TestSupport.AnswerDialogs()
        frm_m.ActiveControl = frm_m.bt_validate
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Equal({"0102030405", "0607080910"}, tbl.Select("id_cust = " & frm_c.h_lbl_id.Text, "id_phone").Select(Function(r) CStr(r("phone"))))
        frm_c.Close()
    End Sub

    ' Customers › Add: two mails, each with a note, typed one after the other into the grid's new row.
    <Fact>
    Public Sub Two_mails_with_notes_typed_into_the_add_forms_grid_are_saved()
        TestSupport.OpenData()
        Dim frm_c As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        frm_c.Show() : Application.DoEvents()
        Dim frm As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        frm.Show() : Application.DoEvents()
        frm.txt_1.Text = "Acme"
        Dim dgv As DataGridView = frm.dgv_mail
        dgv.Focus()
        For Each str_mail In {"a@acme.example", "b@acme.example"}
            dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("dgv_mail_col_1") : Application.DoEvents()
            dgv.BeginEdit(True) : dgv.EditingControl.Text = str_mail : dgv.EndEdit()
            dgv.CurrentCell = dgv.CurrentRow.Cells("dgv_mail_col_2") : Application.DoEvents()
            dgv.BeginEdit(True) : dgv.EditingControl.Text = "sales" : dgv.EndEdit() : Application.DoEvents()
        Next
        TestSupport.AnswerDialogs()
        frm.ActiveControl = frm.bt_validate
        frm.bt_validate.PerformClick() : Application.DoEvents()
        Dim tbl As New ds_frm.tbl_mailDataTable : m_bnd.adpt_mail.Fill(tbl)
        Assert.Equal({"a@acme.example sales", "b@acme.example sales"}, tbl.Select("id_cust = " & frm_c.h_lbl_id.Text, "id_mail").Select(Function(r) r("mail") & " " & r("mail_inf")))
        frm_c.Close()
    End Sub

    <Fact>
    Public Sub A_customer_without_a_name_is_refused_with_the_programs_message()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("", "", "x@y.z")
        Assert.Equal({"Mandatory data!"}, TestSupport.Shown)
        Assert.Equal(0, m_bnd.ds.tbl_cust.Rows.Count)
        Bralenix.My.MyProject.Forms.frm_customers_add.Close() : frm_c.Close()
    End Sub

    <Fact>
    Public Sub A_customer_is_modified_printed_and_deleted()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", "info@acme.example")
        Dim int_id As Integer = CInt(frm_c.h_lbl_id.Text)

        gstr_pass_1 = frm_c.h_lbl_id.Text
        Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.txt_1.Text = "Acme Ltd" : frm_m.txt_1.DataBindings("Text").WriteValue() ' as leaving the box does
        TestSupport.AnswerDialogs()
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        Assert.Equal("Acme Ltd", m_bnd.adpt_cust.GetData().FindByid_cust(int_id).cust_name)

        ' Print: the customer sheet goes through the report viewer to the printer.
        Assert.Contains("rpt_cust.rdlc", TestSupport.PrintedBy(frm_c.bt_print)) ' the viewer stand-in's print summary

        ' Delete, confirmed: the customer and its rows leave the database.
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm_c.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Null(m_bnd.adpt_cust.GetData().FindByid_cust(int_id))
        Assert.Equal(0, m_bnd.ds.tbl_mail.Select("id_cust = " & int_id).Length)
        frm_c.Close()
    End Sub

    ' f_cust_mdf then sub_cust_updt, as f_cust_add then sub_cust_updt, stores what the modify form shows.
    <Fact>
    Public Sub A_customer_modified_by_f_cust_mdf_is_stored_by_sub_cust_updt()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", Nothing)
        Dim int_id As Integer = CInt(frm_c.h_lbl_id.Text)
        gstr_pass_1 = frm_c.h_lbl_id.Text
        Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.txt_2.Text = "Lille"
        Assert.Equal("ok", m_records.f_cust_mdf())
        m_records.sub_cust_updt()
        Assert.Equal("Lille", m_bnd.adpt_cust.GetData().FindByid_cust(int_id).cust_compl)
        frm_m.Close() : frm_c.Close()
    End Sub

    ' Occasional with none, an estimate stored › Delete ended the program (filter on id_cust '' sub_flt leaves).
    <Fact>
    Public Sub Delete_on_an_Occasional_view_with_none_asks_and_deletes_nothing_with_an_estimate_stored()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("GAMMA", "", Nothing)
        Dim row = m_bnd.ds.tbl_est.NewRow()
        row("id_est") = 1 : row("id_cust") = CInt(frm_c.h_lbl_id.Text) : row("id_cont") = 0 : row("id_ord") = 0 : row("id_prs") = 1 : row("id_appli_leg") = 0
        m_bnd.ds.tbl_est.Rows.Add(row)
        frm_c.rb_occas.PerformClick() : Application.DoEvents()
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm_c.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Equal(2, TestSupport.Shown.Count) ' its question, then its Catch's error
        Assert.Contains("Input string was not in a correct format.", TestSupport.Shown(1))
        Assert.Equal(1, m_bnd.ds.tbl_cust.Rows.Count)
        frm_c.Close()
    End Sub

    ' The refusal gave "- invoices: 0" for a customer with an order and its invoice.
    <Fact>
    Public Sub Delete_of_a_customer_with_an_order_and_its_invoice_is_refused_with_both_counted()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("BETA", "", Nothing)
        Dim int_id As Integer = CInt(frm_c.h_lbl_id.Text)
        Dim row = m_bnd.ds.tbl_inv.NewRow() : row("id_inv") = 1 : row("id_cust") = int_id : m_bnd.ds.tbl_inv.Rows.Add(row)
        row = m_bnd.ds.tbl_ord.NewRow() : row("id_ord") = 1 : row("id_cust") = int_id : row("id_inv") = 1 : m_bnd.ds.tbl_ord.Rows.Add(row)
        TestSupport.AnswerDialogs()
        frm_c.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Contains("- orders: 1" & Chr(10) & "- purchases: 0" & Chr(10) & "- invoices: 1", Assert.Single(TestSupport.Shown))
        Assert.Equal(1, m_bnd.ds.tbl_cust.Rows.Count)
        frm_c.Close()
    End Sub

    ' Adds a supplier through frm_suppliers_add with an address and one service (English to English).
    Private Shared Function AddSupplier(str_name As String) As frm_suppliers
        Dim frm_s As frm_suppliers = Bralenix.My.MyProject.Forms.frm_suppliers
        If Not frm_s.Visible Then frm_s.Show() : Application.DoEvents()
        Dim frm As frm_suppliers_add = Bralenix.My.MyProject.Forms.frm_suppliers_add
        frm.Show() : Application.DoEvents()
        frm.txt_1.Text = str_name
        Dim int_id As Integer = CInt(frm.h_lbl_id.Text)
        Dim row As DataRow = m_bnd.ds.tbl_addr.NewRow()
        row("addr_1") = "2 Quay" : row("id_supp") = int_id
        m_bnd.ds.tbl_addr.Rows.Add(row)
        row = m_bnd.ds.tbl_srv.NewRow()
        row("id_srv") = 1 : row("id_supp") = int_id : row("srv_id_slng") = 1 : row("srv_id_tlng") = 1 : row("srv_word") = 0.12
        row("srv_judge") = True : row("srv_cons") = False : row("srv_sim") = False
        m_bnd.ds.tbl_srv.Rows.Add(row)
        TestSupport.AnswerDialogs()
        frm.bt_validate.PerformClick()
        Application.DoEvents()
        Return frm_s
    End Function

    <Fact>
    Public Sub A_supplier_added_with_a_service_is_browsed_listed_and_found_by_language_pair()
        TestSupport.OpenData()
        Dim frm_s = AddSupplier("Lingua")
        Assert.Equal({"The new record was added successfully."}, TestSupport.Shown)
        Assert.Equal("Lingua", frm_s.txt_1.Text)
        Assert.Equal(1, frm_s.dgv_services.Rows.Count)

        ' The web link checks the connection first: offline, the program's message and no browser.
        TestSupport.AnswerDialogs()
        GetType(frm_suppliers).GetMethod("lbl_link_web_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frm_s, {Nothing, Nothing})
        Assert.Equal(1, TestSupport.Shown.Count)

        Dim lst As lst_suppliers = Bralenix.My.MyProject.Forms.lst_suppliers
        lst.Show() : Application.DoEvents()
        Assert.StartsWith("Lingua", CStr(lst.dgv_list.Rows(0).Cells("dgv_list_col_1").Value)) ' name and complement
        lst.Close()

        Dim sel As frm_suppliers_sel = Bralenix.My.MyProject.Forms.frm_suppliers_sel
        sel.Show() : Application.DoEvents()
        sel.lst_l_source.SelectedValue = 1 : sel.lst_l_target.SelectedValue = 1 : Application.DoEvents()
        Assert.Equal(1, m_bnd.bnds_supp_sel.Count)
        Assert.Contains("rpt_supp_sel.rdlc", TestSupport.PrintedBy(sel.bt_print)) ' the selection printed
        Assert.Equal({"Remaining printings: 20"}, TestSupport.Shown)
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(sel.chb_con, {EventArgs.Empty}) ' ticked by a click: consecutive only
        Assert.Equal(0, m_bnd.bnds_supp_sel.Count)
        sel.Close() : frm_s.Close()
    End Sub

    ' The browse screen clears the address boxes of a supplier without an address.
    <Fact>
    Public Sub A_supplier_without_address_is_browsed_without_the_previous_ones()
        TestSupport.OpenData()
        Dim frm_s = AddSupplier("Lingua")
        frm_s.sub_flt(99)
        Assert.Equal("", frm_s.txt_addr_1.Text)
        frm_s.Close()
    End Sub

    <Fact>
    Public Sub A_supplier_is_modified_printed_and_deleted()
        TestSupport.OpenData()
        Dim frm_s = AddSupplier("Lingua")
        Dim int_id As Integer = CInt(frm_s.h_lbl_id.Text)

        gstr_pass_1 = frm_s.h_lbl_id.Text
        Dim frm_m As frm_suppliers_mdf = Bralenix.My.MyProject.Forms.frm_suppliers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.txt_1.Text = "Lingua Ltd" : frm_m.txt_1.DataBindings("Text").WriteValue()
        frm_m.txt_link_web.Text = "http://lingua.example" : frm_m.txt_link_web.DataBindings("Text").WriteValue()
        TestSupport.AnswerDialogs()
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        Assert.Equal({"Lingua Ltd", "http://lingua.example"}, {m_bnd.adpt_supp.GetData().FindByid_supp(int_id).supp_name, m_bnd.adpt_supp.GetData().FindByid_supp(int_id).supp_web})

        Assert.Contains("tbl_srv_rpt: 1 rows", TestSupport.PrintedBy(frm_s.bt_print))

        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm_s.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Null(m_bnd.adpt_supp.GetData().FindByid_supp(int_id))
        Assert.Equal(0, m_bnd.ds.tbl_srv.Select("id_supp = " & int_id).Length)
        frm_s.Close()
    End Sub

    ' Customers › Modify: Occasional then Regular, and both ticks, clicked each way, are stored.
    <Fact>
    Public Sub Modify_stores_Occasional_or_Regular_and_the_ticks_clicked()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", "info@acme.example")
        Dim int_id As Integer = CInt(frm_c.h_lbl_id.Text)
        For Each str_yn In {"n", "y"}
            gstr_pass_1 = CStr(int_id)
            Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
            frm_m.Show() : Application.DoEvents()
            If str_yn = "n" Then frm_m.rb_occas.PerformClick() Else frm_m.rb_regular.PerformClick()
            For Each cbx In {frm_m.cbx_direct, frm_m.cbx_logo}
                If cbx.Checked <> (str_yn = "n") Then ClickBox(cbx) ' ticked with Occasional, unticked with Regular
            Next
            TestSupport.AnswerDialogs()
            frm_m.bt_validate.PerformClick() : Application.DoEvents()
            Dim row = m_bnd.adpt_cust.GetData().FindByid_cust(int_id)
            Assert.Equal({str_yn, If(str_yn = "n", "y", "n"), If(str_yn = "n", "y", "n")}, {row.cust_reg, row.cust_direct, row.cust_logo})
        Next
        frm_c.Close()
    End Sub

    ' Suppliers › Modify opens with the legal form stored and stores a new one and the CA tick clicked; the screen then
    ' shows a supplier unticked right after a ticked one unticked.
    <Fact>
    Public Sub Modify_stores_the_legal_form_and_the_CA_tick_and_the_screen_shows_each_suppliers_own_tick()
        TestSupport.OpenData()
        Dim frm_s = AddSupplier("Beta")
        Dim frm_add As frm_suppliers_add = Bralenix.My.MyProject.Forms.frm_suppliers_add
        frm_add.Show() : Application.DoEvents()
        frm_add.txt_1.Text = "Alpha" : frm_add.txt_status.Text = "SARL"
        TestSupport.AnswerDialogs()
        frm_add.bt_validate.PerformClick() : Application.DoEvents()
        Dim int_id As Integer = CInt(frm_s.h_lbl_id.Text)

        gstr_pass_1 = CStr(int_id)
        Dim frm_m As frm_suppliers_mdf = Bralenix.My.MyProject.Forms.frm_suppliers_mdf
        frm_m.Show() : Application.DoEvents()
        Assert.Equal("SARL", frm_m.txt_status.Text)
        frm_m.txt_status.Text = "SAS" : frm_m.txt_status.DataBindings("Text").WriteValue() ' as leaving the box does
        ClickBox(frm_m.cbx_direct)
        TestSupport.AnswerDialogs()
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        Dim row = m_bnd.adpt_supp.GetData().FindByid_supp(int_id)
        Assert.Equal({"y", "SAS"}, {row.supp_cat, row.supp_status})

        frm_s.lst_listing.SelectedIndex = frm_s.lst_listing.FindString("Alpha") : Application.DoEvents()
        frm_s.lst_listing.SelectedIndex = frm_s.lst_listing.FindString("Beta") : Application.DoEvents()
        Assert.False(frm_s.cbx_direct.Checked)
        frm_s.Close()
    End Sub

    ' A click on a tick box, as the mouse gives it (the tick toggles, then Click).
    Private Shared Sub ClickBox(cbx As CheckBox)
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cbx, {EventArgs.Empty})
    End Sub

    ' Start screen › Customers › Add (modal, as the program opens it): the name and one address typed
    ' into the grid's new row, then Validate.
    Private Shared Sub sub_add_modal(str_name As String, str_addr As String)
        Dim frm_add As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        Dim h As EventHandler = Nothing
        h = Sub()
                RemoveHandler frm_add.Shown, h
                frm_add.BeginInvoke(Sub()
                                        frm_add.txt_1.Text = str_name
                                        Dim dgv As DataGridView = frm_add.dgv_addr
                                        dgv.Focus()
                                        dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("addr_1") : Application.DoEvents()
                                        dgv.BeginEdit(True) : dgv.EditingControl.Text = str_addr : dgv.EndEdit()
                                        frm_add.ActiveControl = frm_add.bt_validate ' the click takes the focus first
                                        frm_add.bt_validate.PerformClick()
                                    End Sub)
            End Sub
        AddHandler frm_add.Shown, h
        TestSupport.AnswerDialogs()
        Bralenix.My.MyProject.Forms.frm_customers.bt_add_Click(Nothing, Nothing)
    End Sub

    ' A profile (no setup guide), then the start screen's Customers.
    Private Shared Sub sub_open_customers()
        TestSupport.OpenData()
        Dim row_prs = m_bnd.ds.tbl_prs.NewRow() : row_prs("id_prs") = 1 : row_prs("prs_profil") = "MAIN"
        m_bnd.ds.tbl_prs.Rows.Add(row_prs)
        m_bnd.adpt_prs.Update(m_bnd.ds.tbl_prs) ' (no setup guide)
        gstr_pass_1 = "lng"
        Bralenix.My.MyProject.Forms.frm_01_mdi.Show() : Application.DoEvents()
        CType(Bralenix.My.MyProject.Forms.frm_start.Controls.Find("bt_cmd_5", True)(0), Button).PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Customers_are_added_one_after_another_from_the_start_screen()
        sub_open_customers()
        sub_add_modal("Acme", "1 Main Street")
        Assert.Equal({"The new record was added successfully."}, TestSupport.Shown)
        ' the second one opens while the first one's address is shown
        sub_add_modal("Beta", "9 Road")
        Assert.Equal({"The new record was added successfully."}, TestSupport.Shown)
        Assert.Equal({"1 1 Main Street", "2 9 Road"}, m_bnd.adpt_addr.GetData().Select("", "id_addr").Select(Function(r) r("id_cust") & " " & r("addr_1")))
        Bralenix.My.MyProject.Forms.frm_01_mdi.Close()
    End Sub

    <Fact>
    Public Sub The_customers_list_is_printed_and_a_row_opens_the_customer_card()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", "info@acme.example")
        Dim lst As lst_customers = Bralenix.My.MyProject.Forms.lst_customers
        lst.Show() : Application.DoEvents()
        Assert.Contains("rpt_cust_lst.rdlc", TestSupport.PrintedBy(lst.bt_print))
        Assert.Equal({"Remaining printings: 20"}, TestSupport.Shown)

        ' A double click on a row opens the customer's card (modal) on that customer.
        Dim str_card As String = Nothing
        Dim h As EventHandler = Nothing
        h = Sub(o, e)
                RemoveHandler Bralenix.My.MyProject.Forms.frm_customers_cst.Shown, h
                Dim frm = DirectCast(o, frm_customers_cst)
                frm.BeginInvoke(Sub()
                                    str_card = frm.lbl_id.Text & " " & frm.txt_1.Text
                                    frm.Close()
                                End Sub)
            End Sub
        AddHandler Bralenix.My.MyProject.Forms.frm_customers_cst.Shown, h
        lst.dgv_list.CurrentCell = lst.dgv_list.Rows(0).Cells("dgv_list_col_1")
        GetType(lst_customers).GetMethod("dgv_list_DoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lst, {Nothing, Nothing})
        Assert.Equal("0001 Acme", str_card)

        ' Occasional lists none: a double click on the empty list opens nothing (it threw, no row being current).
        lst.rb_list_3.PerformClick() : Application.DoEvents()
        str_card = Nothing
        AddHandler Bralenix.My.MyProject.Forms.frm_customers_cst.Shown, h
        GetType(lst_customers).GetMethod("dgv_list_DoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lst, {Nothing, Nothing})
        RemoveHandler Bralenix.My.MyProject.Forms.frm_customers_cst.Shown, h
        Assert.Null(str_card)
        lst.Close() : frm_c.Close()
    End Sub

    ' Customers › Add while another customer is browsed, a phone typed, then corrected and Validate clicked with the cell in
    ' edit: the saves leave the other customer's rows as they were.
    <Fact>
    Public Sub Adding_customers_leaves_the_other_customers_rows_as_they_were()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", "info@acme.example")
        Dim frm As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        frm.Show() : Application.DoEvents()
        frm.txt_1.Text = "Foxtrot"
        Dim dgv As DataGridView = frm.dgv_phone
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("dgv_phone_col_1") : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "0999" : dgv.EndEdit()
        dgv.CurrentCell = dgv.CurrentRow.Cells("dgv_phone_col_2") : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "office" : dgv.EndEdit() : Application.DoEvents()
        dgv.CurrentCell = dgv.Rows(0).Cells("dgv_phone_col_1") : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "0998" ' corrected
        TestSupport.AnswerDialogs()
        frm.bt_validate.PerformClick() : Application.DoEvents()
        AddCustomer("Golf", "", Nothing)
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Equal({"1 0102030405", "2 0998"}, tbl.Select("id_cust > 0", "id_phone").Select(Function(r) r("id_cust") & " " & r("phone")))
        frm_c.Close()
    End Sub

    ' Customers › Modify: a phone ticked (Mono's tick holds True) is deleted, confirmed, and leaves the table on Validate.
    <Fact>
    Public Sub A_ticked_phone_is_deleted_in_modify()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", "info@acme.example")
        gstr_pass_1 = frm_c.h_lbl_id.Text
        Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.tbc_1.SelectTab(1) : Application.DoEvents()
        frm_m.dgv_phone.Rows(0).Cells("col_phone_sel").Value = True
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm_m.bt_dlt_phone.PerformClick() : Application.DoEvents()
        Assert.Equal({"CAUTION! - DANGER!" & vbLf & "This action cannot be undone." & vbLf & vbLf & "Do you wish to proceed anyway?"}, TestSupport.Shown)
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Equal(0, tbl.Select("id_cust = " & frm_c.h_lbl_id.Text).Length)
        frm_c.Close()
    End Sub

    ' Customers › Modify › Cancel, then a click into a grid's new row and Validate: the customer's rows stay as stored, no
    ' blank one added.
    <Fact>
    Public Sub Modify_cancelled_then_validated_stores_the_rows_as_they_were()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", "info@acme.example")
        gstr_pass_1 = frm_c.h_lbl_id.Text
        Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm_m.Show() : Application.DoEvents()
        TestSupport.AnswerDialogs()
        frm_m.bt_cancel.PerformClick() : Application.DoEvents()
        frm_m.tbc_1.SelectTab(1) : Application.DoEvents()
        Dim dgv As DataGridView = frm_m.dgv_phone
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("dgv_phone_col_1") : Application.DoEvents() ' clicked into, nothing typed
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        Assert.Empty(TestSupport.Shown)
        Dim tbl As New ds_frm.tbl_mailDataTable : m_bnd.adpt_mail.Fill(tbl)
        Assert.Equal({"info@acme.example"}, tbl.Select("", "id_mail").Select(Function(r) r("mail") & ""))
        Dim tbl_phone As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl_phone)
        Assert.Equal({"0102030405"}, tbl_phone.Select("id_cust > 0", "id_phone").Select(Function(r) r("phone") & ""))
        frm_c.Close()
    End Sub

    ' Customers › Modify › Validate on the second customer, then Add › Cancel, then Modify › Validate: the screen is on the
    ' customer modified and the modify form on its own rows, and no row is lost (the list kept no row selected after the save,
    ' the cancel refiltered on nothing: the shared sources stayed on the number cancelled and Modify opened on blank rows).
    <Fact>
    Public Sub Modify_after_a_modify_and_an_add_cancelled_opens_on_the_customers_own_rows()
        TestSupport.OpenData()
        AddCustomer("Acme", "", "info@acme.example")
        Dim frm_c = AddCustomer("Beta", "", "info@beta.example")
        For Each bln_add As Boolean In {False, True}
            If bln_add Then Bralenix.My.MyProject.Forms.frm_customers_add.Show() : Application.DoEvents() : Bralenix.My.MyProject.Forms.frm_customers_add.bt_cancel.PerformClick() : Application.DoEvents()
            gstr_pass_1 = frm_c.h_lbl_id.Text
            Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
            frm_m.Show() : Application.DoEvents()
            Assert.Equal({"Beta", "info@beta.example"}, {frm_m.txt_1.Text, frm_m.dgv_mail.Rows(0).Cells("dgv_mail_col_1").Value})
            TestSupport.AnswerDialogs()
            frm_m.bt_validate.PerformClick() : Application.DoEvents()
            Assert.Equal({"Beta", "info@beta.example"}, {frm_c.txt_1.Text, frm_c.dgv_mail.Rows(0).Cells("dgv_mail_col_1").Value})
        Next
        Dim tbl As New ds_frm.tbl_mailDataTable : m_bnd.adpt_mail.Fill(tbl)
        Assert.Equal({"info@acme.example", "info@beta.example"}, tbl.Select("", "id_mail").Select(Function(r) r("mail") & ""))
        frm_c.Close()
    End Sub

    ' Customers › Modify › Tab from the stored phone's note, Suppliers › Modify › Tab from the stored address's country, then a
    ' text typed › Validate: each is stored (Tab went into the address's id columns, where SendKeys does not move on under Mono,
    ' and from the phone's note, the hidden id columns after it, onto no cell: the text went nowhere), and the suppliers screen
    ' shows that supplier's addresses.
    <Fact>
    Public Sub Modify_text_typed_after_Tab_from_a_stored_rows_last_cell_is_stored()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", "info@acme.example")
        gstr_pass_1 = frm_c.h_lbl_id.Text
        Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.tbc_1.SelectTab(1) : Application.DoEvents()
        TypeWithTab(frm_m.dgv_phone, frm_m.dgv_phone.Rows(0).Cells("dgv_phone_col_2"), {"office", "0607"})
        frm_m.ActiveControl = frm_m.bt_validate
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        frm_c.Close()
        Dim frm_s = AddSupplier("Lingua")
        gstr_pass_1 = frm_s.h_lbl_id.Text
        Dim frm_sm As frm_suppliers_mdf = Bralenix.My.MyProject.Forms.frm_suppliers_mdf
        frm_sm.Show() : Application.DoEvents()
        TypeWithTab(frm_sm.dgv_addr, frm_sm.dgv_addr.Rows(0).Cells("addr_country"), {"France", "7 Place Bellecour"})
        frm_sm.ActiveControl = frm_sm.bt_validate
        frm_sm.bt_validate.PerformClick() : Application.DoEvents()
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Equal({"0102030405 office", "0607 "}, tbl.Select("id_cust > 0", "id_phone").Select(Function(r) r("phone") & " " & r("phone_inf")))
        Dim tbl_addr As New ds_frm.tbl_addrDataTable : m_bnd.adpt_addr.Fill(tbl_addr)
        Assert.Equal({"2 Quay France", "7 Place Bellecour "}, tbl_addr.Select("id_supp > 0", "id_addr").Select(Function(r) r("addr_1") & " " & r("addr_country")))
        Assert.Equal({"Lingua", "7 Place Bellecour", "1/2"}, {frm_s.txt_1.Text, frm_s.txt_addr_1.Text, frm_s.lbl_addr_nb.Text})
        frm_s.Close()
    End Sub

    ' Suppliers › Modify › Services: the new row entered (as Tab from a service's notes does), nothing typed › Validate: no service
    ' is added (Mono's new row entered is a record, and its 0s were stored as a service).
    <Fact>
    Public Sub Modify_the_services_new_row_entered_and_left_untyped_adds_no_service()
        Dim frm_sm As frm_suppliers_mdf = OpenSupplierModifyServices()
        Dim dgv As DataGridView = frm_sm.dgv_services
        dgv.Focus() : dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells(0) : Application.DoEvents()
        TestSupport.AnswerDialogs()
        frm_sm.bt_validate.PerformClick() : Application.DoEvents()
        Assert.Single(m_bnd.adpt_srv.GetData().Select("id_supp = " & gstr_pass_1))
        Bralenix.My.MyProject.Forms.frm_suppliers.Close()
    End Sub

    ' Suppliers › Modify › Services: a service typed into the new row, Tab from its notes › Validate: it is stored with its source
    ' language (the grid rebuilt as the service ended ended its edit again on its source pick, shown without its name: it stored 0).
    <Fact>
    Public Sub Modify_a_service_typed_on_with_Tab_is_stored_with_its_source_language()
        Dim frm_sm As frm_suppliers_mdf = OpenSupplierModifyServices()
        Dim dgv As DataGridView = frm_sm.dgv_services
        TypeWithTab(dgv, dgv.Rows(dgv.NewRowIndex).Cells("dgv_services_col_1"), Service("es-cs"))
        frm_sm.ActiveControl = frm_sm.bt_validate
        frm_sm.bt_validate.PerformClick() : Application.DoEvents()
        Bralenix.My.MyProject.Forms.frm_suppliers.Close()
        Assert.Equal({"es-cs 1"}, m_bnd.adpt_srv.GetData().Select("id_supp = " & gstr_pass_1 & " AND srv_note = 'es-cs'").Select(Function(r) r("srv_note") & " " & r("srv_id_slng")))
    End Sub

    ' Cust. info (modal, as the estimates and orders screens open it): the card of a customer without invoicing address,
    ' opened after one with it, shows none.
    <Fact>
    Public Sub The_customer_card_shows_no_invoicing_address_of_the_customer_shown_before()
        TestSupport.OpenData()
        AddCustomer("Acme", "", "info@acme.example")
        Dim frm_c = AddCustomer("Beta", "", Nothing)
        Dim lst_seen As New List(Of String)
        For Each str_id In {"1", "2"}
            Dim frm As frm_customers_cst = Bralenix.My.MyProject.Forms.frm_customers_cst
            Dim h As EventHandler = Nothing
            h = Sub(o, e)
                    RemoveHandler frm.Shown, h
                    frm.BeginInvoke(Sub()
                                        lst_seen.Add(frm.txt_1.Text & " " & frm.txt_faddr_1.Text)
                                        frm.bt_close.PerformClick()
                                    End Sub)
                End Sub
            AddHandler frm.Shown, h
            gstr_pass_1 = str_id
            m_functions.sub_open_modal(frm)
        Next
        Assert.Equal({"Acme PO Box 9", "Beta "}, lst_seen)
        frm_c.Close()
    End Sub

    ' Customers › Add › Cancel after a phone was typed and a fax half typed (Tab out of its first cell only): the next
    ' customer added gets neither.
    <Fact>
    Public Sub A_phone_typed_into_a_cancelled_add_is_not_given_to_the_next_customer()
        TestSupport.OpenData()
        Dim frm_c As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        frm_c.Show() : Application.DoEvents()
        Dim frm As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        frm.Show() : Application.DoEvents()
        Dim dgv As DataGridView = frm.dgv_phone
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("dgv_phone_col_1") : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "0999" : dgv.EndEdit()
        dgv.CurrentCell = dgv.CurrentRow.Cells("dgv_phone_col_2") : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "office" : dgv.EndEdit() : Application.DoEvents()
        dgv = frm.dgv_fax
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("dgv_fax_col_1") : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "0998" : dgv.EndEdit()
        dgv.CurrentCell = dgv.CurrentRow.Cells("dgv_fax_col_2") : Application.DoEvents()
        frm.bt_cancel.PerformClick() : Application.DoEvents()
        AddCustomer("Golf", "", Nothing)
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Empty(tbl.Select("id_cust > 0"))
        Dim tbl_fax As New ds_frm.tbl_faxDataTable : m_bnd.adpt_fax.Fill(tbl_fax)
        Assert.Empty(tbl_fax.Select("id_cust > 0"))
        frm_c.Close()
    End Sub

    ' Customers › Add: three contacts typed in reverse name order, each ended by Tab out of its last cell, are all stored.
    <Fact>
    Public Sub Three_contacts_typed_in_reverse_name_order_are_stored()
        TestSupport.OpenData()
        Dim frm_c As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        frm_c.Show() : Application.DoEvents()
        Dim frm As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        frm.Show() : Application.DoEvents()
        frm.txt_1.Text = "Acme"
        Dim dgv As DataGridView = frm.dgv_contacts
        dgv.Focus()
        For Each str_name In {"Zulu", "Mike", "Alpha"}
            dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("dgv_contacts_col_1") : Application.DoEvents()
            For Each i In Enumerable.Range(1, 7)
                dgv.CurrentCell = dgv.CurrentRow.Cells("dgv_contacts_col_" & i)
                dgv.BeginEdit(True) : dgv.EditingControl.Text = str_name & i
            Next
            dgv.CurrentCell = dgv.CurrentRow.Cells("dgv_contacts_col_id") : Application.DoEvents() ' Tab
        Next
        TestSupport.AnswerDialogs()
        frm.ActiveControl = frm.bt_validate
        frm.bt_validate.PerformClick() : Application.DoEvents()
        Dim tbl As New ds_frm.tbl_contDataTable : m_bnd.adpt_cont.Fill(tbl)
        Assert.Equal({"Zulu2", "Mike2", "Alpha2"}, tbl.Select("", "id_cont").Select(Function(r) r("cont_fname") & ""))
        frm_c.Close()
    End Sub

    ' Suppliers › List rebuilds the contact directory with a row per phone: the supplier's sheet prints
    ' after it, a line per phone.
    <Fact>
    Public Sub A_supplier_sheet_prints_after_the_suppliers_list()
        TestSupport.OpenData()
        Dim frm_s = AddSupplier("Lingua")
        For Each str_phone In {"111", "112"}
            Dim row As DataRow = m_bnd.ds.tbl_phone.NewRow()
            row("phone") = str_phone : row("id_supp") = CInt(frm_s.h_lbl_id.Text) : row("id_cust") = 0
            m_bnd.ds.tbl_phone.Rows.Add(row)
        Next
        m_bnd.adpt_phone.Update(m_bnd.ds.tbl_phone)
        Dim lst As lst_suppliers = Bralenix.My.MyProject.Forms.lst_suppliers
        lst.Show() : Application.DoEvents()
        lst.Close()
        Assert.Contains("tbl_supp_lst: 2 rows", TestSupport.PrintedBy(frm_s.bt_print))
        Assert.Equal({"Remaining printings: 20"}, TestSupport.Shown)
        frm_s.Close()
    End Sub

    ' Suppliers › Modify: of two services and two phones, a ticked one of each (a ticked cell holds True
    ' under Mono) is deleted, and Validate stores it.
    <Fact>
    Public Sub A_ticked_service_and_phone_are_deleted_by_the_modify_form()
        TestSupport.OpenData()
        Dim frm_s = AddSupplier("Lingua")
        Dim int_id As Integer = CInt(frm_s.h_lbl_id.Text)
        For Each str_phone In {"111", "112"}
            Dim row As DataRow = m_bnd.ds.tbl_phone.NewRow()
            row("phone") = str_phone : row("id_supp") = int_id : row("id_cust") = 0
            m_bnd.ds.tbl_phone.Rows.Add(row)
        Next
        m_bnd.adpt_phone.Update(m_bnd.ds.tbl_phone)
        Dim row_srv As DataRow = m_bnd.ds.tbl_srv.NewRow()
        row_srv("id_srv") = 9 : row_srv("id_supp") = int_id : row_srv("srv_id_slng") = 1 : row_srv("srv_id_tlng") = 1 : row_srv("srv_note") = "second"
        m_bnd.ds.tbl_srv.Rows.Add(row_srv)
        m_bnd.adpt_srv.Update(m_bnd.ds.tbl_srv)
        gstr_pass_1 = frm_s.h_lbl_id.Text
        Dim frm_m As frm_suppliers_mdf = Bralenix.My.MyProject.Forms.frm_suppliers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.tbc_1.SelectTab(4) : Application.DoEvents() ' Services
        frm_m.dgv_services.CurrentCell = frm_m.dgv_services.Rows(1).Cells(2) ' the tick is left for another row, as by a click
        frm_m.dgv_services.Rows(0).Cells("col_services_sel").Value = True
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm_m.bt_dlt_srv.PerformClick() : Application.DoEvents()
        frm_m.tbc_1.SelectTab(1) : Application.DoEvents() ' Phone - Fax - E-mail
        frm_m.dgv_phone.CurrentCell = frm_m.dgv_phone.Rows(0).Cells(1)
        frm_m.dgv_phone.Rows(1).Cells("col_phone_sel").Value = True
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm_m.bt_dlt_phone.PerformClick() : Application.DoEvents()
        TestSupport.AnswerDialogs()
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        Dim tbl_srv As New ds_frm.tbl_srvDataTable : m_bnd.adpt_srv.Fill(tbl_srv)
        Dim tbl_phone As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl_phone)
        Assert.Equal({"second"}, tbl_srv.Select("id_supp = " & int_id).Select(Function(r) CStr(r("srv_note"))))
        Assert.Equal({"111"}, tbl_phone.Select("id_supp = " & int_id).Select(Function(r) CStr(r("phone"))))
        frm_s.Close()
    End Sub

    ' Suppliers › List: the card of a supplier shows its services' languages, that of a supplier without
    ' address no address; once it is closed, the main screen shows the supplier its list has selected.
    <Fact>
    Public Sub The_supplier_card_shows_its_own_languages_and_address_and_the_main_screen_its_own_supplier()
        TestSupport.OpenData()
        Dim frm_s = AddSupplier("Lingua")
        Dim frm_add As frm_suppliers_add = Bralenix.My.MyProject.Forms.frm_suppliers_add
        frm_add.Show() : Application.DoEvents()
        frm_add.txt_1.Text = "Beta"
        TestSupport.AnswerDialogs()
        frm_add.bt_validate.PerformClick() : Application.DoEvents()
        frm_s.lst_listing.SelectedIndex = frm_s.lst_listing.FindString("Lingua") : Application.DoEvents()
        Dim lst As lst_suppliers = Bralenix.My.MyProject.Forms.lst_suppliers
        lst.Show() : Application.DoEvents()
        Dim str_card As New List(Of String)
        Dim h As EventHandler = Sub(o, e)
                                    Dim frm = DirectCast(o, frm_suppliers_cst)
                                    frm.BeginInvoke(Sub()
                                                        str_card.Add(frm.txt_1.Text & " " & frm.txt_addr_1.Text & " " & String.Join(" ", frm.dgv_services.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("dgv_services_col_1").Value & ">" & r.Cells("dgv_services_col_2").Value)))
                                                        frm.Close()
                                                    End Sub)
                                End Sub
        For Each str_name In {"Lingua", "Beta"}
            AddHandler Bralenix.My.MyProject.Forms.frm_suppliers_cst.Shown, h
            Dim dgvr = lst.dgv_list.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("dgv_list_col_1").Value).StartsWith(str_name))
            lst.dgv_list.CurrentCell = dgvr.Cells("dgv_list_col_1")
            GetType(lst_suppliers).GetMethod("dgv_list_DoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lst, {Nothing, Nothing})
        Next
        Assert.Equal({"Lingua 2 Quay ENGLISH>ENGLISH", "Beta  "}, str_card)
        Assert.Equal({"Lingua", "2 Quay"}, {frm_s.txt_1.Text, frm_s.txt_addr_1.Text})
        lst.Close() : frm_s.Close()
    End Sub

    ' Tools › Send e-mail › Suppliers: the address book lists the suppliers by name.
    <Fact>
    Public Sub The_mail_dialog_lists_suppliers_by_name()
        TestSupport.OpenData()
        Dim frm_s = AddSupplier("Lingua")
        Dim row As DataRow = m_bnd.ds.tbl_mail.NewRow()
        row("mail") = "info@lingua.example" : row("id_supp") = CInt(frm_s.h_lbl_id.Text) : row("id_cust") = 0
        m_bnd.ds.tbl_mail.Rows.Add(row)
        m_bnd.adpt_mail.Update(m_bnd.ds.tbl_mail)
        m_bnd.adpt_mail_cust_supp.Fill(m_bnd.ds_list.tbl_mail_cust_supp)
        Dim frm As frm_mail = Bralenix.My.MyProject.Forms.frm_mail
        frm.Show() : Application.DoEvents()
        frm.rb_supp.PerformClick() : Application.DoEvents()
        Assert.Equal({"Lingua info@lingua.example"}, frm.dgv_list.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value))
        frm.Close() : frm_s.Close()
    End Sub

    ' Customers › List › a row's card, closed: the Customers screen behind shows again the customer its listing holds
    ' (the card filtered the sources that screen shares to its own customer).
    <Fact>
    Public Sub The_customers_screen_shows_its_listings_customer_again_once_the_card_from_the_list_is_closed()
        sub_open_customers()
        sub_add_modal("Acme", "1 Main Street")
        sub_add_modal("Beta", "9 Road")
        Dim frm_c As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        frm_c.lst_listing.SelectedIndex = 0 : Application.DoEvents() ' Acme
        Dim lst As lst_customers = Bralenix.My.MyProject.Forms.lst_customers
        lst.Show() : Application.DoEvents()
        Dim h As EventHandler = Nothing
        h = Sub(o, e)
                RemoveHandler Bralenix.My.MyProject.Forms.frm_customers_cst.Shown, h
                Dim frm = DirectCast(o, frm_customers_cst)
                frm.BeginInvoke(Sub() frm.bt_close.PerformClick())
            End Sub
        AddHandler Bralenix.My.MyProject.Forms.frm_customers_cst.Shown, h
        lst.dgv_list.CurrentCell = lst.dgv_list.Rows(1).Cells("dgv_list_col_1") ' Beta
        GetType(lst_customers).GetMethod("dgv_list_DoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lst, {Nothing, Nothing})
        lst.Close()
        Assert.Equal("Acme 1 Main Street", frm_c.txt_1.Text & " " & frm_c.txt_addr_1.Text)
        Bralenix.My.MyProject.Forms.frm_01_mdi.Close()
    End Sub

    ' Suppliers › Selection, closed and opened again: each double-click on a row opens the supplier's card
    ' (under Mono, the lists still bound to the language list of an earlier Selection once failed it).
    <Fact>
    Public Sub Selection_opened_again_opens_the_card_at_each_double_click()
        TestSupport.OpenData()
        Dim frm_s = AddSupplier("Lingua")
        Dim str_card As New List(Of String)
        Dim h As EventHandler = Sub(o, e)
                                    Dim frm = DirectCast(o, frm_suppliers_cst)
                                    frm.BeginInvoke(Sub()
                                                        str_card.Add(frm.txt_1.Text)
                                                        frm.Close()
                                                    End Sub)
                                End Sub
        TestSupport.AnswerDialogs()
        For Each int_cards In {1, 2}
            Dim sel As frm_suppliers_sel = Bralenix.My.MyProject.Forms.frm_suppliers_sel
            sel.Show() : Application.DoEvents()
            For i = 1 To int_cards
                AddHandler Bralenix.My.MyProject.Forms.frm_suppliers_cst.Shown, h
                GetType(frm_suppliers_sel).GetMethod("dgv_services_DoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(sel, {Nothing, Nothing})
            Next
            sel.Close() : Application.DoEvents()
        Next
        Assert.Equal({"Lingua", "Lingua", "Lingua"}, str_card)
        Assert.Empty(TestSupport.Shown)
        frm_s.Close()
    End Sub

    ' A customer added as by AddCustomer, with a second phone (112) stored.
    Private Shared Function AddCustomerTwoPhones() As frm_customers
        Dim frm_c = AddCustomer("Acme", "", "info@acme.example")
        Dim row As DataRow = m_bnd.ds.tbl_phone.NewRow()
        row("phone") = "112" : row("id_cust") = CInt(frm_c.h_lbl_id.Text) : row("id_supp") = 0
        m_bnd.ds.tbl_phone.Rows.Add(row) : m_bnd.adpt_phone.Update(m_bnd.ds.tbl_phone)
        Return frm_c
    End Function

    ' Customers › Modify › Cancel after a phone half typed under two stored ones, then a phone typed and Validate: the two
    ' and the new one are stored.
    <Fact>
    Public Sub Modify_cancelled_with_a_phone_half_typed_keeps_the_stored_phones()
        TestSupport.OpenData()
        Dim frm_c = AddCustomerTwoPhones()
        gstr_pass_1 = frm_c.h_lbl_id.Text
        Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.tbc_1.SelectTab(1) : Application.DoEvents()
        Dim dgv As DataGridView = frm_m.dgv_phone
        dgv.Focus()
        TestSupport.AnswerDialogs()
        For Each str_phone In {"0999", "0607"}
            dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("dgv_phone_col_1") : Application.DoEvents()
            dgv.BeginEdit(True) : dgv.EditingControl.Text = str_phone : dgv.EndEdit()
            dgv.CurrentCell = dgv.CurrentRow.Cells("dgv_phone_col_2") : Application.DoEvents()
            If str_phone = "0999" Then frm_m.ActiveControl = frm_m.bt_cancel : frm_m.bt_cancel.PerformClick() : Application.DoEvents()
        Next
        frm_m.ActiveControl = frm_m.bt_validate
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        Assert.Empty(TestSupport.Shown)
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Equal({"0102030405", "0607", "112"}, tbl.Select("id_cust > 0", "phone").Select(Function(r) CStr(r("phone"))))
        frm_c.Close()
    End Sub

    ' Customers › List rebuilds the contact directory with a row per phone: the customer's sheet prints after it, a line per phone.
    <Fact>
    Public Sub A_customer_sheet_prints_after_the_customers_list()
        TestSupport.OpenData()
        Dim frm_c = AddCustomerTwoPhones()
        Dim lst As lst_customers = Bralenix.My.MyProject.Forms.lst_customers
        lst.Show() : Application.DoEvents()
        lst.Close()
        Assert.Contains("tbl_cust_lst: 2 rows", TestSupport.PrintedBy(frm_c.bt_print))
        frm_c.Close()
    End Sub

    ' Customers › Modify: of three mails, the one ticked is deleted, not the one clicked last (it was deleted with it).
    <Fact>
    Public Sub The_mail_ticked_is_deleted_and_not_the_mail_clicked()
        TestSupport.OpenData()
        Dim frm_c = AddCustomer("Acme", "", "a@acme.example")
        For Each str_mail In {"b@acme.example", "c@acme.example"}
            Dim row As DataRow = m_bnd.ds.tbl_mail.NewRow()
            row("mail") = str_mail : row("id_cust") = CInt(frm_c.h_lbl_id.Text) : row("id_supp") = 0
            m_bnd.ds.tbl_mail.Rows.Add(row)
        Next
        m_bnd.adpt_mail.Update(m_bnd.ds.tbl_mail)
        gstr_pass_1 = frm_c.h_lbl_id.Text
        Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.tbc_1.SelectTab(1) : Application.DoEvents()
        frm_m.dgv_mail.Rows(1).Cells("col_mail_sel").Value = True ' ticked, as Mono's cell holds it
        frm_m.dgv_mail.CurrentCell = frm_m.dgv_mail.Rows(0).Cells("dgv_mail_col_1") : Application.DoEvents() ' then the first mail clicked
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm_m.bt_dlt_mail.PerformClick() : Application.DoEvents()
        TestSupport.AnswerDialogs()
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        Dim tbl As New ds_frm.tbl_mailDataTable : m_bnd.adpt_mail.Fill(tbl)
        Assert.Equal({"a@acme.example", "c@acme.example"}, tbl.Select("id_cust = " & frm_c.h_lbl_id.Text, "id_mail").Select(Function(r) r("mail") & ""))
        frm_c.Close()
    End Sub

    ' Suppliers › Modify: the first of three services ticked and deleted, the services left show their own languages and no tick
    ' (Mono kept the deleted service's languages and the tick at its row, and the next delete took the service moved up).
    <Fact>
    Public Sub The_services_left_after_a_delete_show_their_own_languages_and_no_tick()
        TestSupport.OpenData()
        Dim row_lng As DataRow = m_bnd.ds.tbl_lng.NewRow()
        row_lng("id_lng") = 2 : row_lng("lng_en") = "CZECH"
        m_bnd.ds.tbl_lng.Rows.Add(row_lng)
        m_bnd.adpt_lng.Update(m_bnd.ds.tbl_lng)
        Dim frm_s = AddSupplier("Lingua") ' ENGLISH>ENGLISH
        For Each int_srv In {8, 9}
            Dim row As DataRow = m_bnd.ds.tbl_srv.NewRow()
            row("id_srv") = int_srv : row("id_supp") = CInt(frm_s.h_lbl_id.Text) : row("srv_id_slng") = 2 : row("srv_id_tlng") = int_srv - 7
            m_bnd.ds.tbl_srv.Rows.Add(row)
        Next
        m_bnd.adpt_srv.Update(m_bnd.ds.tbl_srv)
        gstr_pass_1 = frm_s.h_lbl_id.Text
        Dim frm_m As frm_suppliers_mdf = Bralenix.My.MyProject.Forms.frm_suppliers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.tbc_1.SelectTab(4) : Application.DoEvents() ' Services
        Dim dgv As DataGridView = frm_m.dgv_services
        dgv.CurrentCell = dgv.Rows(1).Cells(3) ' the tick is left for another row, as by a click
        dgv.Rows(0).Cells("col_services_sel").Value = True
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm_m.bt_dlt_srv.PerformClick() : Application.DoEvents()
        Assert.Equal({"False CZECH>ENGLISH", "False CZECH>CZECH"}, dgv.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) (r.Cells("col_services_sel").Value = True) & " " & r.Cells("dgv_services_col_1").Value & ">" & r.Cells("dgv_services_col_2").Value))
        frm_m.Close() : frm_s.Close()
    End Sub

    ' Customers › Add › a phone typed and Tab, a click into the mail grid and a mail typed › Cancel: the phone's end, run once the
    ' mail grid had the focus, left the phone in its table still in edit, and Cancel ended the program. Nothing is stored.
    <Fact>
    Public Sub Add_cancelled_after_a_phone_and_a_mail_typed_stores_neither()
        TestSupport.OpenData()
        Dim frm_c As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        frm_c.Show() : Application.DoEvents()
        Dim frm As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        frm.Show() : Application.DoEvents()
        frm.tbc_1.SelectTab(1) : Application.DoEvents()
        frm.dgv_phone.Focus() : Application.DoEvents()
        frm.dgv_phone.CurrentCell = frm.dgv_phone.Rows(0).Cells(0) : Application.DoEvents()
        frm.dgv_phone.BeginEdit(True) : frm.dgv_phone.EditingControl.Text = "0999" : frm.dgv_phone.EndEdit()
        frm.dgv_phone.CurrentCell = frm.dgv_phone.Rows(0).Cells(1) : Application.DoEvents() ' Tab
        frm.dgv_mail.Focus() ' then a click into the mail grid: its new row is typed before the phone's end runs
        frm.dgv_mail.CurrentCell = frm.dgv_mail.Rows(0).Cells(0)
        frm.dgv_mail.BeginEdit(True) : frm.dgv_mail.EditingControl.Text = "0999" : Application.DoEvents()
        frm.dgv_mail.EndEdit() : frm.dgv_mail.CurrentCell = frm.dgv_mail.Rows(0).Cells(1) : Application.DoEvents() ' Tab
        frm.dgv_mail.BeginEdit(True) : frm.dgv_mail.EndEdit() : Application.DoEvents() ' Tab
        frm.bt_cancel.PerformClick() : Application.DoEvents()
        AddCustomer("Golf", "", "g@golf.example")
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Dim tbl_mail As New ds_frm.tbl_mailDataTable : m_bnd.adpt_mail.Fill(tbl_mail)
        Assert.Empty(tbl.Select("phone = '0999'").Concat(tbl_mail.Select("mail = '0999'")))
        frm_c.Close()
    End Sub

    ' Types the texts given from a cell, Tab after each (Mono's own key handling), as a user does; with bln_click_back, then clicks
    ' that cell's column on the grid's first row shown (the grid's MouseDown: the form's handler, then the grid's own move).
    Private Shared Sub TypeWithTab(dgv As DataGridView, cel As DataGridViewCell, texts As String(), Optional bln_click_back As Boolean = False)
        dgv.Focus() : dgv.CurrentCell = cel : Application.DoEvents()
        Dim tab As Reflection.MethodInfo = GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each str_text In texts
            dgv.BeginEdit(True) : If str_text IsNot Nothing AndAlso dgv.EditingControl IsNot Nothing Then dgv.EditingControl.Text = str_text ' Nothing: Tab alone (a tick cell has no text)
            tab.Invoke(dgv, {Keys.Tab}) : Application.DoEvents()
        Next
        Dim rct As Rectangle = dgv.GetCellDisplayRectangle(cel.ColumnIndex, 0, False)
        For Each str_on In If(bln_click_back, {"OnMouseDown", "OnMouseUp"}, {})
            GetType(DataGridView).GetMethod(str_on, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {New MouseEventArgs(MouseButtons.Left, 1, rct.X + rct.Width \ 2, dgv.ColumnHeadersHeight + 5, 0)})
        Next
        Application.DoEvents()
        TestSupport.AnswerDialogs()
    End Sub
    ' A key pressed in the grid (Mono's own key handling), as a user does.
    Private Shared Sub PressKey(dgv As DataGridView, key As Keys)
        GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {key}) : Application.DoEvents()
    End Sub
    ' A click at x, y on the grid (the grid's MouseDown: the form's handler, then the grid's own move).
    Private Shared Sub ClickAt(dgv As DataGridView, int_x As Integer, int_y As Integer)
        For Each str_on In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(str_on, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {New MouseEventArgs(MouseButtons.Left, 1, int_x, int_y, 0)})
        Next
        Application.DoEvents()
    End Sub
    ' Customers › Add (Epsilon) or Modify (Acme, one phone) › tab int_tab › the grid str_grid typed into from its new row's column
    ' str_col (typing) › Validate.
    Private Shared Sub TypeAndValidate(bln_add As Boolean, int_tab As Integer, str_grid As String, str_col As String, typing As Action(Of DataGridView, DataGridViewCell))
        TestSupport.OpenData()
        Dim frm_c As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        frm_c.Show() : Application.DoEvents()
        Dim frm As Form = Bralenix.My.MyProject.Forms.frm_customers_add
        If Not bln_add Then AddCustomer("Acme", "", "info@acme.example") : gstr_pass_1 = frm_c.h_lbl_id.Text : frm = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm.Show() : Application.DoEvents()
        Dim ctl = Function(str_name As String) frm.Controls.Find(str_name, True)(0)
        If bln_add Then ctl("txt_1").Text = "Epsilon"
        CType(ctl("tbc_1"), TabControl).SelectTab(int_tab) : Application.DoEvents()
        Dim dgv As DataGridView = ctl(str_grid)
        typing(dgv, dgv.Rows(dgv.NewRowIndex).Cells(dgv.Columns(str_col).Index))
        frm.ActiveControl = ctl("bt_validate")
        CType(ctl("bt_validate"), Button).PerformClick() : Application.DoEvents()
        frm_c.Close()
    End Sub
    ' Suppliers › Add Lingua (one service), then Modify › tab Services.
    Private Shared Function OpenSupplierModifyServices() As frm_suppliers_mdf
        TestSupport.OpenData()
        gstr_pass_1 = AddSupplier("Lingua").h_lbl_id.Text
        Dim frm As frm_suppliers_mdf = Bralenix.My.MyProject.Forms.frm_suppliers_mdf
        frm.Show() : Application.DoEvents()
        frm.tbc_1.SelectTab(4) : Application.DoEvents()
        Return frm
    End Function
    ' Suppliers › Add (str_name) › tab Services.
    Private Shared Function OpenSupplierAddServices(str_name As String) As frm_suppliers_add
        TestSupport.OpenData()
        Bralenix.My.MyProject.Forms.frm_suppliers.Show() : Application.DoEvents()
        Dim frm As frm_suppliers_add = Bralenix.My.MyProject.Forms.frm_suppliers_add
        frm.Show() : Application.DoEvents()
        frm.txt_1.Text = str_name
        frm.tbc_1.SelectTab(4) : Application.DoEvents()
        Return frm
    End Function
    ' Suppliers › Add › Validate, and the suppliers screen closed.
    Private Shared Sub ValidateSupplierAdd(frm As frm_suppliers_add)
        frm.ActiveControl = frm.bt_validate
        frm.bt_validate.PerformClick() : Application.DoEvents()
        Bralenix.My.MyProject.Forms.frm_suppliers.Close()
    End Sub
    ' A service's cells typed from its source language: ENGLISH > ENGLISH, quantity 1, its note.
    Private Shared Function Service(str_note As String) As String()
        Return {"ENGLISH", "ENGLISH", "1", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, str_note}
    End Function
    Private Shared Sub AssertTwoPhonesStored()
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Equal({"0991", "0992"}, tbl.Select("phone LIKE '099*'", "phone").Select(Function(r) r("phone").ToString()))
    End Sub

    ' Customers › Add › a first click on the empty address grid's City › "Lyon" Tab "69001" › Validate: stored as city and country
    ' (Mono's click put the caret in Address, and the text went into the address lines).
    <Fact>
    Public Sub Add_a_first_click_on_the_empty_address_grids_city_edits_the_city()
        TypeAndValidate(True, 0, "dgv_addr", "addr_city", Sub(dgv, cel)
                                                              Dim rct As Rectangle = dgv.GetCellDisplayRectangle(cel.ColumnIndex, cel.RowIndex, False)
                                                              dgv.Focus() : ClickAt(dgv, rct.X + rct.Width \ 2, rct.Y + rct.Height \ 2)
                                                              For Each str_text In {"Lyon", "69001"} : dgv.BeginEdit(True) : dgv.EditingControl.Text = str_text : PressKey(dgv, Keys.Tab) : Next
                                                          End Sub)
        Dim tbl As New ds_frm.tbl_addrDataTable : m_bnd.adpt_addr.Fill(tbl)
        Assert.Equal({"|LYON|69001"}, tbl.Select("addr_city = 'LYON' OR addr_1 = 'Lyon'").Select(Function(r) r("addr_1") & "|" & r("addr_city") & "|" & r("addr_country")))
    End Sub

    ' Suppliers › Add › a first click on the empty services grid's proofr. › "3" Return "4" Return: no message, the service holds 4
    ' (b106 FAULT 1: the click's move began a second new row, with no record; Return went there: "Enter a numerical value." in a loop).
    <Fact>
    Public Sub Add_a_first_click_on_the_empty_services_grids_proofreading_then_Return_gives_no_message()
        TestSupport.OpenData()
        Bralenix.My.MyProject.Forms.frm_suppliers.Show() : Application.DoEvents()
        Dim frm As frm_suppliers_add = Bralenix.My.MyProject.Forms.frm_suppliers_add
        frm.Show() : frm.txt_1.Text = "Lingua" : frm.tbc_1.SelectTab(4) : Application.DoEvents()
        Dim dgv As DataGridView = frm.dgv_services, rct As Rectangle = dgv.GetCellDisplayRectangle(dgv.Columns("dgv_services_col_5").Index, 0, False)
        TestSupport.AnswerDialogs() : dgv.Focus() : ClickAt(dgv, rct.X + rct.Width \ 2, rct.Y + rct.Height \ 2)
        For Each str_text In {"3", "4"} : dgv.BeginEdit(True) : dgv.EditingControl.Text = str_text : PressKey(dgv, Keys.Enter) : Application.DoEvents() : Next
        Assert.Empty(TestSupport.Shown)
        Assert.Equal("4", dgv.Rows(0).Cells("dgv_services_col_5").Value.ToString())
        frm.bt_cancel.PerformClick() : Bralenix.My.MyProject.Forms.frm_suppliers.Close()
    End Sub

    ' Customers › Add › a phone typed, Tab from its note, a second phone typed, Tab › Validate: both are stored (the second
    ' took the first's place: the grid, given its new row once the first was ended, put its current cell back on its first row).
    <Fact>
    Public Sub Add_two_phones_typed_on_with_Tab_stores_both()
        TypeAndValidate(True, 1, "dgv_phone", "dgv_phone_col_1", Sub(dgv, cel) TypeWithTab(dgv, cel, {"0991", "n", "0992", "n"}))
        AssertTwoPhonesStored()
    End Sub

    ' Customers › Modify › a new phone typed, Tab from its note, a second typed, Tab › Validate: both are stored (the first
    ' stayed pending with no new row below, and the second went nowhere).
    <Fact>
    Public Sub Modify_two_phones_typed_on_with_Tab_stores_both()
        TypeAndValidate(False, 1, "dgv_phone", "dgv_phone_col_1", Sub(dgv, cel) TypeWithTab(dgv, cel, {"0991", "n", "0992", "n"}))
        AssertTwoPhonesStored()
    End Sub

    ' Suppliers › Add › a phone and a mail typed, each with its note › Cancel: the rows stayed in their tables, and the next supplier
    ' added (given the same number) got them beside its own.
    <Fact>
    Public Sub A_phone_and_a_mail_typed_into_a_cancelled_supplier_add_are_not_given_to_the_next_supplier()
        TestSupport.OpenData()
        Dim frm_s As frm_suppliers = Bralenix.My.MyProject.Forms.frm_suppliers
        frm_s.Show() : Application.DoEvents()
        Dim frm As frm_suppliers_add = Bralenix.My.MyProject.Forms.frm_suppliers_add
        frm.Show() : Application.DoEvents()
        frm.tbc_1.SelectTab(1) : Application.DoEvents()
        For Each dgv As DataGridView In {frm.dgv_phone, frm.dgv_mail}
            dgv.Focus()
            dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells(0) : Application.DoEvents()
            dgv.BeginEdit(True) : dgv.EditingControl.Text = "0999" : dgv.EndEdit()
            dgv.CurrentCell = dgv.CurrentRow.Cells(1) : Application.DoEvents() ' Tab
            dgv.BeginEdit(True) : dgv.EditingControl.Text = "tmp" : dgv.EndEdit() : Application.DoEvents()
        Next
        frm.bt_cancel.PerformClick() : Application.DoEvents()
        AddSupplier("Lingua")
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Dim tbl_mail As New ds_frm.tbl_mailDataTable : m_bnd.adpt_mail.Fill(tbl_mail)
        Assert.Empty(tbl.Select("phone = '0999'").Concat(tbl_mail.Select("mail = '0999'")))
        frm_s.Close()
    End Sub

    Private Shared Sub AssertPhoneStoredAndNoEmptyRow()
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Single(tbl.Select("phone = '0991'"))
        Assert.Empty(tbl.Select("phone IS NULL OR phone = ''"))
    End Sub

    ' Customers › Add › a phone typed, Tab from its note (onto the new row), a click back on the first row › Validate: the click
    ' ended the program (the blank record of the new row, ended inside Mono's move, rebuilt the grid there: OnCellLeave).
    <Fact>
    Public Sub Add_a_click_back_after_Tab_onto_the_new_row_keeps_the_form_and_stores_no_empty_row()
        TypeAndValidate(True, 1, "dgv_phone", "dgv_phone_col_1", Sub(dgv, cel) TypeWithTab(dgv, cel, {"0991", "n"}, True))
        AssertPhoneStoredAndNoEmptyRow()
    End Sub

    ' Customers › Modify › a new phone typed, Tab from its note (onto the new row), a click back on the first row › Validate: the
    ' blank record of the new row, ended by the form's MouseDown, was stored as an empty phone.
    <Fact>
    Public Sub Modify_a_click_back_after_Tab_onto_the_new_row_stores_no_empty_row()
        TypeAndValidate(False, 1, "dgv_phone", "dgv_phone_col_1", Sub(dgv, cel) TypeWithTab(dgv, cel, {"0991", "n"}, True))
        AssertPhoneStoredAndNoEmptyRow()
    End Sub

    ' Customers › Add › a mail typed into the new row (no Tab) › Cancel, then Modify › a mail typed into the new row › Validate: the
    ' shared source kept the cancelled record's flag (Mono), and the modify form's mail grid ended the program (CancelEdit).
    <Fact>
    Public Sub Modify_after_an_add_cancelled_with_a_mail_half_typed_stores_the_mail_typed()
        TestSupport.OpenData()
        Dim frm_c As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        frm_c.Show() : Application.DoEvents()
        AddCustomer("Acme", "", "info@acme.example") : gstr_pass_1 = frm_c.h_lbl_id.Text
        Dim frm As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        frm.Show() : Application.DoEvents()
        frm.tbc_1.SelectTab(1) : Application.DoEvents()
        Dim dgv As DataGridView = frm.dgv_mail
        dgv.Focus() : dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells(0) : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "gone@x.example" : Application.DoEvents()
        frm.bt_cancel.PerformClick() : Application.DoEvents()
        Dim frm_m As frm_customers_mdf = Bralenix.My.MyProject.Forms.frm_customers_mdf
        frm_m.Show() : Application.DoEvents()
        frm_m.tbc_1.SelectTab(1) : Application.DoEvents()
        dgv = frm_m.dgv_mail
        TypeWithTab(dgv, dgv.Rows(dgv.NewRowIndex).Cells(dgv.Columns("dgv_mail_col_1").Index), {"new@x.example", "n"})
        frm_m.ActiveControl = frm_m.bt_validate
        frm_m.bt_validate.PerformClick() : Application.DoEvents()
        frm_c.Close()
        Dim tbl As New ds_frm.tbl_mailDataTable : m_bnd.adpt_mail.Fill(tbl)
        Assert.Single(tbl.Select("mail = 'new@x.example'"))
        Assert.Empty(tbl.Select("mail = 'gone@x.example'"))
    End Sub

    ' Customers › Add › two addresses typed on with Tab from the first's country, the cities in lower case › Validate: both are stored,
    ' the cities upper-cased (Tab went onto a visible id column, and the second address took the first's place; the city, upper-cased
    ' as Mono raised CellValidated, before the cell's edit ended, was then replaced by the text typed).
    <Fact>
    Public Sub Add_two_addresses_typed_on_with_Tab_are_stored_with_their_cities_upper_cased()
        TypeAndValidate(True, 0, "dgv_addr", "addr_1", Sub(dgv, cel) TypeWithTab(dgv, cel, {"Lindenallee 8", "Haus 2", "10115", "berlin", "Germany", "Werkstrasse 1", "", "80331", "munich", "Germany"}))
        Dim tbl As New ds_frm.tbl_addrDataTable : m_bnd.adpt_addr.Fill(tbl)
        Assert.Equal({"Lindenallee 8 BERLIN", "Werkstrasse 1 MUNICH"}, tbl.Select("addr_1 LIKE '*e 8' OR addr_1 LIKE '*e 1'", "addr_1").Select(Function(r) r("addr_1") & " " & r("addr_city")))
    End Sub

    ' Customers › Modify › a contact typed into the new row, its surname in lower case, Tab to its notes › Validate: the surname is
    ' stored upper-cased (upper-cased as Mono raised CellValidated, before the cell's edit ended, it was replaced by the text typed).
    <Fact>
    Public Sub Modify_a_contact_typed_with_Tab_is_stored_with_its_surname_upper_cased()
        TypeAndValidate(False, 2, "dgv_contacts", "dgv_contacts_col_1", Sub(dgv, cel) TypeWithTab(dgv, cel, {"roux", "anne", "", "", "", "", "n"}))
        Dim tbl As New ds_frm.tbl_contDataTable : m_bnd.adpt_cont.Fill(tbl)
        Assert.Equal({"ROUX"}, tbl.Select("cont_fname = 'anne'").Select(Function(r) r("cont_lname").ToString()))
    End Sub

    ' Suppliers › Add › Services: a service typed, Tab from its notes, a second typed, Tab › Validate: both are stored, and no empty one
    ' (the end of the first, inside Mono's own move, rebuilt the grid, which put its current cell back on the first row: the second took
    ' its place; the new row's record, entered by Tab, was stored with its 0s).
    <Fact>
    Public Sub Add_two_services_typed_on_with_Tab_are_stored_and_no_empty_one()
        Dim frm As frm_suppliers_add = OpenSupplierAddServices("Zoe")
        Dim int_id As Integer = CInt(frm.h_lbl_id.Text)
        TypeWithTab(frm.dgv_services, frm.dgv_services.Rows(frm.dgv_services.NewRowIndex).Cells(0), Service("es-cs").Concat(Service("cs-en")).ToArray())
        ValidateSupplierAdd(frm)
        Dim tbl As New ds_frm.tbl_srvDataTable : m_bnd.adpt_srv.Fill(tbl)
        Assert.Equal({"es-cs 1", "cs-en 1"}, tbl.Select("id_supp = " & int_id, "id_srv").Select(Function(r) r("srv_note") & " " & r("srv_id_slng")))
    End Sub

    ' Suppliers › Add › Services: a service typed, Tab from its notes, a click back on its notes corrected, a click on the new row, a
    ' second service typed and ended by Return › Validate: both are stored (the Return ended the program: the service's end rebuilt the
    ' grid inside Mono's own move, OnCellLeave).
    <Fact>
    Public Sub Add_a_service_note_corrected_then_a_second_service_ended_by_Return_are_stored()
        Dim frm As frm_suppliers_add = OpenSupplierAddServices("Petra")
        Dim int_id As Integer = CInt(frm.h_lbl_id.Text)
        Dim dgv As DataGridView = frm.dgv_services
        TypeWithTab(dgv, dgv.Rows(dgv.NewRowIndex).Cells(0), Service("fr-cs"))
        Dim click = Sub(int_col As Integer, int_row As Integer)
                        Dim rct As Rectangle = dgv.GetCellDisplayRectangle(int_col, int_row, False)
                        ClickAt(dgv, rct.X + rct.Width \ 2, rct.Y + rct.Height \ 2)
                    End Sub
        click(12, 0) : dgv.BeginEdit(True) : dgv.EditingControl.Text = "fr-cs legal"
        Dim int_new As Integer = dgv.RowCount - 1
        click(0, int_new)
        TypeWithTab(dgv, dgv.Rows(int_new).Cells(0), Service(Nothing).Take(12).ToArray())
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "de-cs"
        PressKey(dgv, Keys.Return)
        ValidateSupplierAdd(frm)
        Dim tbl As New ds_frm.tbl_srvDataTable : m_bnd.adpt_srv.Fill(tbl)
        Assert.Equal({"fr-cs legal 1", "de-cs 1"}, tbl.Select("id_supp = " & int_id, "id_srv").Select(Function(r) r("srv_note") & " " & r("srv_id_slng")))
    End Sub

    ' Suppliers › Add › Contacts: two contacts typed on with Tab, a click back on the first › Validate: both are stored (the blank
    ' contact of the new row, ended by the click, sorted in by name before them: the first's surname cell took the second's).
    <Fact>
    Public Sub Add_two_contacts_typed_on_with_Tab_then_a_click_on_the_first_are_both_stored()
        Dim frm As frm_suppliers_add = OpenSupplierAddServices("Temp")
        Dim int_id As Integer = CInt(frm.h_lbl_id.Text)
        frm.tbc_1.SelectTab(2) : Application.DoEvents()
        TypeWithTab(frm.dgv_contacts, frm.dgv_contacts.Rows(frm.dgv_contacts.NewRowIndex).Cells(0), {"alpha", "A1", "", "", "", "", "a", "beta", "B1", "", "", "", "", "b"}, True)
        ValidateSupplierAdd(frm)
        Dim tbl As New ds_frm.tbl_contDataTable : m_bnd.adpt_cont.Fill(tbl)
        Assert.Equal({"ALPHA A1", "BETA B1"}, tbl.Select("id_supp = " & int_id, "cont_fname").Select(Function(r) r("cont_lname") & " " & r("cont_fname")))
    End Sub

    ' Customers › Modify › Contacts: eight contacts typed on with Tab (the grid scrolled a row), a click on the first row shown (the
    ' second), its surname set › Validate: the second is changed (the grid, rebuilt in the click, went back to its top: the first was).
    <Fact>
    Public Sub Modify_a_click_in_a_scrolled_grid_edits_the_row_clicked()
        TypeAndValidate(False, 2, "dgv_contacts", "dgv_contacts_col_1", Sub(dgv, cel)
                                                                          TypeWithTab(dgv, cel, Enumerable.Range(1, 8).SelectMany(Function(i) {"c" & i, "", "", "", "", "", "n" & i}).ToArray(), True)
                                                                          dgv.CurrentRow.Cells("dgv_contacts_col_1").Value = "X"
                                                                      End Sub)
        Dim tbl As New ds_frm.tbl_contDataTable : m_bnd.adpt_cont.Fill(tbl)
        Assert.Equal({"C1", "X"}, tbl.Select("id_cust = " & gstr_pass_1 & " AND cont_note IN ('n1', 'n2')", "cont_note").Select(Function(r) r("cont_lname").ToString()))
    End Sub

    ' Customers › Modify › Contacts: seven contacts typed on with Tab, a click on the first row shown, its surname set › Validate: that one is
    ' changed (sorted by name as they were typed, each went in before the last; the grid, scrolled a row by the blank one after them, fitted once
    ' it was dropped, and the click edited the row above the one clicked).
    <Fact>
    Public Sub Modify_a_click_in_a_grid_scrolled_by_its_blank_row_edits_the_row_clicked()
        TypeAndValidate(False, 2, "dgv_contacts", "dgv_contacts_col_1", Sub(dgv, cel)
                                                                          TypeWithTab(dgv, cel, Enumerable.Range(1, 7).SelectMany(Function(i) {"c" & 8 - i, "", "", "", "", "", "n" & i}).ToArray(), True)
                                                                          dgv.CurrentRow.Cells("dgv_contacts_col_1").Value = "X"
                                                                      End Sub)
        Dim tbl As New ds_frm.tbl_contDataTable : m_bnd.adpt_cont.Fill(tbl)
        Assert.Equal({"X", "C6"}, tbl.Select("id_cust = " & gstr_pass_1 & " AND cont_note IN ('n1', 'n2')", "cont_note").Select(Function(r) r("cont_lname").ToString()))
    End Sub

    ' Customers › Modify › Contacts: two contacts typed into the new row, each ended by Return from its surname › Validate: both are stored
    ' (the grid has no new row while a contact is pending: the Return stayed on it, and the second wrote over the first).
    <Fact>
    Public Sub Modify_two_contacts_ended_by_Return_from_their_surname_are_both_stored()
        TypeAndValidate(False, 2, "dgv_contacts", "dgv_contacts_col_1", Sub(dgv, cel)
                                                                          dgv.Focus() : dgv.CurrentCell = cel : Application.DoEvents()
                                                                          For Each str_name In {"olivier", "perrin"}
                                                                              dgv.BeginEdit(True) : dgv.EditingControl.Text = str_name
                                                                              PressKey(dgv, Keys.Return)
                                                                          Next
                                                                      End Sub)
        Dim tbl As New ds_frm.tbl_contDataTable : m_bnd.adpt_cont.Fill(tbl)
        Assert.Equal({"OLIVIER", "PERRIN"}, tbl.Select("id_cust = " & gstr_pass_1, "cont_lname").Select(Function(r) r("cont_lname").ToString()))
    End Sub

    ' Customers › Modify › Contacts: a contact typed on with Tab, then three whose names sort before it, each ended by Return from its surname
    ' › Validate: all are stored (sorted in by name, each moved the rows under the grid's current cell: the next contact's edit ended the program).
    <Fact>
    Public Sub Modify_contacts_ended_by_Return_whose_names_sort_before_the_others_are_stored()
        TypeAndValidate(False, 2, "dgv_contacts", "dgv_contacts_col_1", Sub(dgv, cel)
                                                                          TypeWithTab(dgv, cel, {"zola", "", "", "", "", "", "n"})
                                                                          For Each str_name In {"cohen", "eliot", "faure"}
                                                                              dgv.BeginEdit(True) : dgv.EditingControl.Text = str_name
                                                                              PressKey(dgv, Keys.Return)
                                                                          Next
                                                                      End Sub)
        Dim tbl As New ds_frm.tbl_contDataTable : m_bnd.adpt_cont.Fill(tbl)
        Assert.Equal({"COHEN", "ELIOT", "FAURE", "ZOLA"}, tbl.Select("id_cust = " & gstr_pass_1, "cont_lname").Select(Function(r) r("cont_lname").ToString()))
    End Sub

    ' Customers › Add › seven phones typed on with Tab (the grid scrolls), the first shown's note corrected and ended by Return, a click on
    ' the new row, a phone typed › Validate: it is stored, and no empty phone (the click, from the stored row Return went onto, added an
    ' empty row in Mono's own move, and the phone typed went nowhere).
    <Fact>
    Public Sub Add_a_click_on_the_new_row_after_Return_from_a_stored_phones_note_stores_the_phone_typed()
        TypeAndValidate(True, 1, "dgv_phone", "dgv_phone_col_1", Sub(dgv, cel)
                                                                   TypeWithTab(dgv, cel, Enumerable.Range(1, 7).SelectMany(Function(i) {"090" & i, "n" & i}).ToArray())
                                                                   Dim rct As Rectangle = dgv.GetColumnDisplayRectangle(1, False)
                                                                   ClickAt(dgv, rct.X + rct.Width \ 2, dgv.ColumnHeadersHeight + 5)
                                                                   dgv.BeginEdit(True) : dgv.EditingControl.Text = "n3a"
                                                                   PressKey(dgv, Keys.Return)
                                                                   rct = dgv.GetColumnDisplayRectangle(1, False) : ClickAt(dgv, rct.X + rct.Width \ 2, dgv.GetRowDisplayRectangle(dgv.NewRowIndex, False).Y + 5) ' (the grid scrolled by the Return)
                                                                   If dgv.EditingControl IsNot Nothing Then dgv.EditingControl.Text = "0908" ' the keys go into the cell in edit (EditOnEnter), else nowhere
                                                               End Sub)
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Single(tbl.Select("phone = '0908'"))
        Assert.Empty(tbl.Select("phone IS NULL OR phone = ''"))
    End Sub

    ' Customers › Modify (Acme, one phone) › Return from its note (onto the new row), a click on the new row's phone, a phone typed › Validate:
    ' both are stored, and no empty phone (the end posted for the stored row cancelled the record begun on the new row: Mono's grid added
    ' empty rows, stored, and the phone typed went nowhere).
    <Fact>
    Public Sub Modify_a_click_on_the_new_row_after_Return_from_a_stored_phones_note_stores_the_phone_typed()
        TypeAndValidate(False, 1, "dgv_phone", "dgv_phone_col_1", Sub(dgv, cel)
                                                                    dgv.Focus() : dgv.CurrentCell = dgv(2, 0) : Application.DoEvents()
                                                                    PressKey(dgv, Keys.Return)
                                                                    Dim rct As Rectangle = dgv.GetCellDisplayRectangle(1, dgv.RowCount - 1, False) : ClickAt(dgv, rct.X + rct.Width \ 2, rct.Y + 5)
                                                                    If dgv.EditingControl IsNot Nothing Then dgv.EditingControl.Text = "0908" ' the keys go into the cell in edit (EditOnEnter), else nowhere
                                                                End Sub)
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Equal({"0102030405", "0908"}, tbl.Select("id_cust = " & gstr_pass_1, "phone").Select(Function(r) r("phone") & ""))
    End Sub

    ' Customers (bln_cust) or Suppliers › Modify of a record with one contact (seeded without the add form: its grid, bound to the same contacts,
    ' took their changes too) › Contacts › "zola" typed into the new row, ended by Return, the cell below left (the Cancel button takes the focus)
    ' › Cancel › a click on the contact › Validate: the grid showed no row but a box in edit, and the click ended the program ("list position").
    Private Shared Sub ModifyCancelledAfterAContactEndedByReturn(bln_cust As Boolean)
        TestSupport.OpenData()
        Dim tbl As DataTable = If(bln_cust, CType(m_bnd.ds.tbl_cust, DataTable), m_bnd.ds.tbl_supp), str_id As String = If(bln_cust, "id_cust", "id_supp")
        Dim row As DataRow = tbl.NewRow() : row(str_id) = 1 : row(If(bln_cust, "cust_name", "supp_name")) = "Draco" : tbl.Rows.Add(row)
        row = m_bnd.ds.tbl_cont.NewRow() : row("cont_lname") = "DUBOIS" : row("id_cust") = 0 : row("id_supp") = 0 : row(str_id) = 1 : m_bnd.ds.tbl_cont.Rows.Add(row)
        If bln_cust Then m_records.sub_cust_updt() Else m_records.sub_supp_updt()
        Dim frm_l As Form = If(bln_cust, CType(Bralenix.My.MyProject.Forms.frm_customers, Form), Bralenix.My.MyProject.Forms.frm_suppliers)
        frm_l.Show() : Application.DoEvents()
        gstr_pass_1 = "1"
        Dim frm As Form = If(bln_cust, CType(Bralenix.My.MyProject.Forms.frm_customers_mdf, Form), Bralenix.My.MyProject.Forms.frm_suppliers_mdf)
        frm.Show() : Application.DoEvents()
        Dim ctl = Function(str_name As String) frm.Controls.Find(str_name, True)(0)
        CType(ctl("tbc_1"), TabControl).SelectTab(2) : Application.DoEvents()
        Dim dgv As DataGridView = ctl("dgv_contacts")
        dgv.Focus() : dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells(1) : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "zola"
        PressKey(dgv, Keys.Return)
        dgv.EndEdit()
        frm.ActiveControl = ctl("bt_cancel") : CType(ctl("bt_cancel"), Button).PerformClick() : Application.DoEvents()
        Dim rct As Rectangle = dgv.GetCellDisplayRectangle(1, 0, False)
        ClickAt(dgv, rct.X + rct.Width \ 2, rct.Y + 5)
        frm.ActiveControl = ctl("bt_validate")
        CType(ctl("bt_validate"), Button).PerformClick() : Application.DoEvents()
        frm_l.Close()
        Dim tbl_cont As New ds_frm.tbl_contDataTable : m_bnd.adpt_cont.Fill(tbl_cont)
        Assert.Equal({"DUBOIS"}, tbl_cont.Select().Select(Function(r) r("cont_lname").ToString()))
    End Sub

    <Fact>
    Public Sub Customers_Modify_cancelled_after_a_contact_ended_by_Return_keeps_its_contacts_and_the_next_click()
        ModifyCancelledAfterAContactEndedByReturn(True)
    End Sub

    ' Suppliers › Modify: as above (its Cancel took the new rows away only, before the record of the new row was cancelled).
    <Fact>
    Public Sub Suppliers_Modify_cancelled_after_a_contact_ended_by_Return_keeps_its_contacts_and_the_next_click()
        ModifyCancelledAfterAContactEndedByReturn(False)
    End Sub

    ' Customers › Add › a phone "p1" Tab "n1" Return › a click on the new row's note › "n2" Tab "p2" › Validate: p2 is stored on the next row
    ' (G1-1: the end posted by the click's own end of the blank row Return went onto ended the record the click began: p2 went nowhere).
    <Fact>
    Public Sub Add_a_click_on_the_new_rows_note_below_a_phone_ended_by_Return_then_Tab_stores_the_phone_typed()
        TypeAndValidate(True, 1, "dgv_phone", "dgv_phone_col_1", Sub(dgv, cel)
                                                                   Dim rct As Rectangle = dgv.GetCellDisplayRectangle(0, 0, False)
                                                                   dgv.Focus() : ClickAt(dgv, rct.X + 5, rct.Y + 5)
                                                                   For Each k In {"p1", "n1"} : dgv.BeginEdit(True) : dgv.EditingControl.Text = k : PressKey(dgv, If(k = "p1", Keys.Tab, Keys.Return)) : Next
                                                                   rct = dgv.GetCellDisplayRectangle(1, 1, False) : ClickAt(dgv, rct.X + 5, rct.Y + 5)
                                                                   dgv.BeginEdit(True) : dgv.EditingControl.Text = "n2" : PressKey(dgv, Keys.Tab)
                                                                   If dgv.EditingControl IsNot Nothing Then dgv.EditingControl.Text = "p2" ' the keys go into the cell in edit (EditOnEnter), else nowhere
                                                               End Sub)
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Equal({"p1|n1", "|n2", "p2|"}, tbl.Select("phone LIKE 'p*' OR phone_inf LIKE 'n*'", "id_phone").Select(Function(r) r("phone") & "|" & r("phone_inf")))
    End Sub

    ' Customers › Add › a phone typed on with Tab, a click on its note, a word added, Tab, a second phone typed on with Tab › Validate: both are
    ' stored (Tab from the stored row's last cell left no current cell, and the second phone went nowhere).
    <Fact>
    Public Sub Add_a_phone_typed_after_Tab_from_a_stored_rows_last_cell_is_stored()
        TypeAndValidate(True, 1, "dgv_phone", "dgv_phone_col_1", Sub(dgv, cel)
                                                                   TypeWithTab(dgv, cel, {"0991", "n"})
                                                                   Dim rct As Rectangle = dgv.GetCellDisplayRectangle(1, 0, False) : ClickAt(dgv, rct.X + 5, rct.Y + 5)
                                                                   For Each k In {"nx", "0992", "n"} : dgv.BeginEdit(True) : If dgv.EditingControl IsNot Nothing Then dgv.EditingControl.Text = k
                                                                       PressKey(dgv, Keys.Tab)
                                                                   Next
                                                               End Sub)
        AssertTwoPhonesStored()
    End Sub

    ' Customers › Modify › a first click on the new row's note, "n9", Shift+Tab, "0991" Tab Tab › Validate: stored as phone and note
    ' (the row was ended at Shift+Tab, the grid rebuilt went onto its tick, and the phone typed was lost).
    <Fact>
    Public Sub Modify_a_phone_typed_after_Shift_Tab_from_the_new_rows_note_is_stored()
        TypeAndValidate(False, 1, "dgv_phone", "dgv_phone_col_2", Sub(dgv, cel)
                                                                    Dim rct As Rectangle = dgv.GetCellDisplayRectangle(cel.ColumnIndex, cel.RowIndex, False)
                                                                    dgv.Focus() : ClickAt(dgv, rct.X + 5, rct.Y + 5)
                                                                    dgv.BeginEdit(True) : dgv.EditingControl.Text = "n9" : PressKey(dgv, Keys.Shift Or Keys.Tab)
                                                                    For Each k In {"0991", Nothing} : dgv.BeginEdit(True) : If k IsNot Nothing AndAlso dgv.EditingControl IsNot Nothing Then dgv.EditingControl.Text = k
                                                                        PressKey(dgv, Keys.Tab)
                                                                    Next
                                                                End Sub)
        Dim tbl As New ds_frm.tbl_phoneDataTable : m_bnd.adpt_phone.Fill(tbl)
        Assert.Equal({"0102030405|", "0991|n9"}, tbl.Select("id_cust = " & gstr_pass_1, "phone").Select(Function(r) r("phone") & "|" & r("phone_inf")))
    End Sub

End Class
