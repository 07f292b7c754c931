''' <summary>
''' Lists orders that are ready for invoicing in a grid bound through m_bnd, and sends the ticked
''' orders to frm_invoices_add, either as "spr" from bt_separate or as one "glb" invoice from
''' bt_global. Two radio buttons choose which address columns the grid shows and filter the binding
''' source on id_faddr being zero or not. Before the invoice form opens, each ticked order gets
''' ord_flt set to "y" in tbl_ord, which is saved and reloaded. tbl_ord_inv is refilled after that
''' form returns. The shared year in m_varsys is captured at load and written back when this form
''' closes.
''' </summary>
Public Class frm_invoicing
    '
    ' variables 
    Dim str_year As String = ""
    '
    Private Sub frm_invoicing_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Restores the year captured at the end of load, so the shared value after closing matches
        ' what it was when this form opened.
        m_varsys.gstr_year = str_year
    End Sub
    '
    ' make up
    ' 
    Friend Overrides Sub frm_01_mod_Load(sender As Object, e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)
        '
        cntm_mod_cancel.Visible = False
        ' Hides the base form's context menu entries that have no use on this form.
        cntm_mod_option.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_print.Visible = False
        cntm_mod_validate.Visible = False
        '
        m_fonts.sub_fonts_invoicing()
        m_colors.sub_clr_invoicing()
        m_design.sub_dsgn_invoicing()
        '
        Call sub_start()
        '
        If m_varsys.gstr_error = "error" Then
            ' If sub_start left the "error" flag, the flag is cleared before closing so that the
            ' next form checking it does not also close.
            m_varsys.gstr_error = ""
            Me.Close()
        End If
        '
        str_year = m_varsys.gstr_year
    End Sub
    '
    Friend Overrides Sub frm_01_mod_Shown(sender As Object, e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)
        '
        rb_list_1.Checked = True
        ' Setting Checked does not raise Click, so PerformClick is needed to run rb_list_1_Click.
        ' That sets the address columns and the filter before the next line counts the visible
        ' rows.
        rb_list_1.PerformClick()
        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        Me.Opacity = 100
        ' A missing or non-numeric st_prs setting, or one below 1, closes the form. It then shows
        ' message 230 and opens frm_utils_ca with the "no_profil" flag.
        If IsNumeric(My.Settings.st_prs) = False Or My.Settings.st_prs < 1 Then
            Me.Close()
            m_varsys.msg.sub_msg_230(m_varsys.gstr_appli)
            m_varsys.gstr_pass_1 = "no_profil"
            m_functions.sub_open_modal(frm_utils_ca)
        End If
    End Sub
    '
    Friend Overrides Sub lst_selection_TextChanged(sender As Object, e As System.EventArgs)
        MyBase.lst_selection_TextChanged(sender, e)
    End Sub
    '
    ' radiobuttons
    '
    Friend Overrides Sub rb_list_1_Click(sender As Object, e As System.EventArgs)
        MyBase.rb_list_1_Click(sender, e)
        ' List 1 shows the order's own address fields in columns 4 and 5. List 2 binds the same
        ' columns to the "f" address fields instead.
        dgv_col_4.DataPropertyName = "addresse"
        dgv_col_5.DataPropertyName = "addr_city"
        sub_flt()
    End Sub

    Friend Overrides Sub rb_list_2_Click(sender As Object, e As System.EventArgs)
        MyBase.rb_list_2_Click(sender, e)
        dgv_col_4.DataPropertyName = "faddresse"
        dgv_col_5.DataPropertyName = "faddr_city"
        sub_flt()
    End Sub
    '
    ' local buttons
    '
    Private Sub bt_separate_Click(sender As System.Object, e As System.EventArgs) Handles bt_separate.Click
        '
        If dgv_list.Rows.Count < 1 Then
            ' stop no rows in the dgv database 
            Exit Sub
        End If
        '
        ' verified the selected row
        Dim int_sr As Integer = 0
        '
        For Each dgv_row_first As DataGridViewRow In dgv_list.Rows ' verifie a row is checked
            ' Counts the rows whose checkbox column is ticked.
            If dgv_row_first.Cells("dgv_col_1").Value = True Then
                int_sr += 1
            End If
        Next
        ' With nothing ticked, message 012 is shown and no order is touched.
        If int_sr = 0 Then
                m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub
        End If

        Dim dtcl_flt = m_bnd.ds.tbl_ord.Columns("ord_flt")
        Dim dtcl_ord_id = m_bnd.ds.tbl_ord.Columns("id_ord")

        For Each dgv_row_second As DataGridViewRow In dgv_list.Rows
            If dgv_row_second.Cells("dgv_col_1").Value = True Then
                ' Finds the tbl_ord row with the same id_ord as the ticked grid row and marks it
                ' with ord_flt "y".
                For Each dtrw As DataRow In (m_bnd.ds.tbl_ord.Rows)
                    If dtrw.Item(dtcl_ord_id) = dgv_row_second.Cells("dgv_col_id_ord").Value Then
                        dtrw.Item(dtcl_flt) = "y"
                    End If
                Next
                ' The save and the reload run once per ticked row, so three ticked orders give
                ' three Update and Fill round trips.
                m_bnd.adpt_ord.Update(m_bnd.ds.tbl_ord)
                m_bnd.adpt_ord.Fill(m_bnd.ds.tbl_ord)
            End If
        Next
        '
        ' call the invoice creation
        m_varsys.gstr_pass_1 = "spr"
        ' The current filter string, such as "[id_faddr] = 0" under list 1, goes to the invoice
        ' form through gstr_pass_2.
        m_varsys.gstr_pass_2 = m_bnd.bnds_ord_inv.Filter.ToString
        m_functions.sub_open_modal(frm_invoices_add)
        ' Reloads the order list after the modal form closes, so the grid reflects what the
        ' invoice form did.
        m_bnd.adpt_ord_inv.Fill(m_bnd.ds_list.tbl_ord_inv)
        '
    End Sub
    '
    Private Sub bt_global_Click(sender As System.Object, e As System.EventArgs) Handles bt_global.Click
        If dgv_list.Rows.Count < 1 Then
            ' stop no rows in the dgv database 
            Exit Sub
        End If
        '
        ' verified the selected row
        Dim int_sr As Integer = 0
        '
        For Each dgv_row_first As DataGridViewRow In dgv_list.Rows ' verifie a row is checked
            If dgv_row_first.Cells("dgv_col_1").Value = True Then
                int_sr += 1
            End If
        Next
        If int_sr = 0 Then
                m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub
        End If
        '
        Dim str_cust As Integer = 0
        Dim str_addr As Integer = 0
        Dim str_faddr As Integer = 0
        ' After this loop, the ids of the last ticked row become the reference values that every
        ' other ticked row must match.
        For Each dgv_row_first As DataGridViewRow In dgv_list.Rows
            If dgv_row_first.Cells("dgv_col_1").Value = True Then
                str_cust = CInt(dgv_row_first.Cells("dgv_col_id_cust").Value)
                str_addr = CInt(dgv_row_first.Cells("dgv_col_id_addr").Value)
                str_faddr = CInt(dgv_row_first.Cells("dgv_col_id_faddr").Value)
            End If
        Next
        '
        '
        For Each dgv_row_second As DataGridViewRow In dgv_list.Rows
            If dgv_row_second.Cells("dgv_col_1").Value = True Then
                ' Every ticked order must belong to the same customer. For example, ticked
                ' customers 5, 5 and 7 give a reference of 7, so the first row fails, message 313
                ' is shown, and nothing is flagged.
                If CBool(Not str_cust = dgv_row_second.Cells("dgv_col_id_cust").Value) Then
                    ' verfie the customer's select
                    m_varsys.msg.sub_msg_313(m_varsys.gstr_appli)
                    Exit Sub
                End If
            End If
        Next
        '
        If rb_list_1.Checked = True Then
            ' Under list 1 the ticked rows must share the same main address id. Under list 2 they
            ' must share the same id_faddr, and either mismatch shows message 314.
            For Each dgv_row_third As DataGridViewRow In dgv_list.Rows
                If dgv_row_third.Cells("dgv_col_1").Value = True Then
                    If CBool(Not str_addr = dgv_row_third.Cells("dgv_col_id_addr").Value) Then
                        ' verfie the address selected 
                        m_varsys.msg.sub_msg_314(m_varsys.gstr_appli)
                        Exit Sub
                    End If
                End If
            Next
        Else
            For Each dgv_row_third As DataGridViewRow In dgv_list.Rows
                If dgv_row_third.Cells("dgv_col_1").Value = True Then
                    If CBool(Not str_faddr = dgv_row_third.Cells("dgv_col_id_faddr").Value) Then
                        ' verfie the address selected 
                        m_varsys.msg.sub_msg_314(m_varsys.gstr_appli)
                        Exit Sub
                    End If
                End If
            Next
        End If
        '
        Dim dtcl_flt = m_bnd.ds.tbl_ord.Columns("ord_flt")
        Dim dtcl_ord_id = m_bnd.ds.tbl_ord.Columns("id_ord")

        ' Flags the ticked orders in tbl_ord exactly as bt_separate does, saving and reloading
        ' once per ticked row.
        For Each dgv_row_forth As DataGridViewRow In dgv_list.Rows
            If dgv_row_forth.Cells("dgv_col_1").Value = True Then
                For Each dtrw As DataRow In (m_bnd.ds.tbl_ord.Rows)
                    If dtrw.Item(dtcl_ord_id) = dgv_row_forth.Cells("dgv_col_id_ord").Value Then
                        dtrw.Item(dtcl_flt) = "y"
                    End If
                Next
                m_bnd.adpt_ord.Update(m_bnd.ds.tbl_ord)
                m_bnd.adpt_ord.Fill(m_bnd.ds.tbl_ord)
            End If
        Next
        '
        ' call the invoice creation
        m_varsys.gstr_pass_1 = "glb"
        ' "glb" asks the invoice form for one invoice covering every ticked order. Unlike
        ' bt_separate, no filter is passed in gstr_pass_2.
        m_functions.sub_open_modal(frm_invoices_add)
        ' Unticks every row once the invoice form returns. The separate path leaves its ticks in
        ' place.
        For Each dgv_row_last As DataGridViewRow In dgv_list.Rows
            If dgv_row_last.Cells("dgv_col_1").Value = True Then
                dgv_row_last.Cells("dgv_col_1").Value = False
            End If
        Next
        m_bnd.adpt_ord_inv.Fill(m_bnd.ds_list.tbl_ord_inv)
        '
    End Sub
    '
    ' form buttons
    '
    Friend Overrides Sub bt_close_Click(sender As Object, e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)
        Me.Close()
    End Sub
    '
    Private Sub dgv_list_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellEnter
        ' Entering a display or id column sends Tab, so keyboard focus skips past these cells.
        Select Case dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name
            Case "dgv_col_2", "dgv_col_3", "dgv_col_4", "dgv_col_5", "dgv_col_6", "dgv_col_id_ord", "dgv_col_id_cust", "dgv_col_id_addr", "dgv_col_id_faddr"
                SendKeys.Send("{TAB}")
            Case Else
        End Select
    End Sub
    '
    ' local subs
    '
    Private Sub sub_start()
        m_varsys.fnc.sub_start_frm(Me) ' header info
        m_lng.sub_txt_invoicing()
        '
        dgv_col_2.ReadOnly = True
        ' Columns 2 to 6 only display order data; the checkbox column stays editable.
        dgv_col_3.ReadOnly = True
        dgv_col_4.ReadOnly = True
        dgv_col_5.ReadOnly = True
        dgv_col_6.ReadOnly = True
        '
        ' sub binding
        m_bnd.sub_bnd_ord_inv()
    End Sub
    '
    Friend Sub sub_flt()
        Try
            If rb_list_1.Checked = True Then
                ' List 1 keeps orders with no separate f address (id_faddr 0), and list 2 keeps
                ' the rest. If neither radio button is checked, the previous filter stays in
                ' place.
                m_bnd.bnds_ord_inv.Filter = "[id_faddr] = 0"
            End If
            If rb_list_2.Checked = True Then
                m_bnd.bnds_ord_inv.Filter = "[id_faddr] NOT = 0"
            End If
        Catch ex As Exception
            ' A filter that cannot be applied shows message 000 with this method's location and
            ' closes the form.
            m_varsys.msg.sub_msg_000("frm_invoicing / sub_flt", Err.Description, m_varsys.gstr_appli)
            Me.Close()
        End Try
    End Sub
    '
End Class
