' Binds the two supplier screens to their binding sources: the selection form's services grid plus
' its source and target language lists, and the supplier list grid. Each grid column gets its
' field name before the grid receives its DataSource. Any exception is reported through
' msg.sub_msg_000 and leaves "error" in gstr_error.
Partial Module m_bnd
    '======================================================================FOR_DETAILS_BINDSOURCE
    Sub sub_bnd_supp_sel()
        Try
            With frm_suppliers_sel
                .dgv_services_col_1.DataPropertyName = "name"
                .dgv_services_col_2.DataPropertyName = "srv_word"
                .dgv_services_col_3.DataPropertyName = "srv_page"
                .dgv_services_col_4.DataPropertyName = "srv_proof"
                .dgv_services_col_5.DataPropertyName = "srv_mini"
                .dgv_services_col_6.DataPropertyName = "srv_hour"
                .dgv_services_col_7.DataPropertyName = "srv_day"
                .dgv_services_col_8.DataPropertyName = "srv_qlt"
                .dgv_services_col_9.DataPropertyName = "srv_note"
                .dgv_services_col_id.DataPropertyName = "id_supp"
                ' Columns are mapped before the DataSource is set, so each binds to its named
                ' field when the data arrives.
                .dgv_services.DataSource = bnds_supp_sel

                Call sub_lng_cat()
                ' The display field follows gstr_lng; for example "EN" becomes "lng_en", while
                ' id_lng stays the selected value.
                .lst_l_source.DisplayMember = "lng_" & gstr_lng.ToLower
                .lst_l_source.ValueMember = "id_lng"
                .lst_l_source.DataSource = bnds_dtl_slng

                .lst_l_target.DisplayMember = "lng_" & gstr_lng.ToLower
                .lst_l_target.ValueMember = "id_lng"
                .lst_l_target.DataSource = bnds_dtl_tlng
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_supp_sel", Err.Description, gstr_appli)
            ' gstr_error is set only on failure; success leaves it unchanged.
            gstr_error = "error"
        End Try
    End Sub
    Sub sub_bnd_supp_lst()
        Try
            With lst_suppliers
                .dgv_list_col_1.DataPropertyName = "name"
                .dgv_list_col_2.DataPropertyName = "phone"
                .dgv_list_col_3.DataPropertyName = "mobil"
                .dgv_list_col_4.DataPropertyName = "fax"
                .dgv_list_col_5.DataPropertyName = "mail"
                .dgv_list_col_id.DataPropertyName = "id_supp"
                .dgv_list.DataSource = bnds_supp_lst

                ' The list is ordered by supplier name ascending after binding.
                bnds_supp_lst.Sort = "name ASC"
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_supp_lst", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
End Module
