Imports System.Reflection
Imports Bralenix
Imports Xunit

Public Class FormsTests

    ' The program's start: MyApplication_Startup, then frm_start_open (licence check, data, folders),
    ' whose closing shows frm_01_mdi with frm_start inside. The reminder and frm_msg_db are closed
    ' as they come.
    <Fact>
    Public Sub Start_path_shows_the_start_screen_in_the_main_window()
        TestSupport.StopWaits()
        TestSupport.FreshData()
        gstr_pass_1 = Nothing ' as in a new process (other tests leave it set)
        With Bralenix.My.MySettings.Default ' English and the registration of a fresh install (other tests change it)
            ' saved, as Startup's Upgrade (while st_upgrade is set) reloads them; Mono saves settings never assigned as empty values
            For Each p As Configuration.SettingsProperty In .Properties : .Item(p.Name) = .Item(p.Name) : Next
            .st_lng = "EN" : .st_rgst_cust = "" : .st_rgst_lcnc = "" : .st_rgst_payed = 0 : .st_appli_status = "notregistered" : .Save()
        End With
        Dim frms = Bralenix.My.MyProject.Forms
        Dim lst_closed As New List(Of String)
        Dim tmr As New Timer With {.Interval = 100} : TestSupport.Waits.Add(tmr)
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In {frms.frm_rgst_msg, frms.frm_rgst_msg_pay, frms.frm_msg_db}
                                     If f.Visible Then lst_closed.Add(f.Name) : f.Close()
                                 Next
                             End Sub
        AnswerDialogs()
        tmr.Start()
        Dim app = Bralenix.My.MyProject.Application
        app.GetType().GetMethod("MyApplication_Startup", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, New Object() {Nothing, Nothing})
        frms.frm_start_open.Show()
        Dim dt_end As Date = Now.AddSeconds(90)
        Do Until (frms.frm_01_mdi.Visible AndAlso frms.frm_start.Visible AndAlso lst_closed.Contains("frm_msg_db")) OrElse Now > dt_end
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        tmr.Stop()
        Try
            Assert.Same(frms.frm_01_mdi, frms.frm_start.MdiParent)
            Assert.Equal("no", gstr_rgst)
            Assert.Contains("frm_rgst_msg", lst_closed)
            Assert.Contains("frm_msg_db", lst_closed)
            Assert.Equal("&Estimates", frms.frm_start.bt_cmd_1.Text)
            ' the start screen fills the main window (Mono laid an AutoSize form's MdiClient out at 1x1)
            Assert.True(frms.frm_start.Width > 600, "frm_start width " & frms.frm_start.Width)
            Assert.True(frms.frm_start.bt_cmd_8.Right < frms.frm_start.Width, "bt_cmd_8 outside")
            Assert.Equal("Arial", Bralenix.My.MySettings.Default.st_font)
        Finally
            frms.frm_01_mdi.Close()
        End Try
    End Sub

    ' Suppliers, then Customers with no customer: the supplier's address shows not there, nor on Suppliers once
    ' its last supplier is deleted. Each screen closes the one before, as the screens' bar does.
    <Fact>
    Public Sub Customers_with_no_customer_and_suppliers_after_the_last_deleted_show_no_address()
        TestSupport.OpenData()
        Dim row = m_bnd.ds.tbl_supp.NewRow() : row("id_supp") = 1 : row("supp_name") = "Halvorsen" : row("supp_cat") = "y" : row("supp_web") = "www.halvorsen.example"
        m_bnd.ds.tbl_supp.Rows.Add(row) : m_bnd.adpt_supp.Update(m_bnd.ds.tbl_supp)
        row = m_bnd.ds.tbl_addr.NewRow() : row("id_supp") = 1 : row("id_cust") = 0 : row("addr_1") = "Rue du Lac 4"
        m_bnd.ds.tbl_addr.Rows.Add(row) : m_bnd.adpt_addr.Update(m_bnd.ds.tbl_addr)
        m_bnd.sub_bnds_open() ' the listings, as at a start
        Dim frms = Bralenix.My.MyProject.Forms
        frms.frm_suppliers.Show() : Application.DoEvents()
        frms.frm_suppliers.Close() : frms.frm_customers.Show() : Application.DoEvents()
        Assert.Equal("", frms.frm_customers.txt_addr_1.Text)
        frms.frm_customers.Close() : frms.frm_suppliers.Show() : Application.DoEvents()
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frms.frm_suppliers.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Equal({"", "", "False"}, {frms.frm_suppliers.txt_addr_1.Text, frms.frm_suppliers.lbl_link_web.Text, frms.frm_suppliers.cbx_direct.Checked.ToString()}) ' (its site and tick stayed)
        frms.frm_suppliers.Close()
    End Sub

    ' Customers opened on the customers stored, each id, kind (cust_reg) and name; ALPHA with its site and logo tick; then Occasional.
    Private Shared Function ShowOccasional(ParamArray customers()() As Object) As frm_customers
        TestSupport.OpenData()
        For Each c As Object() In customers
            Dim row = m_bnd.ds.tbl_cust.NewRow() : row("id_cust") = c(0) : row("cust_reg") = c(1) : row("cust_name") = c(2)
            row("cust_web") = "www.alpha.example" : row("cust_logo") = "y" : m_bnd.ds.tbl_cust.Rows.Add(row)
        Next
        m_bnd.adpt_cust.Update(m_bnd.ds.tbl_cust) : m_bnd.sub_bnds_open()
        Dim frm = Bralenix.My.MyProject.Forms.frm_customers
        frm.Show() : Application.DoEvents()
        frm.rb_occas.PerformClick() : Application.DoEvents()
        Return frm
    End Function

    ' Delete of the only customer listed under Occasional, the other one Regular, ended the program.
    <Fact>
    Public Sub Customers_delete_of_the_last_occasional_leaves_that_view_empty()
        Dim frm = ShowOccasional({1, "y", "ALPHA"}, {2, "n", "EPSILON"})
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Equal(0, frm.lst_listing.Items.Count)
        Assert.Equal("", frm.txt_1.Text)
        Assert.Equal("ALPHA", m_bnd.ds.tbl_cust.Rows.Cast(Of DataRow).Single()("cust_name"))
        frm.Close()
    End Sub

    ' ALPHA, Regular, alone › Occasional: its site and tick stayed (Mono: boxes bound to the customer filtered empty keep
    ' its text, h_lbl_id its id), and Delete › Yes deleted it (then an error left the listing hidden).
    <Fact>
    Public Sub Customers_an_Occasional_view_with_none_shows_and_deletes_no_customer()
        Dim frm = ShowOccasional({1, "y", "ALPHA"})
        Assert.Equal({"", "False"}, {frm.lbl_link_web.Text, frm.cbx_logo.Checked.ToString()})
        TestSupport.AnswerDialogs(DialogResult.Yes)
        frm.bt_delete.PerformClick() : Application.DoEvents()
        Assert.Equal({"1", "True"}, {m_bnd.ds.tbl_cust.Rows.Count.ToString(), frm.lst_listing.Visible.ToString()})
        frm.Close()
    End Sub

    ' Customers left on that view, then opened again: its Load selected item 0 of the shared listing, still filtered to none.
    <Fact>
    Public Sub Customers_opened_again_after_an_Occasional_view_with_none_shows_the_regular_one()
        ShowOccasional({1, "y", "ALPHA"}).Close()
        Dim frm = Bralenix.My.MyProject.Forms.frm_customers
        frm.Show() : Application.DoEvents()
        Assert.Equal("ALPHA", frm.txt_1.Text)
        frm.Close()
    End Sub

End Class
