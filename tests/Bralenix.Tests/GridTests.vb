Imports Xunit
Imports Bralenix

' Rows typed into the new row of a bound, filtered grid (bnds_mono: a Mono host fault).
<Collection("database")>
Public Class GridTests

    ' Another run's Save may have left the shared test settings empty (DESIGN: Mono's empty settings).
    Public Sub New()
        Bralenix.My.MySettings.Default.Reset()
    End Sub

    <Fact>
    Public Sub An_address_typed_into_the_new_row_is_saved_with_its_customer()
        TestSupport.OpenData()
        Dim frm_c As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        frm_c.Show() : Application.DoEvents()
        Dim frm As frm_customers_add = Bralenix.My.MyProject.Forms.frm_customers_add
        frm.Show() : Application.DoEvents()
        frm.txt_1.Text = "Acme"
        Dim int_id As Integer = CInt(frm.h_lbl_id.Text)

        ' As the user does it: click into the new row, type, Tab, type, then save (leaving the grid).
        Dim dgv As DataGridView = frm.dgv_addr
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("addr_1") : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "1 Main Street" : dgv.EndEdit()
        dgv.CurrentCell = dgv.CurrentRow.Cells("addr_2") : Application.DoEvents()
        dgv.BeginEdit(True) : dgv.EditingControl.Text = "Building B" : dgv.EndEdit()
        TestSupport.AnswerDialogs()
        frm.ActiveControl = frm.bt_validate ' the click takes the focus first
        frm.bt_validate.PerformClick() : Application.DoEvents()

        Assert.Equal({"The new record was added successfully."}, TestSupport.Shown)
        Dim rows = m_bnd.adpt_addr.GetData().Select("id_cust = " & int_id)
        Assert.Equal({"1 Main Street", "Building B"}, {rows.Single()("addr_1"), rows.Single()("addr_2")})
        frm_c.Close()
    End Sub

    <Fact>
    Public Sub A_language_picked_in_a_service_line_is_stored_as_its_id()
        TestSupport.OpenData()
        Dim frm_s As frm_suppliers = Bralenix.My.MyProject.Forms.frm_suppliers
        frm_s.Show() : Application.DoEvents()
        Dim frm As frm_suppliers_add = Bralenix.My.MyProject.Forms.frm_suppliers_add
        frm.Show() : Application.DoEvents()

        ' As the user does it: the combo cell of the new row, ENGLISH (id 1) picked, the edit ended;
        ' Mono's cell then holds the name picked, a String.
        Dim dgv As DataGridView = frm.dgv_services
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells("dgv_services_col_1") : Application.DoEvents()
        dgv.BeginEdit(True) : CType(dgv.EditingControl, ComboBox).Text = "ENGLISH" : dgv.NotifyCurrentCellDirty(True)
        dgv.EndEdit()

        Assert.Equal("ENGLISH", dgv.CurrentRow.Cells("dgv_services_col_1").Value)
        Assert.Equal(1, dgv.CurrentRow.Cells("dgv_services_col_id_slng").Value)
        frm.Close() : frm_s.Close()
    End Sub

    ' Estimates › Add, a line typed by keys and ended by Tab from its quantity (the grid then on a line of its new row), then Up as the
    ' keyboard gives it (the form's KeyDown, KeyPreview, then the grid's): the grid is on the line above, its new row no line (Mono's move ended the
    ' line of the new row inside itself and rebuilt the grid there: the program ended, OnCellLeave).
    <Fact>
    Public Sub Up_after_a_line_ended_by_Tab_in_estimates_add_goes_onto_the_line_above()
        TestSupport.OpenData() : Bralenix.My.MySettings.Default.st_prs = 1 ' a profile set up, as EstimateOrderTests (Reset above leaves none: the add form opened the profile's setup)
        Dim frm_e As frm_estimates = Bralenix.My.MyProject.Forms.frm_estimates
        frm_e.Show() : Application.DoEvents()
        Dim frm As frm_estimates_add = Bralenix.My.MyProject.Forms.frm_estimates_add
        frm.Show() : Application.DoEvents()
        frm.rb_notregistered.Checked = True : frm.txt_customer.Text = "ACME" : frm.tbc_1.SelectedTab = frm.tbp_02 : Application.DoEvents()
        Dim dgv As DataGridView = frm.dgv_detail, f_on = Function(t As Type, str_m As String) t.GetMethod(str_m, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        dgv.Focus() : dgv.CurrentCell = dgv.Rows(0).Cells("col_cat_lst") : Application.DoEvents()
        For Each str_text In {Nothing, Nothing, Nothing, "3", "40"} ' a list cell only tabbed through
            If str_text IsNot Nothing Then dgv.BeginEdit(True) : dgv.EditingControl.Text = str_text : dgv.NotifyCurrentCellDirty(True)
            f_on(GetType(DataGridView), "ProcessDialogKey").Invoke(dgv, {Keys.Tab}) : Application.DoEvents()
        Next
        Dim kea As New KeyEventArgs(Keys.Up)
        f_on(GetType(Control), "OnKeyDown").Invoke(frm, {kea})
        If Not kea.Handled Then f_on(GetType(DataGridView), "ProcessDataGridViewKey").Invoke(dgv, {kea})
        Application.DoEvents()
        Assert.Equal("0 1 120", dgv.CurrentCellAddress.Y & " " & m_bnd.bnds_dtl.Count & " " & CType(m_bnd.bnds_dtl(0), DataRowView)("dtl_total"))
        frm.bt_cancel.PerformClick() : Application.DoEvents() : frm_e.Close() : Application.DoEvents()
    End Sub

    ' Due dates in the French interface (columns FR, EN), Add, a first click on the empty grid's EN, "net30" Tab "zz": net30 in EN, zz in the
    ' next row's FR (Windows' Tab), no message (Mono's click put the caret in FR; mended, the row's end after Tab checked FR again: "Mandatory data!").
    <Fact>
    Public Sub Due_dates_in_French_a_first_click_on_the_empty_grids_EN_edits_EN()
        TestSupport.OpenData() : gstr_lng = "FR"
        Dim frm As frm_tbl_terms = Bralenix.My.MyProject.Forms.frm_tbl_terms, dgv As DataGridView = frm.dgv_list
        frm.Show() : Application.DoEvents() : frm.bt_add.PerformClick() : Application.DoEvents()
        Dim rct As Rectangle = dgv.GetCellDisplayRectangle(dgv.Columns("dgv_list_col_2").Index, dgv.NewRowIndex, False) : dgv.Focus()
        For Each str_on In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(str_on, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {New MouseEventArgs(MouseButtons.Left, 1, rct.X + rct.Width \ 2, dgv.ColumnHeadersHeight + rct.Height \ 2, 0)})
        Next
        Application.DoEvents()
        For Each str_text In {"net30", "zz"} : dgv.BeginEdit(True) : dgv.EditingControl.Text = str_text : GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {Keys.Tab}) : Application.DoEvents() : Next
        Assert.Equal({"|net30", "zz|"}, dgv.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("dgv_list_col_1").Value & "|" & r.Cells("dgv_list_col_2").Value))
        Assert.Empty(TestSupport.Shown)
        frm.Close() : gstr_lng = "EN"
    End Sub

    ' Languages › Modify › Add, the new row's cell left empty by Return, then "SPANISH" Return: one "Mandatory data!", SPANISH in the new row (Mono's
    ' end of the cell refused stored its record blank and rebuilt the grid inside the check: the message three times, and SPANISH written over ENGLISH).
    <Fact>
    Public Sub Languages_a_new_row_left_empty_by_Return_gives_one_message_and_takes_the_text_typed_next()
        TestSupport.OpenData()
        Dim frm As frm_tbl_lng = Bralenix.My.MyProject.Forms.frm_tbl_lng, dgv As DataGridView = frm.dgv_list
        frm.Show() : Application.DoEvents() : frm.bt_modify.PerformClick() : frm.bt_add.PerformClick() : Application.DoEvents() : TestSupport.AnswerDialogs()
        For Each str_text In {"", "SPANISH"}
            dgv.Focus() : dgv.BeginEdit(True) : dgv.EditingControl.Text = str_text : dgv.NotifyCurrentCellDirty(True)
            GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {Keys.Return}) : Application.DoEvents()
        Next
        Assert.Equal({"Mandatory data!"}, TestSupport.Shown)
        Assert.Equal({"ENGLISH", "SPANISH"}, m_bnd.ds.tbl_lng.Select("", "id_lng").Select(Function(r) r("lng_en")))
        frm.Close()
    End Sub

    ' In French, Languages › Modify › Add with a row stored without its French (ITALIAN, typed in English): the grid on its new row's FR, no message
    ' (Mono moved over that row first and checked it: "Mandatory data!" four times, then Add's error, whose Cancel ran Add again: list position, the program ended).
    <Fact>
    Public Sub Languages_in_French_Add_with_a_row_lacking_French_goes_onto_the_new_row()
        TestSupport.OpenData() : gstr_lng = "FR" : m_bnd.ds.tbl_lng.LoadDataRow({2, "ITALIAN", ""}, True)
        Dim frm As frm_tbl_lng = Bralenix.My.MyProject.Forms.frm_tbl_lng, dgv As DataGridView = frm.dgv_list
        frm.Show() : Application.DoEvents() : frm.bt_modify.PerformClick() : Application.DoEvents() : TestSupport.AnswerDialogs()
        frm.bt_add.PerformClick() : Application.DoEvents()
        Assert.Empty(TestSupport.Shown)
        Assert.Equal("2 0", dgv.CurrentCellAddress.Y & " " & dgv.CurrentCellAddress.X)
        frm.Close() : gstr_lng = "EN"
    End Sub

    ' In French, Data required by law › Modify › Add › Cancel with two rows stored: back on the new row's first column, no message (Add's cancel of
    ' the new row Mono had not added left the grid on its second column, in edit; Add's move onto the first crashed in Mono's grid: "Erreur", then the program ended).
    <Fact>
    Public Sub Legal_data_in_French_Add_then_Cancel_goes_back_onto_the_new_row()
        TestSupport.OpenData() : gstr_lng = "FR" : m_bnd.ds.tbl_appli_leg.Rows.Add(1, "", "FR111") : m_bnd.ds.tbl_appli_leg.Rows.Add(2, "", "FR222") : m_bnd.adpt_appli_leg.Update(m_bnd.ds.tbl_appli_leg)
        Dim frm As frm_tbl_leg = Bralenix.My.MyProject.Forms.frm_tbl_leg, dgv As DataGridView = frm.dgv_list
        frm.Show() : Application.DoEvents() : frm.bt_modify.PerformClick() : Application.DoEvents() : TestSupport.AnswerDialogs()
        frm.bt_add.PerformClick() : Application.DoEvents() : frm.bt_cancel.PerformClick() : Application.DoEvents()
        Assert.Empty(TestSupport.Shown)
        Assert.Equal("2 0", dgv.CurrentCellAddress.Y & " " & dgv.CurrentCellAddress.X)
        frm.Close() : gstr_lng = "EN"
    End Sub

End Class
