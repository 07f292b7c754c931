' Stores the language picked in a services-grid combo box as the hidden source or target language
' id of the current row, depending on which language column is being edited.
Partial Class frm_suppliers_add
    Inherits frm_01_mod

    Private Sub cbx_srv_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i_col_slng As Integer
        Dim i_col_tlng As Integer
        Dim cbx_languages As ComboBox

        i_col_slng = dgv_services.CurrentRow.Cells("dgv_services_col_1").ColumnIndex
        i_col_tlng = dgv_services.CurrentRow.Cells("dgv_services_col_2").ColumnIndex
        cbx_languages = CType(sender, ComboBox)
        ' Only the two language columns are handled. An edit in any other column changes nothing.
        Select Case dgv_services.CurrentCell.ColumnIndex
            Case i_col_slng
                ' If no item is selected, nothing is written, so the id cell keeps its earlier
                ' value.
                If Not cbx_languages.SelectedItem Is Nothing Then
                    ' The id cell gets the combo's SelectedValue rather than its displayed text.
                    dgv_services.Item(dgv_services.CurrentRow.Cells("dgv_services_col_id_slng").ColumnIndex, dgv_services.CurrentCell.RowIndex).Value = cbx_languages.SelectedValue
                    dgv_services.CurrentRow.Cells("dgv_services_col_id_slng").Value = cbx_languages.SelectedValue
                End If
            Case i_col_tlng
                If Not cbx_languages.SelectedItem Is Nothing Then
                    dgv_services.Item(dgv_services.CurrentRow.Cells("dgv_services_col_id_tlng").ColumnIndex, dgv_services.CurrentCell.RowIndex).Value = cbx_languages.SelectedValue
                    dgv_services.CurrentRow.Cells("dgv_services_col_id_tlng").Value = cbx_languages.SelectedValue
                End If
        End Select
    End Sub

End Class
