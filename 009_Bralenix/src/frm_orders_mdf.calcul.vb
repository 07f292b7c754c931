' Recalculates an order's totals from two grids, one of detail lines and one of cost lines, and
' maps combo-box choices in those grids to id columns. sub_calcul sums each grid's total column
' into a label. It then copies the labels into the total and cost text boxes and writes their
' difference as the margin. These steps must run in that order, because each one reads the text
' written by the one before. The two selection handlers copy the chosen item's value into the id
' column that pairs with the list column being edited.
Option Explicit On
Option Strict On

Partial Public Class frm_orders_mdf
    Inherits frm_01_mod

    ''' <summary>
    ''' If the summing helper returns text that IsNumeric rejects, the method shows that text as an
    ''' error message, sets the label to zero and exits. The later text boxes and the margin then
    ''' keep their previous values. Any exception shows a message and clicks bt_cancel.
    ''' </summary>
    Private Sub sub_calcul()
        Try
            Dim str_detail_total As String
            Dim int_col_total As Integer

            If dgv_detail.Rows.Count > 0 Then
                int_col_total = dgv_detail.Columns.Item("col_total").Index
                ' The helper's result is turned into a string so that it can be checked with
                ' IsNumeric. If it fails the check, it is shown as the message text.
                str_detail_total = CStr(m_varsys.fnc.f_dgv_sum_column(dgv_detail, int_col_total))

                If IsNumeric(str_detail_total) Then
                    lbl_detail_total.Text = FormatNumber(str_detail_total, 2)
                Else
                    m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_column", str_detail_total, m_varsys.gstr_appli)
                    lbl_detail_total.Text = FormatNumber("0", 2)
                    Exit Sub
                End If
            Else
                ' With no rows, the label shows zero formatted to two decimals, and the later
                ' steps go on.
                lbl_detail_total.Text = FormatNumber("0", 2)
            End If

            Dim str_detail_costs_total As String
            Dim int_col_cst_total As Integer

            If dgv_detail_costs.Rows.Count > 0 Then
                int_col_cst_total = dgv_detail_costs.Columns.Item("col_cst_total").Index
                str_detail_costs_total = CStr(m_varsys.fnc.f_dgv_sum_column(dgv_detail_costs, int_col_cst_total))

                If IsNumeric(str_detail_costs_total) Then
                    lbl_detail_costs_total.Text = FormatNumber(str_detail_costs_total, 2)
                Else
                    m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_column", str_detail_costs_total, m_varsys.gstr_appli)
                    lbl_detail_costs_total.Text = FormatNumber("0", 2)
                    ' At this point the detail label has already been updated, but txt_totalht,
                    ' txt_costs and txt_margin are left as they were.
                    Exit Sub
                End If
            Else
                lbl_detail_costs_total.Text = FormatNumber("0", 2)
            End If

            ' The text boxes are filled from the label text, not from the raw sums. The label
            ' format must therefore stay readable by IsNumeric and CDbl under the current culture,
            ' including group separators.
            If IsNumeric(lbl_detail_total.Text) Then
                txt_totalht.Text = FormatNumber(lbl_detail_total.Text, 2)
            Else
                txt_totalht.Text = FormatNumber("0", 2)
            End If

            If IsNumeric(lbl_detail_costs_total.Text) Then
                txt_costs.Text = FormatNumber(lbl_detail_costs_total.Text, 2)
            Else
                txt_costs.Text = FormatNumber("0", 2)
            End If

            ' Or evaluates both sides, and the margin is skipped if either box is not numeric.
            If Not IsNumeric(txt_totalht.Text) Or Not IsNumeric(txt_costs.Text) Then
                Exit Sub
            End If

            Dim dbe_totalht As Double = 0

            ' For example, a detail total of 1250.5 and costs of 300 give a margin of 950.5,
            ' displayed as 950.50 in N2 format.
            dbe_totalht = CDbl(txt_totalht.Text) - CDbl(txt_costs.Text)
            txt_margin.Text = dbe_totalht.ToString("N2")
        Catch ex As Exception
            ' Err.Description carries the current exception's text. The click then passes control
            ' to bt_cancel's handler.
            m_varsys.msg.sub_msg_000("frm_orders_mdf / sub_calcul", Err.Description, m_varsys.gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    ''' <summary>
    ''' This handler has the shape of a ComboBox SelectionChangeCommitted handler. CType throws if
    ''' sender is not a ComboBox. It needs dgv_detail to have a current row and cell; otherwise
    ''' CurrentRow is Nothing and the first line throws.
    ''' </summary>
    Private Sub cbx_dtl_SelectionChangeCommitted(sender As Object, e As EventArgs)
        ' Each call looks up the column indexes by name, so the handler keeps working if the
        ' columns are reordered.
        Dim int_col_cat_lst As Integer = dgv_detail.CurrentRow.Cells.Item("col_cat_lst").ColumnIndex
        Dim int_col_lng_s_lst As Integer = dgv_detail.CurrentRow.Cells.Item("col_lng_s_lst").ColumnIndex
        Dim int_col_lng_t_lst As Integer = dgv_detail.CurrentRow.Cells.Item("col_lng_t_lst").ColumnIndex

        Dim cbx_tmp As ComboBox = CType(sender, ComboBox)
        ' Only the three list columns are handled. Edits in any other column leave the grid
        ' unchanged.
        Select Case CInt(dgv_detail.CurrentCell.ColumnIndex)
            Case int_col_cat_lst
                If Not cbx_tmp.SelectedItem Is Nothing Then
                    ' The combo's SelectedValue goes into the id column next to the displayed
                    ' list. When no item is selected, the id keeps its old value.
                    dgv_detail.Item(dgv_detail.CurrentRow.Cells.Item("col_id_cat").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = cbx_tmp.SelectedValue
                    dgv_detail.CurrentRow.Cells.Item("col_id_cat").Value = cbx_tmp.SelectedValue
                End If
            Case int_col_lng_s_lst
                If Not cbx_tmp.SelectedItem Is Nothing Then
                    dgv_detail.Item(dgv_detail.CurrentRow.Cells.Item("col_id_lng_s").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = cbx_tmp.SelectedValue
                    dgv_detail.CurrentRow.Cells.Item("col_id_lng_s").Value = cbx_tmp.SelectedValue
                End If
            Case int_col_lng_t_lst
                If Not cbx_tmp.SelectedItem Is Nothing Then
                    dgv_detail.Item(dgv_detail.CurrentRow.Cells.Item("col_id_lng_t").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = cbx_tmp.SelectedValue
                    dgv_detail.CurrentRow.Cells.Item("col_id_lng_t").Value = cbx_tmp.SelectedValue
                End If
        End Select
    End Sub

    ''' <summary>
    ''' This follows the same pattern as the detail handler, on dgv_detail_costs, with four list
    ''' columns: supplier, category and the two lng columns.
    ''' </summary>
    Private Sub cbx_cst_SelectionChangeCommitted(sender As Object, e As EventArgs)
        Dim int_col_cst_supp_lst As Integer = dgv_detail_costs.CurrentRow.Cells.Item("col_cst_supp_lst").ColumnIndex
        Dim int_col_cst_cat_lst As Integer = dgv_detail_costs.CurrentRow.Cells.Item("col_cst_cat_lst").ColumnIndex
        Dim int_col_cst_lng_s_lst As Integer = dgv_detail_costs.CurrentRow.Cells.Item("col_cst_lng_s_lst").ColumnIndex
        Dim int_col_cst_lng_t_lst As Integer = dgv_detail_costs.CurrentRow.Cells.Item("col_cst_lng_t_lst").ColumnIndex

        Dim cbx_tmp As ComboBox = CType(sender, ComboBox)
        ' The current column index is matched against the four looked-up indexes. Any other column
        ' falls through without a change.
        Select Case CInt(dgv_detail_costs.CurrentCell.ColumnIndex)
            Case int_col_cst_supp_lst
                If Not cbx_tmp.SelectedItem Is Nothing Then
                    ' The supplier choice's SelectedValue is stored in col_cst_id_supp on the
                    ' current row, and only when an item is selected.
                    dgv_detail_costs.Item(dgv_detail_costs.CurrentRow.Cells.Item("col_cst_id_supp").ColumnIndex, dgv_detail_costs.CurrentCell.RowIndex).Value = cbx_tmp.SelectedValue
                    dgv_detail_costs.CurrentRow.Cells.Item("col_cst_id_supp").Value = cbx_tmp.SelectedValue
                End If
            Case int_col_cst_cat_lst
                If Not cbx_tmp.SelectedItem Is Nothing Then
                    dgv_detail_costs.Item(dgv_detail_costs.CurrentRow.Cells.Item("col_cst_id_cat").ColumnIndex, dgv_detail_costs.CurrentCell.RowIndex).Value = cbx_tmp.SelectedValue
                    dgv_detail_costs.CurrentRow.Cells.Item("col_cst_id_cat").Value = cbx_tmp.SelectedValue
                End If
            Case int_col_cst_lng_s_lst
                If Not cbx_tmp.SelectedItem Is Nothing Then
                    dgv_detail_costs.Item(dgv_detail_costs.CurrentRow.Cells.Item("col_cst_id_lng_s").ColumnIndex, dgv_detail_costs.CurrentCell.RowIndex).Value = cbx_tmp.SelectedValue
                    dgv_detail_costs.CurrentRow.Cells.Item("col_cst_id_lng_s").Value = cbx_tmp.SelectedValue
                End If
            Case int_col_cst_lng_t_lst
                If Not cbx_tmp.SelectedItem Is Nothing Then
                    dgv_detail_costs.Item(dgv_detail_costs.CurrentRow.Cells.Item("col_cst_id_lng_t").ColumnIndex, dgv_detail_costs.CurrentCell.RowIndex).Value = cbx_tmp.SelectedValue
                    dgv_detail_costs.CurrentRow.Cells.Item("col_cst_id_lng_t").Value = cbx_tmp.SelectedValue
                End If
        End Select
    End Sub

End Class
