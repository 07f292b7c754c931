''' <summary>
''' Moves the values typed on the add and modify forms for customers, suppliers, estimates,
''' invoices, orders, purchases and tbl_prs into rows of the shared typed dataset m_bnd.ds, and
''' sends changed tables to the database through m_bnd's table adapters. Each f_*_add builds a new
''' row from its form and appends it, and each f_*_mdf finds the existing row by the number in its
''' form's h_lbl_id and overwrites its fields. Most of them leave saving to the matching sub_*_updt,
''' so form code is expected to call the add or modify function first and the save sub after it.
''' Each save sub except sub_sts_updt runs Update then Fill on its editable tables, then only Fills
''' listing tables in m_bnd.ds_list so lists and reports reread the saved data. Every body runs
''' inside Try, reports any exception through msg.sub_msg_000, and the functions, declared without
''' an As clause, return an Object holding "ok" or an error word.
''' </summary>
Module m_records

    ''' <summary>
    ''' Builds a customer row from frm_customers_add and appends it to m_bnd.ds.tbl_cust without
    ''' touching the database; it reaches the database only when sub_cust_updt runs
    ''' adpt_cust.Update. A non-numeric id label makes CInt throw, so the function shows the message
    ''' and returns "error".
    ''' </summary>
    Friend Function f_cust_add()
        Try
            Dim objdataTable As New DataTable
            Dim row As DataRow
            objdataTable = m_bnd.ds.tbl_cust
            ' NewRow gives a detached row with the table's schema and column defaults; nothing
            ' enters tbl_cust until Rows.Add below, so an exception while filling the fields
            ' leaves the table unchanged.
            row = objdataTable.NewRow()
            With frm_customers_add
                row.Item("id_cust") = CInt(.h_lbl_id.Text) ' the number the form shows and gives its grid rows
                ' Only the date text is trimmed of leading and trailing spaces; the other form
                ' texts are stored exactly as typed.
                row.Item("cust_rdate") = Trim(.txt_rdate.Text)
                row.Item("cust_reg") = .h_lbl_reg.Text
                row.Item("cust_direct") = .h_lbl_direct.Text
                row.Item("cust_logo") = .h_lbl_logo.Text
                row.Item("cust_name") = .txt_1.Text
                row.Item("cust_compl") = .txt_2.Text
                row.Item("cust_status") = .txt_status.Text
                row.Item("cust_web") = .txt_link_web.Text
                row.Item("cust_note") = .txt_note.Text
            End With
            ' Rows.Add marks the row Added, which is what makes a later adpt_cust.Update send it
            ' as an insert; since tbl_cust is keyed on id_cust, a row with an id already present
            ' throws a constraint error here and the function returns "error".
            objdataTable.Rows.Add(row)
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_cust_add", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Overwrites the tbl_cust row whose id_cust equals the number in frm_customers_mdf.h_lbl_id
    ''' with that form's values; the change stays in m_bnd.ds until sub_cust_updt saves it. If no
    ''' row has that id, FindByid_cust returns Nothing and the first assignment throws, so the
    ''' function returns "error".
    ''' </summary>
    Friend Function f_cust_mdf()
        Try
            ' The row of m_bnd.ds itself, which sub_cust_updt saves (a GetData copy was never saved).
            Dim tbl As ds_frm.tbl_custDataTable = m_bnd.ds.tbl_cust
            Dim row As ds_frm.tbl_custRow = tbl.FindByid_cust(CInt(frm_customers_mdf.h_lbl_id.Text))

            With frm_customers_mdf
                ' Writes back the same id the row was found by, so the key value does not change.
                row.id_cust = CInt(.h_lbl_id.Text)
                row.cust_rdate = .txt_rdate.Text
                row.cust_reg = .h_lbl_reg.Text
                row.cust_direct = .h_lbl_direct.Text
                row.cust_logo = .h_lbl_logo.Text
                row.cust_name = .txt_1.Text
                row.cust_compl = .txt_2.Text
                row.cust_status = .txt_status.Text
                row.cust_web = .txt_link_web.Text
                row.cust_note = .txt_note.Text
            End With
            m_bnd.bnds_cust.EndEdit() ' the edit the form's boxes opened on this row, which Update would skip
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_cust_mdf", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Saves tbl_cust and then tbl_addr through tbl_cont, each by Update followed by Fill, then
    ''' refills four customer listing tables of m_bnd.ds_list. The steps run one after another, so
    ''' an exception in one skips all later ones: tables handled before it are already saved and
    ''' reloaded, those after it keep their pending changes for the next call.
    ''' </summary>
    Friend Sub sub_cust_updt()
        Try
            'Customers
            m_bnd.adpt_cust.Update(m_bnd.ds.tbl_cust) '"Update" apres chaque UPDATE!!!
            ' Fill after Update reloads tbl_cust from the database so the bound forms show what
            ' was stored; the same Update and Fill pair repeats for each table below.
            m_bnd.adpt_cust.Fill(m_bnd.ds.tbl_cust)
            ' EndEdit commits an edit still open through the binding source on its current row, so
            ' that row counts as modified before Update runs; tbl_cust needs no call here because
            ' f_cust_mdf ends its own edit.
            m_bnd.bnds_addr.EndEdit()
            m_bnd.adpt_addr.Update(m_bnd.ds.tbl_addr)
            m_bnd.adpt_addr.Fill(m_bnd.ds.tbl_addr)
            m_bnd.bnds_faddr.EndEdit()
            m_bnd.adpt_faddr.Update(m_bnd.ds.tbl_faddr)
            m_bnd.adpt_faddr.Fill(m_bnd.ds.tbl_faddr)
            m_bnd.bnds_fax.EndEdit()
            m_bnd.adpt_fax.Update(m_bnd.ds.tbl_fax)
            m_bnd.adpt_fax.Fill(m_bnd.ds.tbl_fax)
            m_bnd.bnds_mail.EndEdit()
            m_bnd.adpt_mail.Update(m_bnd.ds.tbl_mail)
            m_bnd.adpt_mail.Fill(m_bnd.ds.tbl_mail)
            m_bnd.bnds_mobil.EndEdit()
            m_bnd.adpt_mobil.Update(m_bnd.ds.tbl_mobil)
            m_bnd.adpt_mobil.Fill(m_bnd.ds.tbl_mobil)
            m_bnd.bnds_phone.EndEdit()
            m_bnd.adpt_phone.Update(m_bnd.ds.tbl_phone)
            m_bnd.adpt_phone.Fill(m_bnd.ds.tbl_phone)
            m_bnd.bnds_leg.EndEdit()
            m_bnd.adpt_leg.Update(m_bnd.ds.tbl_leg)
            m_bnd.adpt_leg.Fill(m_bnd.ds.tbl_leg)
            m_bnd.bnds_bnk.EndEdit()
            m_bnd.adpt_bnk.Update(m_bnd.ds.tbl_bnk)
            m_bnd.adpt_bnk.Fill(m_bnd.ds.tbl_bnk)
            m_bnd.bnds_cont.EndEdit()
            m_bnd.adpt_cont.Update(m_bnd.ds.tbl_cont)
            m_bnd.adpt_cont.Fill(m_bnd.ds.tbl_cont)

            ' The ds_list tables are only refilled, never sent back, so each list built from
            ' customer data reflects the saves above.
            m_bnd.adpt_cont_listing.Fill(m_bnd.ds_list.tbl_cont_listing)
            m_bnd.adpt_cust_listing.Fill(m_bnd.ds_list.tbl_cust_listing)
            m_bnd.adpt_cust_lst.Fill(m_bnd.ds_list.tbl_cust_lst)
            m_bnd.adpt_mail_cust_supp.Fill(m_bnd.ds_list.tbl_mail_cust_supp)
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_cust_updt", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the statistics tables of m_bnd.ds_stats and the dt_sts_ tables of m_bnd; nothing
    ''' here writes to the database. The first four adapters receive the current year as text, taken
    ''' from the computer's clock at the moment of the call; the rest take no argument from this
    ''' code.
    ''' </summary>
    Friend Sub sub_sts_updt()
        Try
            ' Year(Now()) yields the year as an integer and CStr turns it into the text these four
            ' queries take as their parameter.
            m_bnd.adpt_sts_ord_adv.Fill(m_bnd.ds_stats.tbl_sts_ord_adv, CStr(Year(Now())))
            m_bnd.adpt_sts_ord_adv_1.Fill(m_bnd.ds_stats.tbl_sts_ord_adv_1, CStr(Year(Now())))
            m_bnd.adpt_sts_ord_m.Fill(m_bnd.ds_stats.tbl_sts_ord_m, CStr(Year(Now())))
            m_bnd.adpt_sts_ord_m_1.Fill(m_bnd.ds_stats.tbl_sts_ord_m_1, CStr(Year(Now())))
            m_bnd.adpt_sts_ord_q.Fill(m_bnd.ds_stats.tbl_sts_ord_q)
            m_bnd.adpt_sts_ord_glb.Fill(m_bnd.ds_stats.tbl_sts_ord_glb)
            m_bnd.adpt_sts_cust.Fill(m_bnd.ds_stats.tbl_sts_cust)
            m_bnd.adpt_sts_cust_glb.Fill(m_bnd.ds_stats.tbl_sts_cust_glb)
            m_bnd.adpt_sts_lng_s.Fill(m_bnd.ds_stats.tbl_sts_lng_s)
            m_bnd.adpt_sts_lng_s_glb.Fill(m_bnd.ds_stats.tbl_sts_lng_s_glb)
            m_bnd.adpt_sts_lng_t.Fill(m_bnd.ds_stats.tbl_sts_lng_t)
            m_bnd.adpt_sts_lng_t_glb.Fill(m_bnd.ds_stats.tbl_sts_lng_t_glb)
            m_bnd.adpt_sts_lng_cmb.Fill(m_bnd.ds_stats.tbl_sts_lng_cmb)
            m_bnd.adpt_sts_lng_cmb_glb.Fill(m_bnd.ds_stats.tbl_sts_lng_cmb_glb)
            m_bnd.adpt_sts_cat.Fill(m_bnd.ds_stats.tbl_sts_cat)
            m_bnd.adpt_sts_cat_glb.Fill(m_bnd.ds_stats.tbl_sts_cat_glb)


            '***** old stats *****
            'Orders
            m_bnd.adpt_sts_ord_q.Fill(m_bnd.dt_sts_q)
            ' dt_sts_q and dt_sts_q_1 are filled by the same adapter with no argument, so both
            ' receive the same rows; dt_sts_cust and dt_sts_cust_1 below are filled the same way.
            m_bnd.adpt_sts_ord_q.Fill(m_bnd.dt_sts_q_1)
            m_bnd.adpt_sts_ord_glb.Fill(m_bnd.dt_sts_glb)
            'Clients
            m_bnd.adpt_sts_cust.Fill(m_bnd.dt_sts_cust)
            m_bnd.adpt_sts_cust.Fill(m_bnd.dt_sts_cust_1)
            m_bnd.adpt_sts_cust_glb.Fill(m_bnd.dt_sts_cust_glb)
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_sts_updt", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other add functions, appends the supplier row and saves it at once:
    ''' adpt_supp.Update inserts it and Fill reloads tbl_supp, so the supplier needs no separate
    ''' save call. If Update throws, the row stays in tbl_supp marked Added and the function returns
    ''' "error".
    ''' </summary>
    Friend Function f_supp_add()
        Try
            Dim objdataTable As New DataTable
            Dim row As DataRow
            objdataTable = m_bnd.ds.tbl_supp
            row = objdataTable.NewRow()
            With frm_suppliers_add
                row.Item("id_supp") = CInt(.h_lbl_id.Text) ' the number the form shows and gives its grid rows
                row.Item("supp_rdate") = Trim(.txt_rdate.Text)
                row.Item("supp_cat") = .h_lbl_cat.Text
                row.Item("supp_name") = .txt_1.Text
                row.Item("supp_compl") = .txt_2.Text
                row.Item("supp_status") = .txt_status.Text
                row.Item("supp_web") = .txt_link_web.Text
                row.Item("supp_note") = .txt_note.Text
            End With
            objdataTable.Rows.Add(row)
            m_bnd.adpt_supp.Update(m_bnd.ds.tbl_supp)
            m_bnd.adpt_supp.Fill(m_bnd.ds.tbl_supp)
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_supp_add", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Edits the supplier in a fresh table returned by adpt_supp.GetData, which is separate from
    ''' m_bnd.ds.tbl_supp, saves that table with Update, then calls sub_supp_updt, whose Fill of
    ''' m_bnd.ds.tbl_supp brings the edit into the table the forms use.
    ''' </summary>
    Friend Function f_supp_mdf()
        Try
            Dim tbl As ds_frm.tbl_suppDataTable = m_bnd.adpt_supp.GetData
            ' An id not present makes FindByid_supp return Nothing, so the next assignment throws
            ' and nothing is saved.
            Dim row As ds_frm.tbl_suppRow = tbl.FindByid_supp(CInt(frm_suppliers_mdf.h_lbl_id.Text))

            With frm_suppliers_mdf
                row.id_supp = CInt(.h_lbl_id.Text)
                row.supp_rdate = .txt_rdate.Text
                row.supp_cat = .h_lbl_cat.Text
                row.supp_name = .txt_1.Text
                row.supp_compl = .txt_2.Text
                row.supp_status = .txt_status.Text
                row.supp_web = .txt_link_web.Text
                row.supp_note = .txt_note.Text
            End With
            m_bnd.adpt_supp.Update(tbl)
            sub_supp_updt()
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / f_supp_mdf", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Same Update-then-Fill pattern as sub_cust_updt for tbl_supp and its detail tables, plus
    ''' tbl_srv, but tbl_bnk is handled before tbl_leg and tbl_faddr is not handled. After the saves
    ''' it refills the supplier listings and the purchase and cost report tables of m_bnd.ds_list.
    ''' </summary>
    Friend Sub sub_supp_updt()
        Try
            'Suppliers
            m_bnd.adpt_supp.Update(m_bnd.ds.tbl_supp) '"Update" apres chaque UPDATE!!!
            m_bnd.adpt_supp.Fill(m_bnd.ds.tbl_supp)
            m_bnd.bnds_addr.EndEdit()
            m_bnd.adpt_addr.Update(m_bnd.ds.tbl_addr)
            m_bnd.adpt_addr.Fill(m_bnd.ds.tbl_addr)
            m_bnd.bnds_fax.EndEdit()
            m_bnd.adpt_fax.Update(m_bnd.ds.tbl_fax)
            m_bnd.adpt_fax.Fill(m_bnd.ds.tbl_fax)
            m_bnd.bnds_mail.EndEdit()
            m_bnd.adpt_mail.Update(m_bnd.ds.tbl_mail)
            m_bnd.adpt_mail.Fill(m_bnd.ds.tbl_mail)
            m_bnd.bnds_mobil.EndEdit()
            m_bnd.adpt_mobil.Update(m_bnd.ds.tbl_mobil)
            m_bnd.adpt_mobil.Fill(m_bnd.ds.tbl_mobil)
            m_bnd.bnds_phone.EndEdit()
            m_bnd.adpt_phone.Update(m_bnd.ds.tbl_phone)
            m_bnd.adpt_phone.Fill(m_bnd.ds.tbl_phone)
            m_bnd.bnds_bnk.EndEdit()
            m_bnd.adpt_bnk.Update(m_bnd.ds.tbl_bnk)
            m_bnd.adpt_bnk.Fill(m_bnd.ds.tbl_bnk)
            m_bnd.bnds_leg.EndEdit()
            m_bnd.adpt_leg.Update(m_bnd.ds.tbl_leg)
            m_bnd.adpt_leg.Fill(m_bnd.ds.tbl_leg)
            m_bnd.bnds_cont.EndEdit()
            m_bnd.adpt_cont.Update(m_bnd.ds.tbl_cont)
            m_bnd.adpt_cont.Fill(m_bnd.ds.tbl_cont)
            ' tbl_cont_listing is refilled right after tbl_cont, between the saves, so it already
            ' reflects contact changes even if a later step throws.
            m_bnd.adpt_cont_listing.Fill(m_bnd.ds_list.tbl_cont_listing)
            m_bnd.bnds_srv.EndEdit()
            m_bnd.adpt_srv.Update(m_bnd.ds.tbl_srv)
            m_bnd.adpt_srv.Fill(m_bnd.ds.tbl_srv)

            m_bnd.adpt_supp_listing.Fill(m_bnd.ds_list.tbl_supp_listing)
            m_bnd.adpt_supp_lst.Fill(m_bnd.ds_list.tbl_supp_lst)
            m_bnd.adpt_supp_sel.Fill(m_bnd.ds_list.tbl_supp_sel)
            m_bnd.adpt_mail_cust_supp.Fill(m_bnd.ds_list.tbl_mail_cust_supp)
            m_bnd.adpt_dtl_cst_rpt_supp.Fill(m_bnd.ds_list.tbl_dtl_cst_rpt_supp)
            m_bnd.adpt_dtl_cst_rpt.Fill(m_bnd.ds_list.tbl_dtl_cst_rpt)
            m_bnd.adpt_prch_frm.Fill(m_bnd.ds_list.tbl_prch_frm)
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_supp_updt", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new estimate row from frm_estimates_add; id_cust, id_cont and id_ord are set only
    ''' when their label holds a number, otherwise they keep the default NewRow gave them. id_prs,
    ''' id_appli_leg and both currency columns come from My.Settings, and every new estimate starts
    ''' with est_rate 1 and est_flt "n".
    ''' </summary>
    Friend Function f_est_add()
        Try
            Dim objdataTable As New DataTable
            Dim row As DataRow
            objdataTable = m_bnd.ds.tbl_est
            row = objdataTable.NewRow()
            With frm_estimates_add
                row.Item("id_est") = CInt(.h_lbl_id.Text) ' the number the form shows and gives its grid rows
                ' A label of "42" stores 42; an empty label fails IsNumeric, so CInt never sees it
                ' and the column is left at its default rather than set to 0.
                If IsNumeric(.h_lbl_id_cust.Text) Then
                    row.Item("id_cust") = CInt(.h_lbl_id_cust.Text)
                End If
                If IsNumeric(.h_lbl_id_cont.Text) Then
                    row.Item("id_cont") = CInt(.h_lbl_id_cont.Text)
                End If
                If IsNumeric(.h_lbl_id_ord.Text) Then
                    row.Item("id_ord") = CInt(.h_lbl_id_ord.Text)
                End If
                row.Item("id_prs") = My.Settings.st_prs
                row.Item("id_appli_leg") = My.Settings.st_appli_leg
                row.Item("est_nb") = Trim(.txt_1.Text)
                row.Item("est_date") = .txt_date.Text
                row.Item("est_year") = .h_est_year.Text
                row.Item("est_object") = .txt_object.Text
                row.Item("est_terms") = .txt_due_date.Text
                row.Item("est_comments") = .txt_comment.Text
                ' CDec reads the total with the current culture's decimal separator; a blank or
                ' non-numeric total leaves est_total at its default instead of failing.
                If IsNumeric(.txt_totalht.Text) Then
                    row.Item("est_total") = CDec(.txt_totalht.Text)
                End If
                row.Item("est_cur") = My.Settings.st_currency
                row.Item("est_cur_issued") = My.Settings.st_currency
                ' Rate 1 matches est_cur_issued being set to the same st_currency as est_cur just
                ' above, so the total needs no conversion.
                row.Item("est_rate") = 1
                row.Item("est_note") = .txt_note.Text
                row.Item("est_flt") = "n"
                row.Item("est_cust_type") = .h_est_cust_type.Text
                row.Item("est_cust") = .h_est_cust.Text
                row.Item("est_cont") = .h_est_cont.Text
            End With
            objdataTable.Rows.Add(row)
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_est_add", Err.Description, gstr_appli)
            Return "Error"
        End Try
    End Function

    ''' <summary>
    ''' Overwrites the tbl_est row found by frm_estimates_mdf.h_lbl_id with that form's values and
    ''' ends the pending binding edit; sub_est_updt must run afterwards to save it. Ids and total
    ''' are written only when numeric, but est_rate uses CDec without a check, so a non-numeric rate
    ''' label throws after the earlier fields are already written.
    ''' </summary>
    Friend Function f_est_mdf()
        Try
            Dim tbl As ds_frm.tbl_estDataTable = m_bnd.ds.tbl_est ' the table sub_est_updt saves
            Dim row As ds_frm.tbl_estRow = tbl.FindByid_est(CInt(frm_estimates_mdf.h_lbl_id.Text))

            With frm_estimates_mdf
                ' Mono (a host fault): each value written refreshes the boxes bound to this row, so the total the screen computed is taken first.
                If IsNumeric(.txt_totalht.Text) Then
                    row.est_total = CDec(.txt_totalht.Text)
                End If
                row.id_est = CInt(.h_lbl_id.Text)
                If IsNumeric(.h_lbl_id_cust.Text) Then
                    row.id_cust = CInt(.h_lbl_id_cust.Text)
                End If
                If IsNumeric(.h_lbl_id_cont.Text) Then
                    row.id_cont = CInt(.h_lbl_id_cont.Text)
                End If
                If IsNumeric(.h_lbl_id_ord.Text) Then
                    row.id_ord = CInt(.h_lbl_id_ord.Text)
                End If
                If IsNumeric(.h_lbl_id_prs.Text) Then
                    row.id_prs = CInt(.h_lbl_id_prs.Text)
                End If
                row.est_nb = Trim(.txt_1.Text)
                row.est_date = Trim(.txt_date.Text)
                row.est_year = .h_est_year.Text
                row.est_object = .txt_object.Text
                row.est_terms = .txt_due_date.Text
                row.est_comments = .txt_comment.Text
                ' On modification the issued currency comes from lbl_cur and the rate from
                ' h_lbl_rate, so they can differ from the st_currency and 1 that f_est_add writes.
                row.est_cur_issued = .lbl_cur.Text
                row.est_rate = CDec(.h_lbl_rate.Text)
                row.est_note = .txt_note.Text
                row.est_flt = .h_est_flt.Text
                row.est_cust_type = .h_est_cust_type.Text
                row.est_cust = .h_est_cust.Text
                row.est_cont = .h_est_cont.Text
            End With
            ' Closes the edit the bound boxes opened on the current estimate, so the row is marked
            ' modified when sub_est_updt calls adpt_est.Update.
            m_bnd.bnds_est.EndEdit()
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_est_mdf", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Saves tbl_dtl before tbl_est, each by Update then Fill, then refills the estimate listings
    ''' and the detail report tables; it ends no binding edit itself, relying on f_est_mdf for the
    ''' estimate row.
    ''' </summary>
    Friend Sub sub_est_updt()
        Try
            'Details
            m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
            'Est_Add
            m_bnd.adpt_est.Update(m_bnd.ds.tbl_est)
            m_bnd.adpt_est.Fill(m_bnd.ds.tbl_est)
            'Est_Listing
            m_bnd.adpt_est_listing.Fill(m_bnd.ds_list.tbl_est_listing)
            m_bnd.adpt_est_lst.Fill(m_bnd.ds_list.tbl_est_lst)
            m_bnd.adpt_est_year.Fill(m_bnd.ds_list.tbl_est_year)
            m_bnd.adpt_dtl_rpt.Fill(m_bnd.ds_list.tbl_dtl_rpt)
            m_bnd.adpt_dtl_rpt_inv.Fill(m_bnd.ds_list.tbl_dtl_rpt_inv)
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_est_updt", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new invoice row from frm_invoices_add. Unlike the estimate and order adds, a
    ''' non-numeric id_cust, id_addr or id_faddr label stores 0 instead of leaving the column unset;
    ''' inv_year is computed from the date text, and id_prs, id_acc, id_appli_leg and the currency
    ''' columns come from My.Settings.
    ''' </summary>
    Friend Function f_inv_add()
        Try
            Dim objdataTable As New DataTable
            Dim row As DataRow
            objdataTable = m_bnd.ds.tbl_inv
            row = objdataTable.NewRow()
            With frm_invoices_add
                ' The id has no numeric check: an empty or non-numeric label makes CInt throw, and
                ' the function returns "error" before the row is added.
                row.Item("id_inv") = CInt(.h_lbl_id.Text)
                If IsNumeric(.h_lbl_id_cust.Text) Then
                    row.Item("id_cust") = CInt(.h_lbl_id_cust.Text)
                Else
                    ' A label of "7" stores 7 and an empty label stores 0, so this column is never
                    ' left at its default.
                    row.Item("id_cust") = 0
                End If
                If IsNumeric(.h_lbl_id_addr.Text) Then
                    row.Item("id_addr") = CInt(.h_lbl_id_addr.Text)
                Else
                    row.Item("id_addr") = 0
                End If
                If IsNumeric(.h_lbl_id_faddr.Text) Then
                    row.Item("id_faddr") = CInt(.h_lbl_id_faddr.Text)
                Else
                    row.Item("id_faddr") = 0
                End If
                row.Item("id_prs") = My.Settings.st_prs
                row.Item("id_acc") = My.Settings.st_acc
                row.Item("id_terms") = CInt(.h_lbl_id_terms.Text) ' the term picked (the default term until one is)
                row.Item("id_appli_leg") = My.Settings.st_appli_leg
                row.Item("inv_nb") = Trim(.txt_1.Text)
                row.Item("inv_date") = .txt_date.Text
                ' CDate parses the date text by the current culture and Year takes its year,
                ' stored as text; a date the culture cannot read throws here and the invoice is
                ' not added.
                row.Item("inv_year") = CStr(Year(CDate(.txt_date.Text)))
                row.Item("inv_project") = .txt_project.Text
                row.Item("inv_refcust") = .txt_refcust.Text
                row.Item("inv_object") = .txt_object.Text
                ' The chosen list entry wins; only when the list shows no text is the free-text
                ' term from txt_term stored.
                If .lst_term.Text = String.Empty Then
                    row.Item("inv_terms") = .txt_term.Text
                Else
                    row.Item("inv_terms") = .lst_term.Text
                End If
                If IsNumeric(.h_lbl_total.Text) Then
                    row.Item("inv_total") = CDec(.h_lbl_total.Text)
                End If
                ' inv_deposit and inv_vat are each written only from numeric text, so a blank box
                ' keeps the column default; a VAT list text of "7.7" stores 7.7D.
                If IsNumeric(.txt_deposit.Text) Then
                    row.Item("inv_deposit") = CDec(.txt_deposit.Text)
                End If
                If IsNumeric(.lst_vat.Text) Then
                    row.Item("inv_vat") = CDec(.lst_vat.Text)
                End If
                row.Item("inv_cur") = My.Settings.st_currency
                row.Item("inv_cur_issued") = My.Settings.st_currency
                ' A new invoice starts with rate 1, the same currency in inv_cur and
                ' inv_cur_issued, and inv_flt "n", as a new estimate does.
                row.Item("inv_rate") = 1
                row.Item("inv_note") = .txt_note.Text
                row.Item("inv_flt") = "n"
            End With
            objdataTable.Rows.Add(row)
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_inv_add", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Overwrites the tbl_inv row found by frm_invoices_mdf.h_lbl_id; id columns are written only
    ''' from numeric labels and otherwise keep their stored value. It ends no binding edit and saves
    ''' nothing, so sub_inv_updt must run afterwards to send the row to the database.
    ''' </summary>
    Friend Function f_inv_mdf()
        Try
            ' The row of m_bnd.ds itself, which sub_inv_updt saves (Mono's EndEdit does not pull
            ' the form's values into it as .NET's does).
            Dim tbl As ds_frm.tbl_invDataTable = m_bnd.ds.tbl_inv
            Dim row As ds_frm.tbl_invRow = tbl.FindByid_inv(CInt(frm_invoices_mdf.h_lbl_id.Text))

            With frm_invoices_mdf
                row.id_inv = CInt(.h_lbl_id.Text)
                If IsNumeric(.h_lbl_id_cust.Text) Then
                    row.id_cust = CInt(.h_lbl_id_cust.Text)
                End If
                If IsNumeric(.h_lbl_id_addr.Text) Then
                    row.id_addr = CInt(.h_lbl_id_addr.Text)
                End If
                If IsNumeric(.h_lbl_id_faddr.Text) Then
                    row.id_faddr = CInt(.h_lbl_id_faddr.Text)
                End If
                If IsNumeric(.h_lbl_id_prs.Text) Then
                    row.id_prs = CInt(.h_lbl_id_prs.Text)
                End If
                If IsNumeric(.h_lbl_id_acc.Text) Then
                    row.id_acc = CInt(.h_lbl_id_acc.Text)
                End If
                If IsNumeric(.h_lbl_id_terms.Text) Then
                    row.id_terms = CInt(.h_lbl_id_terms.Text)
                End If
                ' inv_flt is copied from the form here, whereas f_inv_add always writes "n".
                row.inv_flt = .h_lbl_flt.Text
                row.inv_nb = Trim(.txt_1.Text)
                row.inv_date = Trim(.txt_date.Text)
                row.inv_year = .h_lbl_year.Text
                row.inv_project = .txt_project.Text
                row.inv_refcust = .txt_refcust.Text
                row.inv_object = .txt_object.Text
                ' inv_paid is stored as trimmed text and is not checked as a date or number.
                row.inv_paid = Trim(.txt_paid.Text)
                ' CDec on h_lbl_rate has no numeric check, so a blank rate label throws here,
                ' after the fields above are already written.
                row.inv_rate = CDec(.h_lbl_rate.Text)
                If IsNumeric(.txt_totalht.Text) Then
                    row.inv_total = CDec(.txt_totalht.Text)
                End If
                If IsNumeric(.h_lbl_vat.Text) Then
                    row.inv_vat = CDec(.h_lbl_vat.Text)
                End If
                If IsNumeric(.txt_deposit.Text) Then
                    row.inv_deposit = CDec(.txt_deposit.Text)
                End If
                ' On modification, the terms come from h_terms: the list's text, or the free text.
                row.inv_terms = .h_terms.Text
                row.inv_cur_issued = .lbl_cur.Text
                If IsNumeric(.h_lbl_rate.Text) Then
                    row.inv_rate = CDec(.h_lbl_rate.Text)
                End If
                row.inv_note = .txt_note.Text
            End With
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_inv_mdf", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Saves tbl_dtl and then tbl_inv, each by Update followed by Fill, then refills the tbl_inv_,
    ''' tbl_vat_ and detail report tables of m_bnd.ds_list so each list built from invoices shows
    ''' the saved state.
    ''' </summary>
    Friend Sub sub_inv_updt()
        Try
            m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
            m_bnd.adpt_inv.Update(m_bnd.ds.tbl_inv)
            m_bnd.adpt_inv.Fill(m_bnd.ds.tbl_inv)
            m_bnd.adpt_inv_frm.Fill(m_bnd.ds_list.tbl_inv_frm)
            m_bnd.adpt_inv_listing.Fill(m_bnd.ds_list.tbl_inv_listing)
            m_bnd.adpt_inv_lst.Fill(m_bnd.ds_list.tbl_inv_lst)
            m_bnd.adpt_inv_paid.Fill(m_bnd.ds_list.tbl_inv_paid)
            m_bnd.adpt_inv_year.Fill(m_bnd.ds_list.tbl_inv_year)
            m_bnd.adpt_vat_dclr_m.Fill(m_bnd.ds_list.tbl_vat_dclr_m)
            m_bnd.adpt_vat_dclr_q.Fill(m_bnd.ds_list.tbl_vat_dclr_q)
            m_bnd.adpt_vat_year.Fill(m_bnd.ds_list.tbl_vat_year)
            m_bnd.adpt_dtl_rpt.Fill(m_bnd.ds_list.tbl_dtl_rpt)
            m_bnd.adpt_dtl_rpt_inv.Fill(m_bnd.ds_list.tbl_dtl_rpt_inv)
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_inv_updt", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new order row from frm_orders_add; id_cust, id_cont, id_addr, id_faddr and id_inv
    ''' are set only from numeric labels and otherwise keep their default. Unlike the estimate and
    ''' invoice adds, the currency comes from the form's h_lbl_ord_curr rather than My.Settings.
    ''' </summary>
    Friend Function f_ord_add()
        Try
            Dim objdataTable As New DataTable
            Dim row As DataRow
            objdataTable = m_bnd.ds.tbl_ord
            row = objdataTable.NewRow()
            With frm_orders_add
                row.Item("id_ord") = CInt(.h_lbl_id.Text) ' the number the form shows and gives its grid rows
                If IsNumeric(.h_lbl_id_cust.Text) Then
                    row.Item("id_cust") = CInt(.h_lbl_id_cust.Text)
                End If
                If IsNumeric(.h_lbl_id_cont.Text) Then
                    row.Item("id_cont") = CInt(.h_lbl_id_cont.Text)
                End If
                If IsNumeric(.h_lbl_id_addr.Text) Then
                    row.Item("id_addr") = CInt(.h_lbl_id_addr.Text)
                End If
                If IsNumeric(.h_lbl_id_faddr.Text) Then
                    row.Item("id_faddr") = CInt(.h_lbl_id_faddr.Text)
                End If
                row.Item("ord_faddr") = .h_lbl_ord_faddr.Text
                If IsNumeric(.h_lbl_id_inv.Text) Then
                    row.Item("id_inv") = CInt(.h_lbl_id_inv.Text)
                End If
                ' A new order starts with an empty ord_inv_bn; f_ord_mdf later fills it from
                ' txt_invoice_nb.
                row.Item("ord_inv_bn") = String.Empty
                row.Item("ord_nb") = Trim(.txt_1.Text)
                row.Item("ord_date") = .txt_date.Text
                row.Item("ord_year") = .h_lbl_ord_year.Text
                row.Item("ord_project") = .txt_project.Text
                row.Item("ord_refcust") = .txt_refcust.Text
                row.Item("ord_object") = .txt_object.Text
                row.Item("ord_due_date") = .txt_due_date.Text
                row.Item("ord_done_date") = .txt_done_date.Text
                ' ord_costs and ord_total come from separate boxes: texts "300" and "1200" store
                ' 300D and 1200D, and a blank box leaves its column at the default.
                If IsNumeric(.txt_costs.Text) Then
                    row.Item("ord_costs") = CDec(.txt_costs.Text)
                End If
                If IsNumeric(.txt_totalht.Text) Then
                    row.Item("ord_total") = CDec(.txt_totalht.Text)
                End If
                row.Item("ord_note") = .txt_note.Text
                row.Item("ord_curr") = .h_lbl_ord_curr.Text
            End With
            objdataTable.Rows.Add(row)
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / f_ord_add", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Overwrites the tbl_ord row found by frm_orders_mdf.h_lbl_id, keeping stored ids when a label
    ''' is not numeric; it ends no binding edit and saves nothing, so sub_ord_updt must follow.
    ''' </summary>
    Friend Function f_ord_mdf()
        Try
            Dim tbl As ds_frm.tbl_ordDataTable = m_bnd.ds.tbl_ord ' the table sub_ord_updt saves
            Dim row As ds_frm.tbl_ordRow = tbl.FindByid_ord(CInt(frm_orders_mdf.h_lbl_id.Text))

            With frm_orders_mdf
                ' Mono (a host fault): each value written refreshes the boxes bound to this row, so the totals the screen computed are read first.
                Dim str_costs As String = .txt_costs.Text, str_total As String = .txt_totalht.Text
                row.id_ord = CInt(.h_lbl_id.Text)
                If IsNumeric(.h_lbl_id_cust.Text) Then
                    row.id_cust = CInt(.h_lbl_id_cust.Text)
                End If
                If IsNumeric(.h_lbl_id_cont.Text) Then
                    row.id_cont = CInt(.h_lbl_id_cont.Text)
                End If
                If IsNumeric(.h_lbl_id_addr.Text) Then
                    row.id_addr = CInt(.h_lbl_id_addr.Text)
                End If
                If IsNumeric(.h_lbl_id_faddr.Text) Then
                    row.id_faddr = CInt(.h_lbl_id_faddr.Text)
                End If
                ' ord_flt is written only on modification; f_ord_add leaves it at its default.
                row.ord_flt = .h_lbl_flt.Text
                row.ord_faddr = .h_lbl_ord_faddr.Text
                row.ord_inv_bn = .txt_invoice_nb.Text
                row.ord_nb = Trim(.txt_1.Text)
                row.ord_date = .txt_date.Text
                row.ord_year = .h_lbl_ord_year.Text
                row.ord_project = .txt_project.Text
                row.ord_refcust = .txt_refcust.Text
                row.ord_object = .txt_object.Text
                row.ord_due_date = .txt_due_date.Text
                row.ord_done_date = .txt_done_date.Text
                If IsNumeric(str_costs) Then
                    row.ord_costs = CDec(str_costs)
                End If
                If IsNumeric(str_total) Then
                    row.ord_total = CDec(str_total)
                End If
                row.ord_note = .txt_note.Text
            End With
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_ord_mdf", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Saves tbl_dtl, tbl_dtl_cst and tbl_ord in that order, each by Update then Fill, then refills
    ''' the order listings, tbl_prch_ord_add, tbl_prch_supp_add and the detail and cost report
    ''' tables.
    ''' </summary>
    Friend Sub sub_ord_updt()
        Try
            m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
            ' tbl_dtl_cst is also saved by sub_prch_updt, so either sub sends all pending cost
            ' lines.
            m_bnd.adpt_dtl_cst.Update(m_bnd.ds.tbl_dtl_cst)
            m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)
            m_bnd.adpt_ord.Update(m_bnd.ds.tbl_ord)
            m_bnd.adpt_ord.Fill(m_bnd.ds.tbl_ord)
            m_bnd.adpt_ord_frm.Fill(m_bnd.ds_list.tbl_ord_frm)
            m_bnd.adpt_ord_listing.Fill(m_bnd.ds_list.tbl_ord_listing)
            m_bnd.adpt_ord_lst.Fill(m_bnd.ds_list.tbl_ord_lst)
            m_bnd.adpt_ord_inv.Fill(m_bnd.ds_list.tbl_ord_inv)
            m_bnd.adpt_ord_year.Fill(m_bnd.ds_list.tbl_ord_year)
            m_bnd.adpt_prch_ord.Fill(m_bnd.ds_list.tbl_prch_ord_add)
            m_bnd.adpt_prch_supp.Fill(m_bnd.ds_list.tbl_prch_supp_add)
            m_bnd.adpt_dtl_rpt.Fill(m_bnd.ds_list.tbl_dtl_rpt)
            m_bnd.adpt_dtl_rpt_inv.Fill(m_bnd.ds_list.tbl_dtl_rpt_inv)
            m_bnd.adpt_dtl_cst_rpt.Fill(m_bnd.ds_list.tbl_dtl_cst_rpt)
            m_bnd.adpt_dtl_cst_rpt_supp.Fill(m_bnd.ds_list.tbl_dtl_cst_rpt_supp)
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_ord_updt", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new purchase row from frm_purchases_add; id_supp and id_ord are set only when
    ''' numeric. With prch_rate 1 and prch_cur_issued equal to st_currency, the total from
    ''' h_lbl_total goes into both prch_total and prch_total_cur: a total of 480.00 is stored as
    ''' 480.00 in both.
    ''' </summary>
    Friend Function f_prch_add()
        Try
            Dim objdataTable As New DataTable
            Dim row As DataRow
            objdataTable = m_bnd.ds.tbl_prch
            row = objdataTable.NewRow()
            With frm_purchases_add
                row.Item("id_prch") = CInt(.h_lbl_id.Text) ' the number the form shows and gives its cost lines
                If IsNumeric(.h_lbl_id_supp.Text) Then
                    row.Item("id_supp") = CInt(.h_lbl_id_supp.Text)
                End If
                If IsNumeric(.h_lbl_id_ord.Text) Then
                    row.Item("id_ord") = CInt(.h_lbl_id_ord.Text)
                End If
                row.Item("id_prs") = My.Settings.st_prs
                row.Item("prch_year") = .h_lbl_year.Text
                row.Item("prch_cur") = My.Settings.st_currency
                row.Item("prch_nb") = Trim(.txt_1.Text)
                row.Item("prch_date") = .txt_date.Text
                row.Item("prch_object") = .txt_object.Text
                row.Item("prch_due_date") = .txt_due_date.Text
                row.Item("prch_instr") = .txt_instructions.Text
                row.Item("prch_note") = .txt_note.Text
                If IsNumeric(.h_lbl_total.Text) Then
                    row.Item("prch_total") = CDec(.h_lbl_total.Text)
                End If
                row.Item("prch_rate") = 1
                If IsNumeric(.h_lbl_total.Text) Then
                    row.Item("prch_total_cur") = CDec(.h_lbl_total.Text)
                End If
                row.Item("prch_cur_issued") = My.Settings.st_currency
                row.Item("id_appli_leg") = My.Settings.st_appli_leg
            End With
            objdataTable.Rows.Add(row)
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_prch_add", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Overwrites the tbl_prch row found by frm_purchases_mdf.h_lbl_id; sub_prch_updt must follow
    ''' to save it. Here the two totals come from separate boxes and the rate from h_lbl_rate, so
    ''' after a modification prch_total_cur can differ from prch_total.
    ''' </summary>
    Friend Function f_prch_mdf()
        Try
            ' The row of m_bnd.ds itself, which sub_prch_updt saves (a GetData copy was never saved).
            Dim tbl As ds_frm.tbl_prchDataTable = m_bnd.ds.tbl_prch
            Dim row As ds_frm.tbl_prchRow = tbl.FindByid_prch(CInt(frm_purchases_mdf.h_lbl_id.Text))

            With frm_purchases_mdf
                row.id_prch = CInt(.h_lbl_id.Text)
                If IsNumeric(.h_lbl_id_supp.Text) Then
                    row.id_supp = CInt(.h_lbl_id_supp.Text)
                End If
                If IsNumeric(.h_lbl_id_ord.Text) Then
                    row.id_ord = CInt(.h_lbl_id_ord.Text)
                End If
                If IsNumeric(.h_lbl_id_prs.Text) Then
                    row.id_prs = CInt(.h_lbl_id_prs.Text)
                End If
                row.prch_flt = .h_lbl_flt.Text
                row.prch_year = .h_lbl_prch_year.Text
                ' CDec on the rate has no numeric check; a blank h_lbl_rate throws here, after the
                ' ids and prch_flt are already written.
                row.prch_rate = CDec(.h_lbl_rate.Text)
                ' prch_nb is stored untrimmed here, whereas f_prch_add trims it.
                row.prch_nb = .txt_1.Text
                row.prch_date = .txt_date.Text
                row.prch_object = .txt_object.Text
                row.prch_instr = .txt_instructions.Text
                row.prch_due_date = .txt_due_date.Text
                row.prch_done_date = .txt_done_date.Text
                row.prch_paid = .txt_paid.Text
                row.prch_note = .txt_note.Text
                If IsNumeric(.txt_totalht.Text) Then
                    row.prch_total = CDec(.txt_totalht.Text)
                End If
                If IsNumeric(.txt_totalht_cur.Text) Then
                    row.prch_total_cur = CDec(.txt_totalht_cur.Text)
                End If
                row.prch_cur_issued = .lbl_cur_issued.Text
            End With
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_prch_mdf", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Saves tbl_dtl_cst before tbl_prch, each by Update then Fill, then refills the purchase
    ''' listings and the cost report tables of m_bnd.ds_list.
    ''' </summary>
    Friend Sub sub_prch_updt()
        Try
            m_bnd.adpt_dtl_cst.Update(m_bnd.ds.tbl_dtl_cst)
            m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)
            m_bnd.adpt_prch.Update(m_bnd.ds.tbl_prch)
            m_bnd.adpt_prch.Fill(m_bnd.ds.tbl_prch)
            'Listings
            m_bnd.adpt_prch_frm.Fill(m_bnd.ds_list.tbl_prch_frm)
            m_bnd.adpt_prch_year.Fill(m_bnd.ds_list.tbl_prch_year)
            m_bnd.adpt_prch_lst.Fill(m_bnd.ds_list.tbl_prch_lst)
            m_bnd.adpt_prch_listing.Fill(m_bnd.ds_list.tbl_prch_listing)
            m_bnd.adpt_prch_supp.Fill(m_bnd.ds_list.tbl_prch_supp_add)
            m_bnd.adpt_prch_ord.Fill(m_bnd.ds_list.tbl_prch_ord_add)
            m_bnd.adpt_prch_delivery.Fill(m_bnd.ds_list.tbl_prch_delivery)
            m_bnd.adpt_prch_paid.Fill(m_bnd.ds_list.tbl_prch_paid)
            m_bnd.adpt_dtl_cst_rpt.Fill(m_bnd.ds_list.tbl_dtl_cst_rpt)
            m_bnd.adpt_dtl_cst_rpt_supp.Fill(m_bnd.ds_list.tbl_dtl_cst_rpt_supp)
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_prch_updt", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a tbl_prs row from frm_ut_perso_add and appends it to m_bnd.ds.tbl_prs without saving
    ''' it; id_prs is not written, so the row takes whatever that column supplies for a new row.
    ''' </summary>
    Friend Function f_prs_add()
        Try
            Dim objdataTable As New DataTable
            Dim row As DataRow
            objdataTable = m_bnd.ds.tbl_prs
            row = objdataTable.NewRow()
            With frm_ut_perso_add
                row.Item("prs_profil") = .txt_profil.Text
                row.Item("prs_denom") = .txt_denom.Text
                row.Item("prs_name") = .txt_name.Text
                row.Item("prs_address") = .txt_address.Text
                row.Item("prs_place") = .txt_place.Text
                row.Item("prs_phone") = .txt_phone.Text
                row.Item("prs_mobile") = .txt_mobile.Text
                row.Item("prs_mail") = .txt_mail.Text
                row.Item("prs_mail_contact") = .txt_mail_contact.Text
                row.Item("prs_mail_supply") = .txt_mail_supply.Text
                row.Item("prs_mail_invoice") = .txt_mail_invoicing.Text
                row.Item("prs_web") = .txt_web.Text
                row.Item("prs_teaser") = .txt_teaser.Text
                row.Item("prs_info_ass") = .txt_info_ag.Text
            End With
            objdataTable.Rows.Add(row)
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_prs_add", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Finds the tbl_prs row by frm_ut_perso.h_lbl_id in a table newly returned by
    ''' adpt_prs.GetData, separate from m_bnd.ds.tbl_prs, and writes every field of frm_ut_perso
    ''' into it.
    ''' </summary>
    Friend Function f_prs_mdf()
        Try
            Dim tbl As ds_frm.tbl_prsDataTable = m_bnd.adpt_prs.GetData
            ' An id not present makes FindByid_prs return Nothing, so the first assignment throws
            ' and the function returns "error".
            Dim row As ds_frm.tbl_prsRow = tbl.FindByid_prs(CInt(frm_ut_perso.h_lbl_id.Text))

            With frm_ut_perso
                row.id_prs = CInt(.h_lbl_id.Text)
                row.prs_profil = .txt_profil.Text
                row.prs_denom = .txt_denom.Text
                row.prs_name = .txt_name.Text
                row.prs_address = .txt_address.Text
                row.prs_place = .txt_place.Text
                row.prs_phone = .txt_phone.Text
                row.prs_mobile = .txt_mobile.Text
                row.prs_mail = .txt_mail.Text
                row.prs_mail_contact = .txt_mail_contact.Text
                row.prs_mail_supply = .txt_mail_supply.Text
                row.prs_mail_invoice = .txt_mail_invoicing.Text
                row.prs_web = .txt_web.Text
                row.prs_teaser = .txt_teaser.Text
                row.prs_info_ass = .txt_info_ag.Text
            End With
            Return "ok"
        Catch ex As Exception
            msg.sub_msg_000("m_records / sub_prs_mdf", Err.Description, gstr_appli)
            Return "error"
        End Try
    End Function

End Module
