Imports Microsoft.Reporting.WinForms

''' <summary>
''' Print and preview. Each sub_rpt_X loads its report file from the Rpts folder into the viewer it
''' is given, hands it the data of the record or list and its parameters, then refreshes it. A
''' print form prints in its RenderingComplete handler; frm_rpt and frm_rpt_lst only show it.
''' </summary>
Module m_rpts

    ''' <summary>
    ''' True once a report has been handed to a viewer, False when building it failed. The print
    ''' handlers read them after PrintDialog to know whether the viewer holds a report to clear.
    ''' </summary>
    Friend bln_printed As Boolean
    Friend bol_print_ok As Boolean

    ''' <summary>
    ''' "yes" when the report file is in the Rpts folder; otherwise message 040 and "no".
    ''' </summary>
    Friend Function f_check_rdlc(ByVal a_rdlc As String) As String
        If IO.File.Exists(IO.Path.Combine(gstr_path_rpts, a_rdlc)) Then Return "yes"
        msg.sub_msg_040(gstr_appli)
        Return "no"
    End Function

    '--------------- DOCUMENTS -----------------------

    Friend Sub sub_rpt_inv(ByRef rpv As ReportViewer, ByVal a_id_inv As String, ByVal a_id_cust As String, ByVal a_id_addr As String, _
                           ByVal a_id_faddr As String, ByVal a_id_prs As String, ByVal a_id_acc As String, ByVal a_id_terms As String, ByVal a_comments As String)
        ' The customer's name and both addresses come joined in tbl_inv_frm.
        Try
            sub_rpt(rpv, "rpt_inv.rdlc", f_prms_doc(a_comments), _
                    f_src("tbl_inv_frm", adpt_inv_frm, New ds_lst.tbl_inv_frmDataTable, "id_inv", a_id_inv), _
                    f_src("tbl_dtl_rpt_inv", adpt_dtl_rpt_inv, New ds_lst.tbl_dtl_rpt_invDataTable, "id_inv", a_id_inv), _
                    f_src("tbl_prs", adpt_prs, New ds_frm.tbl_prsDataTable, "id_prs", a_id_prs), _
                    f_src("tbl_acc", adpt_acc, New ds_frm.tbl_accDataTable, "id_acc", a_id_acc), _
                    f_src("tbl_terms", adpt_terms, New ds_frm.tbl_termsDataTable, "id_terms", a_id_terms), _
                    f_src("tbl_leg", adpt_leg, New ds_frm.tbl_legDataTable, "id_cust", a_id_cust))
        Catch ex As Exception
            sub_rpt_error("sub_rpt_inv", ex)
        End Try
    End Sub

    Friend Sub sub_rpt_est(ByRef rpv As ReportViewer, ByVal a_id_est As String, ByVal a_id_prs As String, ByVal a_comments As String)
        Try
            sub_rpt(rpv, "rpt_est.rdlc", f_prms_doc(a_comments), _
                    f_src("tbl_est", adpt_est, New ds_frm.tbl_estDataTable, "id_est", a_id_est), _
                    f_src("tbl_dtl_rpt", adpt_dtl_rpt, New ds_lst.tbl_dtl_rptDataTable, "id_est", a_id_est), _
                    f_src("tbl_prs", adpt_prs, New ds_frm.tbl_prsDataTable, "id_prs", a_id_prs))
        Catch ex As Exception
            sub_rpt_error("sub_rpt_est", ex)
        End Try
    End Sub

    Friend Sub sub_rpt_ord(ByRef rpv As ReportViewer, ByVal a_id_ord As String, ByVal a_id_cust As String, ByVal a_id_addr As String, _
                           ByVal a_id_cont As String, ByVal a_comments As String)
        ' The customer's name, address and contact come joined in tbl_ord_frm.
        Try
            sub_rpt(rpv, "rpt_ord.rdlc", f_prms_doc(a_comments), _
                    f_src("tbl_ord_frm", adpt_ord_frm, New ds_lst.tbl_ord_frmDataTable, "id_ord", a_id_ord), _
                    f_src("tbl_dtl_rpt", adpt_dtl_rpt, New ds_lst.tbl_dtl_rptDataTable, "id_ord", a_id_ord), _
                    f_src("tbl_dtl_cst_rpt", adpt_dtl_cst_rpt, New ds_lst.tbl_dtl_cst_rptDataTable, "id_ord", a_id_ord), _
                    f_src("tbl_leg", adpt_leg, New ds_frm.tbl_legDataTable, "id_cust", a_id_cust))
        Catch ex As Exception
            sub_rpt_error("sub_rpt_ord", ex)
        End Try
    End Sub

    Friend Sub sub_rpt_prch(ByRef rpv As ReportViewer, ByVal a_id_prch As String, ByVal a_id_supp As String, ByVal a_id_prs As String, _
                            ByVal a_id_appli_leg As String, ByVal a_comments As String)
        Try
            sub_rpt(rpv, "rpt_prch.rdlc", f_prms_doc(a_comments), _
                    f_src("tbl_prch_frm", adpt_prch_frm, New ds_lst.tbl_prch_frmDataTable, "id_prch", a_id_prch), _
                    f_src("tbl_dtl_cst_rpt_supp", adpt_dtl_cst_rpt_supp, New ds_lst.tbl_dtl_cst_rpt_suppDataTable, "id_prch", a_id_prch), _
                    f_src("tbl_addr", adpt_addr, New ds_frm.tbl_addrDataTable, "id_supp", a_id_supp), _
                    f_src("tbl_prs", adpt_prs, New ds_frm.tbl_prsDataTable, "id_prs", a_id_prs), _
                    f_src("tbl_appli_leg", adpt_appli_leg, New ds_frm.tbl_appli_legDataTable, "id_appli_leg", a_id_appli_leg))
        Catch ex As Exception
            sub_rpt_error("sub_rpt_prch", ex)
        End Try
    End Sub

    Friend Sub sub_rpt_cust(ByRef rpv As ReportViewer, ByVal a_id_addr As String, ByVal a_id_bnk As String, ByVal a_id_leg As String, ByVal a_comments As String)
        ' No customer id is passed: the address row gives it.
        Try
            Dim src_addr As ReportDataSource = f_src("tbl_addr", adpt_addr, New ds_frm.tbl_addrDataTable, "id_addr", a_id_addr)
            Dim dv_addr As DataView = src_addr.Value
            Dim str_id_cust As String = If(dv_addr.Count > 0, dv_addr(0)("id_cust").ToString, "")
            ' After Customers › List (tbl_pmfe_cust) a customer has a row per phone: its table is taken from a data set
            ' as the supplier's (sub_rpt_supp), one line each on the sheet.
            sub_rpt(rpv, "rpt_cust.rdlc", f_prms_doc(a_comments), _
                    f_src("tbl_cust_lst", adpt_cust_lst, New ds_lst().tbl_cust_lst, "id_cust", str_id_cust), src_addr, _
                    f_src("tbl_bnk", adpt_bnk, New ds_frm.tbl_bnkDataTable, "id_bnk", a_id_bnk), _
                    f_src("tbl_leg", adpt_leg, New ds_frm.tbl_legDataTable, "id_leg", a_id_leg))
        Catch ex As Exception
            sub_rpt_error("sub_rpt_cust", ex)
        End Try
    End Sub

    Friend Sub sub_rpt_supp(ByRef rpv As ReportViewer, ByVal a_id_supp As String, ByVal a_id_addr As String, ByVal a_id_bnk As String, _
                            ByVal a_id_leg As String, ByVal a_comments As String)
        Try
            ' After Suppliers › List (tbl_pmfe_supp) a supplier has a row per phone, fax and mobile: its table is
            ' taken from a data set as ds_list, which holds them with its key unchecked, one line each on the sheet.
            sub_rpt(rpv, "rpt_supp.rdlc", f_prms_doc(a_comments), _
                    f_src("tbl_supp_lst", adpt_supp_lst, New ds_lst().tbl_supp_lst, "id_supp", a_id_supp), _
                    f_src("tbl_addr", adpt_addr, New ds_frm.tbl_addrDataTable, "id_addr", a_id_addr), _
                    f_src("tbl_bnk", adpt_bnk, New ds_frm.tbl_bnkDataTable, "id_bnk", a_id_bnk), _
                    f_src("tbl_leg", adpt_leg, New ds_frm.tbl_legDataTable, "id_leg", a_id_leg), _
                    f_src("tbl_srv_rpt", adpt_srv_rpt, New ds_lst.tbl_srv_rptDataTable, "id_supp", a_id_supp))
        Catch ex As Exception
            sub_rpt_error("sub_rpt_supp", ex)
        End Try
    End Sub

    ''' <summary>
    ''' VAT declaration of one year, by month ("m") or by quarter (any other period).
    ''' </summary>
    Friend Sub sub_rpt_vat(ByRef rpv As ReportViewer, ByVal a_period As String, ByVal a_year As String)
        Try
            Dim tbl As DataTable
            If a_period = "m" Then
                tbl = New ds_lst.tbl_vat_dclr_mDataTable
                adpt_vat_dclr_m.Fill(tbl)
            Else
                tbl = New ds_lst.tbl_vat_dclr_qDataTable
                adpt_vat_dclr_q.Fill(tbl)
            End If
            sub_rpt(rpv, "rpt_vat.rdlc", {New ReportParameter("period", a_period), New ReportParameter("year", a_year)}, _
                    New ReportDataSource("tbl_vat_dclr", New DataView(tbl, "[vat_year] = '" & a_year & "'", "", DataViewRowState.CurrentRows)))
        Catch ex As Exception
            sub_rpt_error("sub_rpt_vat", ex)
        End Try
    End Sub

    '--------------- LISTS -----------------------
    ' A list prints as its screen shows it: the shared binding source, with that screen's filter.

    Friend Sub sub_rpt_cust_lst(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_cust_lst.rdlc", New ReportDataSource("tbl_cust_lst", bnds_cust_lst))
    End Sub

    Friend Sub sub_rpt_est_lst(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_est_lst.rdlc", New ReportDataSource("tbl_est_lst", bnds_est_lst))
    End Sub

    Friend Sub sub_rpt_inv_lst(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_inv_lst.rdlc", New ReportDataSource("tbl_inv_lst", bnds_inv_lst))
    End Sub

    Friend Sub sub_rpt_ord_lst(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_ord_lst.rdlc", New ReportDataSource("tbl_ord_lst", bnds_ord_lst))
    End Sub

    Friend Sub sub_rpt_prch_lst(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_prch_lst.rdlc", New ReportDataSource("tbl_prch_lst", bnds_prch_lst))
    End Sub

    Friend Sub sub_rpt_supp_lst(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_supp_lst.rdlc", New ReportDataSource("tbl_supp_lst", bnds_supp_lst))
    End Sub

    Friend Sub sub_rpt_supp_sel(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_supp_sel.rdlc", New ReportDataSource("tbl_supp_sel", bnds_supp_sel))
    End Sub

    '--------------- STATISTICS -----------------------
    ' Statistics print as frm_stats shows them, for the year chosen there.

    Friend Sub sub_rpt_sts_rslt(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_sts_rslt.rdlc", New ReportDataSource("tbl_sts_ord_m", bnds_ord_m_sts), New ReportDataSource("tbl_sts_ord_q", bnds_ord_q_sts), _
                    New ReportDataSource("tbl_sts_ord_glb", bnds_sts_ord_glb), New ReportDataSource("tbl_sts_ord_adv", bnds_sts_ord_adv))
    End Sub

    Friend Sub sub_rpt_sts_grph(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_sts_grph.rdlc", New ReportDataSource("tbl_sts_ord_m", bnds_grph_ord_m), New ReportDataSource("tbl_sts_ord_glb", bnds_grph_ord_glb))
    End Sub

    Friend Sub sub_rpt_sts_cust(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_sts_cust.rdlc", New ReportDataSource("tbl_sts_cust", bnds_cust_sts), New ReportDataSource("tbl_sts_cust_glb", bnds_sts_cust_glb))
    End Sub

    ''' <summary>
    ''' a_path is the full path of rpt_sts_lng.rdlc (source languages) or rpt_sts_lng_t.rdlc (target
    ''' languages).
    ''' </summary>
    Friend Sub sub_rpt_sts_lng(ByRef rpv As ReportViewer, ByVal a_path As String)
        If a_path.EndsWith("rpt_sts_lng_t.rdlc") Then
            sub_rpt_lst(rpv, a_path, New ReportDataSource("tbl_sts_lng_t", bnds_lng_t_sts), New ReportDataSource("tbl_sts_lng_t_glb", bnds_sts_lng_t_glb))
        Else
            sub_rpt_lst(rpv, a_path, New ReportDataSource("tbl_sts_lng_s", bnds_lng_s_sts), New ReportDataSource("tbl_sts_lng_s_glb", bnds_sts_lng_s_glb))
        End If
    End Sub

    Friend Sub sub_rpt_sts_cat(ByRef rpv As ReportViewer)
        sub_rpt_lst(rpv, "rpt_sts_cat.rdlc", New ReportDataSource("tbl_sts_cat", bnds_cat_sts), New ReportDataSource("tbl_sts_cat_glb", bnds_sts_cat_glb))
    End Sub

    '--------------- COMMON -----------------------

    ''' <summary>
    ''' Loads a_rdlc (a file name in Rpts, or a full path) into the viewer with its data sources and
    ''' parameters, then refreshes it.
    ''' </summary>
    Private Sub sub_rpt(ByRef rpv As ReportViewer, ByVal a_rdlc As String, ByVal a_prms As ReportParameter(), ByVal ParamArray a_srcs() As ReportDataSource)
        bln_printed = False
        bol_print_ok = False
        With rpv.LocalReport
            .ReportPath = IO.Path.Combine(gstr_path_rpts, a_rdlc)
            .EnableExternalImages = True
            .DataSources.Clear()
            For Each src As ReportDataSource In a_srcs
                .DataSources.Add(src)
            Next
            If a_prms IsNot Nothing Then .SetParameters(a_prms)
        End With
        rpv.RefreshReport()
        bln_printed = True
        bol_print_ok = True
    End Sub

    Private Sub sub_rpt_lst(ByRef rpv As ReportViewer, ByVal a_rdlc As String, ByVal ParamArray a_srcs() As ReportDataSource)
        Try
            sub_rpt(rpv, a_rdlc, Nothing, a_srcs)
        Catch ex As Exception
            sub_rpt_error(a_rdlc, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Named data source: the rows of a table, filled afresh through its adapter, whose a_col equals
    ''' the id a_id. A missing id ("") matches no row.
    ''' </summary>
    Private Function f_src(ByVal a_name As String, ByVal a_adpt As Object, ByVal a_tbl As DataTable, ByVal a_col As String, ByVal a_id As String) As ReportDataSource
        a_adpt.Fill(a_tbl)
        Return New ReportDataSource(a_name, New DataView(a_tbl, "[" & a_col & "] = " & Val(a_id), "", DataViewRowState.CurrentRows))
    End Function

    ''' <summary>
    ''' Parameters of a document: the comments typed on the form, then the logo and signature images.
    ''' </summary>
    Private Function f_prms_doc(ByVal a_comments As String) As ReportParameter()
        Return {New ReportParameter("comments", a_comments), New ReportParameter("logo", gstr_path_logo), New ReportParameter("sgn", gstr_path_sgn)}
    End Function

    Private Sub sub_rpt_error(ByVal a_rpt As String, ByVal ex As Exception)
        bln_printed = False
        bol_print_ok = False
        msg.sub_msg_000("m_rpts / " & a_rpt, ex.Message, gstr_appli)
    End Sub

End Module
