' Drives the program's purchase screens end to end through its own forms, on a database seeded
' with a profile, the supplier Delta, a customer and the order O-1 whose supplier cost lines
' become purchases. Modal forms are worked by actions queued on their Shown event (OnShown), and
' private handlers are called by name through reflection (sub_raise), so the flow of control stays
' the program's. TestSupport.AnswerDialogs is set before each action that may show message boxes,
' and the texts it collects in TestSupport.Shown are what tests assert. The constructor resets
' settings and Dispose closes the main window, and the "database" collection keeps xUnit from
' running these tests in parallel with the others that share m_bnd's tables and adapters.
Imports System.Reflection
Imports Xunit
Imports Bralenix

' Purchases: from the start screen and the menus, on an order with supplier cost lines
' saved as the order screens save it (m_bnd tables, m_records.sub_ord_updt).
<Collection("database")>
Public Class PurchaseTests
    Implements IDisposable

    ''' <summary>
    ''' The program's default form instances, so prj.frm_purchases_add is the same object the
    ''' program will show and an OnShown handler hooked on it fires.
    ''' </summary>
    Private Shared ReadOnly Property prj As Bralenix.My.MyProject.MyForms = Bralenix.My.MyProject.Forms
    Private Shared ReadOnly Property str_today As String
        Get
            ' Dates are compared as the program writes them, so expectations use this text and not
            ' a DateTime.
            Return Today.ToShortDateString ' in the program's culture, once set
        End Get
    End Property

    Public Sub New()
        ' Settings go back to their defaults before each test; f_data then points st_prs at the
        ' profile it creates.
        Bralenix.My.MySettings.Default.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The main window is closed after each test, so the next test opens it again through
        ' f_data.
        prj.frm_01_mdi.Close()
    End Sub

    ' A modal form (the instance the program will show): the action runs once its Shown handlers
    ' are done, from its own message loop.
    Private Shared Sub OnShown(frm As Form, act As Action(Of Form))
        ' h starts as Nothing so the lambda can name itself and unhook after one showing, and a
        ' later showing of the same instance runs nothing unless OnShown is called again.
        Dim h As EventHandler = Nothing
        h = Sub()
                RemoveHandler frm.Shown, h
                ' BeginInvoke posts the action to the form's queue, where the modal loop picks it
                ' up after every Shown handler has returned, instead of running it in the middle
                ' of them.
                frm.BeginInvoke(act, frm)
            End Sub
        AddHandler frm.Shown, h
    End Sub

    ' A handler of the form, private ones included, as its control raises it.
    Private Shared Sub sub_raise(obj As Object, str_sub As String)
        ' The handler must take (sender, e); it gets Nothing and EventArgs.Empty. An unknown name
        ' makes GetMethod return Nothing, and the call then fails.
        obj.GetType().GetMethod(str_sub, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(obj, {Nothing, EventArgs.Empty})
    End Sub

    Private Shared Function f_prch() As ds_frm.tbl_prchRow
        ' Read straight from the database through the adapter, not from the in-memory dataset, so
        ' asserts see what was actually stored.
        Return m_bnd.adpt_prch.GetData().Rows(0)
    End Function

    ' A default profile, the supplier Delta with a mail address, a customer and the order O-1 with
    ' two Delta cost lines (1030 + 20); then the main window, Start › Purchases.
    Private Function f_data() As frm_purchases
        TestSupport.OpenData()
        ' Reports are looked for in an Rpts folder beside the test binaries, used by the print and
        ' preview tests.
        gstr_path_rpts = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rpts")
        Dim row_prs = m_bnd.ds.tbl_prs.NewRow() : row_prs("id_prs") = 1 : row_prs("prs_profil") = "Main"
        m_bnd.ds.tbl_prs.Rows.Add(row_prs)
        ' Saved, then reloaded so the dataset holds the stored row.
        m_bnd.adpt_prs.Update(m_bnd.ds.tbl_prs) : m_bnd.adpt_prs.Fill(m_bnd.ds.tbl_prs)
        ' The settings point the program at profile 1 just created.
        Bralenix.My.MySettings.Default.st_prs = 1
        Dim row_supp = m_bnd.ds.tbl_supp.NewRow() : row_supp("supp_name") = "Delta" : row_supp("supp_compl") = ""
        m_bnd.ds.tbl_supp.Rows.Add(row_supp)
        ' The supplier is saved first so that its id_supp can be read on the next line and used by
        ' the mail row and the cost lines.
        m_records.sub_supp_updt()
        Dim int_supp As Integer = m_bnd.ds.tbl_supp.Rows(0)("id_supp")
        ' id_cust 0 leaves the address with no customer; it belongs to the supplier alone.
        Dim row_mail = m_bnd.ds.tbl_mail.NewRow() : row_mail("id_cust") = 0 : row_mail("id_supp") = int_supp : row_mail("mail") = "orders@delta.example"
        m_bnd.ds.tbl_mail.Rows.Add(row_mail)
        m_records.sub_supp_updt()
        Dim row_cust = m_bnd.ds.tbl_cust.NewRow() : row_cust("cust_name") = "Acme" : row_cust("cust_reg") = "y"
        m_bnd.ds.tbl_cust.Rows.Add(row_cust)
        m_records.sub_cust_updt()
        Dim row_ord = m_bnd.ds.tbl_ord.NewRow()
        row_ord("id_cust") = m_bnd.ds.tbl_cust.Rows(0)("id_cust") : row_ord("ord_nb") = "O-1" : row_ord("ord_curr") = "EUR"
        ' ord_costs 1050 is the sum of the two cost lines added below, 1030 + 20, the same total
        ' the first test expects on the purchase.
        row_ord("ord_date") = str_today : row_ord("ord_year") = CStr(Year(Today)) : row_ord("ord_total") = 100 : row_ord("ord_costs") = 1050
        m_bnd.ds.tbl_ord.Rows.Add(row_ord)
        m_records.sub_ord_updt()
        For Each dec_total In {1030D, 20D}
            Dim row_cst = m_bnd.ds.tbl_dtl_cst.NewRow()
            ' id_prch 0 marks a cost line not yet taken by any purchase; the delete test checks
            ' that lines return to 0.
            row_cst("id_ord") = m_bnd.ds.tbl_ord.Rows(0)("id_ord") : row_cst("id_prch") = 0 : row_cst("id_supp") = int_supp
            row_cst("id_cat") = 1 : row_cst("id_lng_s") = 1 : row_cst("id_lng_t") = 1
            row_cst("dtl_rate") = dec_total : row_cst("dtl_qty") = 1 : row_cst("dtl_total") = dec_total
            m_bnd.ds.tbl_dtl_cst.Rows.Add(row_cst)
        Next
        ' The second save stores the cost lines now attached to the saved order.
        m_records.sub_ord_updt()
        gstr_pass_1 = "lng"
        prj.frm_01_mdi.Show()
        ' DoEvents lets the main window finish loading before the start screen's button handler is
        ' raised.
        Application.DoEvents()
        sub_raise(prj.frm_start, "bt_cmd_3_Click")
        Application.DoEvents()
        ' The purchases screen the start button opened, taken from the default instances.
        Return prj.frm_purchases
    End Function

    ' A second order O-2 with the same two Delta cost lines.
    Private Shared Sub sub_ord_2()
        ' ItemArray copies every column of O-1, including its key, so id_ord and the number are
        ' overwritten before the row is added.
        Dim row_ord_2 = m_bnd.ds.tbl_ord.NewRow() : row_ord_2.ItemArray = m_bnd.ds.tbl_ord.Rows(0).ItemArray
        row_ord_2("id_ord") = 2 : row_ord_2("ord_nb") = "O-2" : m_bnd.ds.tbl_ord.Rows.Add(row_ord_2)
        ' Select() returns a snapshot array, so rows added inside the loop are not iterated;
        ' looping over Rows while adding to it would fail.
        For Each row_cst As DataRow In m_bnd.ds.tbl_dtl_cst.Select()
            ' Positional values follow the table's column order: key left to the database, order
            ' 2, id_prch 0 (free), supplier, category, two language ids, rate, quantity 1, total.
            m_bnd.ds.tbl_dtl_cst.Rows.Add(Nothing, 2, 0, row_cst("id_supp"), 1, 1, 1, row_cst("dtl_rate"), 1, row_cst("dtl_total"))
        Next
        m_records.sub_ord_updt()
    End Sub

    ' Add: the order O-1, then the supplier Delta picked in its list, a subject typed, Validate.
    Private Sub sub_add(frm As frm_purchases, Optional str_object As String = "")
        ' Hooked before Add is clicked, because bt_add_Click shows the form modally and does not
        ' return until it closes.
        OnShown(prj.frm_purchases_add, Sub(f)
                                         Dim add As frm_purchases_add = f
                                         ' Index 0 takes the first order offered, O-1 in a fresh
                                         ' database.
                                         add.lst_orders.SelectedIndex = 0
                                         ' Going through -1 makes the selection change even when 0
                                         ' is already selected, so the list's change events run.
                                         add.lst_suppliers.SelectedIndex = -1 : add.lst_suppliers.SelectedIndex = 0
                                         ' SelectionChangeCommitted is raised only by user
                                         ' interaction, so the handler is called by hand after the
                                         ' selection is set in code.
                                         sub_raise(add, "lst_suppliers_SelectionChangeCommitted")
                                         ' The subject field is focused before its text is set, as
                                         ' when typing into it.
                                         add.ActiveControl = add.txt_object : add.txt_object.Text = str_object
                                         add.ActiveControl = add.bt_validate ' the click takes the focus first
                                         add.bt_validate_Click(Nothing, Nothing)
                                     End Sub)
        ' Set before the click so the confirmation shown on validating is answered and recorded.
        TestSupport.AnswerDialogs()
        frm.bt_add_Click(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub A_purchase_is_recorded_from_an_order_and_browsed_with_its_supplier_mail()
        Dim frm = f_data()
        sub_add(frm)
        ' The number is the order number followed by the supplier's first three letters: O-1 and
        ' Delta give O-1_Del.
        Assert.Equal("A new record was added successfully under No.: O-1_Del", TestSupport.Shown.Last())
        Dim row = f_prch()
        Assert.Equal({"O-1_Del", "1050", CStr(m_bnd.ds.tbl_supp.Rows(0)("id_supp")), CStr(m_bnd.ds.tbl_ord.Rows(0)("id_ord"))},
                     {row.prch_nb, CStr(row.prch_total), CStr(row.id_supp), CStr(row.id_ord)})
        ' Both cost lines of the order now carry the purchase's id.
        Assert.Equal(2, m_bnd.adpt_dtl_cst.GetData().Select("id_prch = " & row.id_prch).Length)
        ' The purchases screen shows it with the supplier's address; offline, the mail is refused.
        Assert.Equal({"O-1_Del", "orders@delta.example"}, {frm.txt_1.Text, frm.lbx_mail.Text})
        TestSupport.AnswerDialogs()
        sub_raise(frm, "lbx_mail_DoubleClick")
        ' Only the offline message is collected, so no mail was sent.
        Assert.Equal({"You are not connected to Internet." & vbLf & "Connect now or check your connection."}, TestSupport.Shown)
    End Sub

    <Fact>
    Public Sub A_purchase_is_modified_deleted_then_marked_delivered_and_paid()
        Dim frm = f_data()
        sub_add(frm)
        ' Modify: a new subject.
        OnShown(prj.frm_purchases_mdf, Sub(f)
                                         Dim mdf As frm_purchases_mdf = f
                                         mdf.txt_object.Text = "Rush"
                                         mdf.ActiveControl = mdf.bt_validate ' the click takes the focus first
                                         mdf.bt_validate.PerformClick()
                                     End Sub)
        TestSupport.AnswerDialogs()
        ' Returns once the modify form, worked by the handler above, has closed.
        frm.bt_modify_Click(Nothing, Nothing)
        Assert.Equal({"Rush", "O-1_Del", CStr(m_bnd.ds.tbl_supp.Rows(0)("id_supp"))}, {f_prch().prch_object, f_prch().prch_nb, CStr(f_prch().id_supp)})
        ' Delete, confirmed: its cost lines are free again, so it can be recorded once more.
        TestSupport.AnswerDialogs(DialogResult.Yes)
        ' Yes answers the delete confirmation.
        frm.bt_delete_Click(Nothing, Nothing)
        Assert.Equal(0, m_bnd.adpt_prch.GetData().Rows.Count)
        Assert.Equal(2, m_bnd.adpt_dtl_cst.GetData().Select("id_prch = 0").Length)
        ' Recording O-1 again works only because its cost lines went back to id_prch 0.
        sub_add(frm)
        ' Paid before delivered is refused; delivered, then paid; a paid purchase is not deleted.
        TestSupport.AnswerDialogs()
        sub_raise(frm, "bt_cntm_2_Click")
        Assert.Equal({"This item cannot be labelled as paid because it is not labelled as delivered."}, TestSupport.Shown)
        sub_raise(frm, "bt_cntm_1_Click")
        ' Delivered today sets prch_flt to "d".
        Assert.Equal({str_today, "d"}, {f_prch().prch_done_date, f_prch().prch_flt})
        sub_raise(frm, "bt_cntm_2_Click")
        ' Paid today then sets prch_flt to "p".
        Assert.Equal({str_today, "p"}, {f_prch().prch_paid, f_prch().prch_flt})
        TestSupport.AnswerDialogs()
        frm.bt_delete_Click(Nothing, Nothing)
        ' One message only: a paid purchase is refused before any confirmation.
        Assert.Equal({"DELETING IS IMPOSSIBLE!" & vbLf & vbLf & "The record is labelled as paid."}, TestSupport.Shown)
        Assert.Equal(1, m_bnd.adpt_prch.GetData().Rows.Count)
    End Sub

    <Fact>
    Public Sub A_purchase_order_and_the_purchases_list_print_preview_filter_and_open_the_card()
        Dim frm = f_data()
        sub_add(frm)
        ' Printed returns what the print action produced, here checked for the report file name.
        Assert.Contains("rpt_prch.rdlc", TestSupport.Printed(Sub() frm.bt_print_Click(Nothing, Nothing)))
        Dim lst_views As New List(Of String)
        ' Records the file name of each previewed report and closes the preview, so the ShowDialog
        ' that opened it returns.
        Dim sub_view = Sub(f As Form)
                           lst_views.Add(IO.Path.GetFileName(CType(f, frm_rpt).rpv.LocalReport.ReportPath))
                           f.Close()
                       End Sub
        OnShown(prj.frm_rpt, sub_view)
        frm.bt_view_Click(Nothing, Nothing)
        ' The list (List button): not delivered 1, delivered 0; its print; the card of a row, which
        ' prints, previews and closes once each.
        Dim int_counts(1) As Integer, str_list As String = "", str_card As String = ""
        OnShown(prj.lst_purchases, Sub(f)
                                     Dim lst As lst_purchases = f
                                     lst.rb_list_3_Click(Nothing, Nothing) : int_counts(0) = lst.dgv_list.Rows.Count
                                     lst.rb_list_2_Click(Nothing, Nothing) : int_counts(1) = lst.dgv_list.Rows.Count
                                     lst.rb_list_1_Click(Nothing, Nothing)
                                     str_list = TestSupport.Printed(Sub() lst.bt_print_Click(Nothing, Nothing))
                                     ' Hooked before the double-click below opens the card, which
                                     ' is modal.
                                     OnShown(prj.frm_purchases_cst, Sub(c)
                                                                      Dim cst As frm_purchases_cst = c
                                                                      str_card = cst.txt_1.Text & TestSupport.Printed(Sub() cst.bt_print_Click(Nothing, Nothing))
                                                                      ' The card's preview is hooked once more, since
                                                                      ' OnShown serves only one showing.
                                                                      OnShown(prj.frm_rpt, sub_view)
                                                                      cst.bt_view_Click(Nothing, Nothing)
                                                                      cst.bt_close_Click(Nothing, Nothing)
                                                                  End Sub)
                                     ' The double-click handler acts on the current cell, so row 0
                                     ' is made current first.
                                     lst.dgv_list.CurrentCell = lst.dgv_list.Rows(0).Cells("dgv_list_col_1")
                                     sub_raise(lst, "dgv_list_DoubleClick")
                                     lst.bt_close_Click(Nothing, Nothing)
                                 End Sub)
        TestSupport.AnswerDialogs()
        frm.bt_liste_Click(Nothing, Nothing)
        ' unregistered: each print and preview of the list and the card spends one of the prints left
        Assert.Equal({"Remaining printings: 18", "Remaining printings: 17", "Remaining printings: 16"}, TestSupport.Shown)
        Assert.Equal({1, 0}, int_counts)
        Assert.Contains("rpt_prch_lst.rdlc", str_list)
        Assert.StartsWith("O-1_Del", str_card)
        ' The card printed the purchase report exactly once.
        Assert.Single(Text.RegularExpressions.Regex.Matches(str_card, "rpt_prch\.rdlc"))
        ' Two previews: one from the purchases screen and one from the card.
        Assert.Equal({"rpt_prch.rdlc", "rpt_prch.rdlc"}, lst_views)
    End Sub

    ' The purchases list filtered to Delivered with none delivered yet: a double-click on its empty grid opens nothing.
    <Fact>
    Public Sub A_double_click_on_the_purchases_list_left_with_no_row_opens_nothing()
        Dim frm = f_data()
        sub_add(frm)
        ' int_rows starts at -1 so a handler that never ran fails the count; err keeps any
        ' exception the double-click throws.
        Dim int_rows As Integer = -1, err As Exception = Nothing
        OnShown(prj.lst_purchases, Sub(f)
                                     Dim lst As lst_purchases = f
                                     lst.rb_list_2_Click(Nothing, Nothing) : int_rows = lst.dgv_list.Rows.Count
                                     ' A failure in the handler reaches here wrapped by reflection
                                     ' and is kept, not allowed to break the modal loop.
                                     Try : sub_raise(lst, "dgv_list_DoubleClick") : Catch ex As Exception : err = ex : End Try
                                     lst.bt_close_Click(Nothing, Nothing)
                                 End Sub)
        TestSupport.AnswerDialogs()
        frm.bt_liste_Click(Nothing, Nothing)
        ' The delivered filter leaves the grid empty, since the only purchase is not delivered.
        Assert.Equal(0, int_rows)
        Assert.Null(err)
    End Sub

    <Fact>
    Public Sub Two_purchases_added_one_after_another_are_stored_as_typed_then_delivered_and_settled_in_bulk()
        Dim frm = f_data()
        sub_add(frm, "First")
        sub_ord_2()
        sub_add(frm, "Second")
        ' Each add shows its message, but only the second one's is left in Shown.
        Assert.Equal({"A new record was added successfully under No.: O-2_Del"}, TestSupport.Shown)
        ' Rows are ordered by id_prch so the subjects line up with the order in which they were
        ' added.
        Assert.Equal({"O-1_Del First", "O-2_Del Second"}, m_bnd.adpt_prch.GetData().Select("", "id_prch").Select(Function(r) r("prch_nb") & " " & r("prch_object")))
        ' The delivery menu is worked first, then settling, since paying requires delivery.
        For Each mnu In {prj.frm_01_mdi.AppMenu_dlvr_prch, prj.frm_01_mdi.AppMenu_settl_prch}
            OnShown(prj.lst_purchases, Sub(f)
                                         Dim lst As lst_purchases = f
                                         ' Delivery uses grid 2 and settling grid 3; mnu is the
                                         ' loop's current menu item.
                                         Dim str_n As String = If(mnu Is prj.frm_01_mdi.AppMenu_dlvr_prch, "2", "3")
                                         Dim dgv As DataGridView = If(str_n = "2", lst.dgv_list_2, lst.dgv_list_3)
                                         ' Each menu opens the list with a single tab, holding
                                         ' both purchases.
                                         Assert.Equal({2, 1}, {dgv.Rows.Count, lst.tbc_1.TabPages.Count})
                                         ' two ticks (Mono's click toggles and commits the box in its content click) date the rows today
                                         For i = 0 To 1
                                             dgv.CurrentCell = dgv.Rows(i).Cells("dgv_list_" & str_n & "_col_1")
                                             ' OnCellContentClick is protected, so it is called by
                                             ' reflection to tick the box as a click would.
                                             GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {New DataGridViewCellEventArgs(dgv.CurrentCell.ColumnIndex, i)})
                                         Next
                                         sub_raise(lst, "bt_validate_" & str_n & "_Click")
                                         lst.bt_close_Click(Nothing, Nothing)
                                     End Sub)
            TestSupport.AnswerDialogs()
            mnu.PerformClick()
        Next
        For Each row As ds_frm.tbl_prchRow In m_bnd.adpt_prch.GetData().Rows
            ' Both purchases end delivered and paid today, flagged "p".
            Assert.Equal({str_today, str_today, "p"}, {row.prch_done_date, row.prch_paid, row.prch_flt})
        Next
        Assert.Empty(TestSupport.Shown)
    End Sub

    <Fact>
    Public Sub A_middle_and_the_last_purchase_of_the_listing_are_deleted()
        Dim frm = f_data()
        sub_add(frm, "First")
        sub_ord_2()
        sub_add(frm, "Second")
        Dim row_ord_3 = m_bnd.ds.tbl_ord.NewRow() : row_ord_3.ItemArray = m_bnd.ds.tbl_ord.Rows(0).ItemArray ' a third order, as the second
        row_ord_3("id_ord") = 3 : row_ord_3("ord_nb") = "O-3" : m_bnd.ds.tbl_ord.Rows.Add(row_ord_3)
        m_bnd.ds.tbl_dtl_cst.Rows.Add(Nothing, 3, 0, m_bnd.ds.tbl_supp.Rows(0)("id_supp"), 1, 1, 1, 10, 1, 10)
        m_records.sub_ord_updt()
        sub_add(frm, "Third")
        ' Index 1 twice: first the middle purchase, Second; then, with it gone, index 1 is the
        ' last one, Third.
        For Each int_i In {1, 1}
            ' DoEvents lets the selection load that purchase onto the screen before deleting.
            frm.lst_listing.SelectedIndex = int_i : Application.DoEvents()
            TestSupport.AnswerDialogs(DialogResult.Yes)
            frm.bt_delete_Click(Nothing, Nothing)
        Next
        ' Only First remains stored.
        Assert.Equal({"First"}, m_bnd.adpt_prch.GetData().Select(Function(r) r.prch_object))
        Assert.Equal("First", frm.txt_object.Text) ' the screen on the purchase left
    End Sub

    <Fact>
    Public Sub The_purchase_card_shows_the_mail_of_its_own_supplier()
        Dim frm = f_data()
        sub_add(frm)
        ' A second supplier, Echo, with its own mail, and a purchase of Echo's; the screen shows Delta's.
        Dim row_supp = m_bnd.ds.tbl_supp.NewRow() : row_supp("supp_name") = "Echo" : row_supp("supp_compl") = ""
        m_bnd.ds.tbl_supp.Rows.Add(row_supp)
        m_records.sub_supp_updt()
        Dim int_supp As Integer = m_bnd.ds.tbl_supp.Select("supp_name = 'Echo'")(0)("id_supp")
        m_bnd.ds.tbl_mail.Rows.Add(Nothing, 0, int_supp, "office@echo.example")
        m_records.sub_supp_updt()
        Dim row_prch = m_bnd.ds.tbl_prch.NewRow() : row_prch.ItemArray = m_bnd.ds.tbl_prch.Rows(0).ItemArray
        ' id_prch is set explicitly because the copied row carries the first purchase's key.
        row_prch("id_prch") = 2 : row_prch("id_supp") = int_supp : row_prch("prch_nb") = "O-1_Ech"
        m_bnd.ds.tbl_prch.Rows.Add(row_prch)
        m_records.sub_prch_updt()
        ' The screen still shows Delta's address for the purchase it is on.
        Assert.Equal("orders@delta.example", frm.lbx_mail.Text)
        ' List: the card of Echo's purchase.
        Dim str_card As String = ""
        OnShown(prj.lst_purchases, Sub(f)
                                     Dim lst As lst_purchases = f
                                     OnShown(prj.frm_purchases_cst, Sub(c)
                                                                      Dim cst As frm_purchases_cst = c
                                                                      str_card = cst.txt_1.Text & " " & cst.lbx_mail.Text
                                                                      cst.bt_close_Click(Nothing, Nothing)
                                                                  End Sub)
                                     ' Row 1 is Echo's purchase, the second one stored.
                                     lst.dgv_list.CurrentCell = lst.dgv_list.Rows(1).Cells("dgv_list_col_1")
                                     sub_raise(lst, "dgv_list_DoubleClick")
                                     lst.bt_close_Click(Nothing, Nothing)
                                 End Sub)
        TestSupport.AnswerDialogs()
        frm.bt_liste_Click(Nothing, Nothing)
        ' The card shows that purchase's own number and Echo's address, not Delta's.
        Assert.Equal("O-1_Ech office@echo.example", str_card)
    End Sub

    <Fact>
    Public Sub A_date_typed_then_Return_then_Validate_keeps_the_other_purchase_listed_for_delivery()
        Dim frm = f_data()
        sub_add(frm, "First")
        sub_ord_2()
        sub_add(frm, "Second")
        Dim int_rows As Integer = -1
        OnShown(prj.lst_purchases, Sub(f)
                                     Dim lst As lst_purchases = f
                                     Dim dgv As DataGridView = lst.dgv_list_2
                                     ' the first row's date typed, Return: the caret opens the second row's date cell
                                     dgv.CurrentCell = dgv.Rows(0).Cells("dgv_list_2_col_2")
                                     dgv.EditingControl.Text = str_today
                                     dgv.CurrentCell = dgv.Rows(1).Cells("dgv_list_2_col_2")
                                     ' Validate while the second row's date cell is being edited
                                     ' but empty.
                                     sub_raise(lst, "bt_validate_2_Click")
                                     int_rows = dgv.Rows.Count
                                     lst.bt_close_Click(Nothing, Nothing)
                                 End Sub)
        TestSupport.AnswerDialogs()
        prj.frm_01_mdi.AppMenu_dlvr_prch.PerformClick()
        ' One row, the second purchase, is still offered for delivery.
        Assert.Equal(1, int_rows)
        ' Ordered by id: the first purchase is dated today and the second is left empty.
        Assert.Equal({str_today, ""}, m_bnd.adpt_prch.GetData().Select("", "id_prch").Select(Function(r) r("prch_done_date")))
        Assert.Empty(TestSupport.Shown)
    End Sub

    <Fact>
    Public Sub A_purchase_settled_by_right_click_is_no_longer_offered_for_settling()
        Dim frm = f_data()
        sub_add(frm)
        ' Delivered by right-click, then paid, so the purchase is flagged "p".
        sub_raise(frm, "bt_cntm_1_Click")
        sub_raise(frm, "bt_cntm_2_Click")
        Dim int_rows As Integer = -1
        OnShown(prj.lst_purchases, Sub(f)
                                     Dim lst As lst_purchases = f
                                     ' Counted as the list opens: the settling grid offers
                                     ' nothing.
                                     int_rows = lst.dgv_list_3.Rows.Count
                                     ' Validating the empty settling grid shows no message and
                                     ' leaves the purchase as it was.
                                     sub_raise(lst, "bt_validate_3_Click")
                                     lst.bt_close_Click(Nothing, Nothing)
                                 End Sub)
        TestSupport.AnswerDialogs()
        frm.bt_liste_Click(Nothing, Nothing)
        Assert.Equal(0, int_rows)
        Assert.Equal({str_today, "p"}, {f_prch().prch_paid, f_prch().prch_flt})
        Assert.Empty(TestSupport.Shown)
    End Sub

    <Fact>
    Public Sub Add_opens_its_form_each_time_after_a_purchase_added_and_an_Add_cancelled()
        Dim frm = f_data()
        ' Orders O-2 and O-3 are added so that a free order is still offered after First takes
        ' O-1.
        sub_ord_2()
        Dim row_ord_3 = m_bnd.ds.tbl_ord.NewRow() : row_ord_3.ItemArray = m_bnd.ds.tbl_ord.Rows(0).ItemArray ' a third order, as the second
        row_ord_3("id_ord") = 3 : row_ord_3("ord_nb") = "O-3" : m_bnd.ds.tbl_ord.Rows.Add(row_ord_3)
        m_bnd.ds.tbl_dtl_cst.Rows.Add(Nothing, 3, 0, m_bnd.ds.tbl_supp.Rows(0)("id_supp"), 1, 1, 1, 10, 1, 10)
        m_records.sub_ord_updt()
        sub_add(frm, "First")
        For i = 1 To 3
            ' Each Add is cancelled, three times in a row.
            OnShown(prj.frm_purchases_add, Sub(f) CType(f, frm_purchases_add).bt_cancel.PerformClick())
            TestSupport.AnswerDialogs()
            frm.bt_add_Click(Nothing, Nothing)
            ' No message text mentions ord_nb after any of these opens.
            Assert.DoesNotContain(TestSupport.Shown, Function(s) s.Contains("ord_nb"))
        Next
    End Sub

    <Fact>
    Public Sub After_a_card_from_the_list_the_purchases_screen_shows_the_purchase_selected()
        Dim frm = f_data()
        sub_add(frm, "First")
        sub_ord_2()
        sub_add(frm, "Second")
        OnShown(prj.lst_purchases, Sub(f)
                                     Dim lst As lst_purchases = f
                                     ' The card is closed as soon as it shows.
                                     OnShown(prj.frm_purchases_cst, Sub(c) CType(c, frm_purchases_cst).bt_close_Click(Nothing, Nothing))
                                     ' Row 0 of the list is the purchase O-2_Del here.
                                     lst.dgv_list.CurrentCell = lst.dgv_list.Rows(0).Cells("dgv_list_col_1")
                                     sub_raise(lst, "dgv_list_DoubleClick")
                                     lst.bt_close_Click(Nothing, Nothing)
                                 End Sub)
        TestSupport.AnswerDialogs()
        frm.bt_liste_Click(Nothing, Nothing)
        ' After the card closes, the main screen's listing, number and subject all follow that
        ' purchase.
        Assert.Equal({"O-2_Del", "O-2_Del", "Second"}, {frm.lst_listing.Text, frm.txt_1.Text, frm.txt_object.Text})
    End Sub

    <Fact>
    Public Sub Modify_Cancel_then_another_supplier_and_Validate_stores_the_purchase_under_it()
        Dim frm = f_data()
        sub_add(frm)
        Dim row_supp = m_bnd.ds.tbl_supp.NewRow() : row_supp("supp_name") = "Echo" : row_supp("supp_compl") = ""
        m_bnd.ds.tbl_supp.Rows.Add(row_supp)
        ' The supplier listing is refilled so that Echo is offered in the modify form.
        m_records.sub_supp_updt() : m_bnd.adpt_supp_listing.Fill(m_bnd.ds_list.tbl_supp_listing)
        Dim int_supp As Integer = m_bnd.ds.tbl_supp.Select("supp_name = 'Echo'")(0)("id_supp")
        OnShown(prj.frm_purchases_mdf, Sub(f)
                                         Dim mdf As frm_purchases_mdf = f
                                         ' Cancel is clicked first; the supplier change and
                                         ' Validate that follow are what the test expects to be
                                         ' stored.
                                         mdf.ActiveControl = mdf.bt_cancel ' the click takes the focus first
                                         mdf.bt_cancel.PerformClick()
                                         ' The supplier is picked by its id through SelectedValue,
                                         ' then its committed handler is raised by hand.
                                         mdf.ActiveControl = mdf.lst_suppliers : mdf.lst_suppliers.SelectedValue = int_supp
                                         sub_raise(mdf, "lst_suppliers_SelectionChangeCommitted")
                                         mdf.ActiveControl = mdf.bt_validate
                                         mdf.bt_validate.PerformClick()
                                     End Sub)
        TestSupport.AnswerDialogs()
        frm.bt_modify_Click(Nothing, Nothing)
        ' The number follows the new supplier: O-1 and Echo give O-1_Ech.
        Assert.Equal({"O-1_Ech", CStr(int_supp)}, {f_prch().prch_nb, CStr(f_prch().id_supp)})
    End Sub

    ' A purchase added, then Modify: its Settled date typed (and its Delivered date after it), Validate.
    Private Function f_settled(bln_done As Boolean) As frm_purchases
        Dim frm = f_data()
        sub_add(frm)
        OnShown(prj.frm_purchases_mdf, Sub(f)
                                         Dim mdf As frm_purchases_mdf = f
                                         ' The Leave handlers are raised by hand, since setting
                                         ' Text in code moves no focus.
                                         mdf.txt_paid.Text = str_today : sub_raise(mdf, "txt_paid_Leave")
                                         ' In a single-line If, the statements after Then joined
                                         ' by colons all depend on the condition.
                                         If bln_done Then mdf.txt_done_date.Text = str_today : sub_raise(mdf, "txt_done_date_Leave")
                                         mdf.ActiveControl = mdf.bt_validate ' the click takes the focus first
                                         mdf.bt_validate.PerformClick()
                                     End Sub)
        TestSupport.AnswerDialogs()
        frm.bt_modify_Click(Nothing, Nothing)
        Return frm
    End Function

    <Fact>
    Public Sub Modify_Settled_typed_then_Delivered_stores_the_purchase_paid()
        f_settled(True)
        ' Settled typed before Delivered still stores both dates and the paid flag.
        Assert.Equal({str_today, str_today, "p"}, {f_prch().prch_done_date, f_prch().prch_paid, f_prch().prch_flt})
    End Sub

    <Fact>
    Public Sub A_settled_purchase_marked_delivered_by_right_click_stays_paid()
        sub_raise(f_settled(False), "bt_cntm_1_Click")
        ' Delivered by right-click after Modify's settled date leaves the flag at "p", not "d".
        Assert.Equal({str_today, "p"}, {f_prch().prch_done_date, f_prch().prch_flt})
    End Sub

End Class
