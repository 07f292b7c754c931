' Shows one customer invoice: it styles the form, binds the shared binding sources, then filters
' them to the invoice whose id is in m_varsys.gstr_pass_1 and works out VAT, totals and converted
' amounts from the bound boxes. The hidden h_lbl_* labels hold the related ids (customer,
' addresses, person, account, terms), which both the filters and the print call read. sub_start
' binds and must run before sub_flt filters. Printing renders into rpv, whose RenderingComplete
' handler opens the print dialog and empties the viewer; viewing opens frm_rpt modally with a
' report key in gstr_pass_2.
Option Explicit On

Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms

Public Class frm_invoices_cst

#Region " Forms / Load & Shown "

    Private Sub frm_invoices_cst_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Order matters: styling first, then sub_start binds the sources. Only if no start step set
    ''' the shared error flag does the viewer refresh and sub_flt narrow everything to one invoice.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        m_fonts.sub_fonts_invoices_cst()
        m_colors.sub_clr_invoices_cst()
        m_design.sub_dsgn_invoices_cst()

        sub_start()

        ' The flag is shared, so it is reset before closing; left as "error", it would stay set
        ' for the next code that checks it.
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            Me.Close()
            Exit Sub
        End If

        rpv.RefreshReport()

        sub_flt()

        ' Pads the id to four digits, e.g. "7" shows as "0007"; ids of four or more digits stay as
        ' they are.
        lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)


    End Sub

    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        Me.Opacity = 100

    End Sub

    ''' <summary>
    ''' The print dialog opens only after rendering has finished, so it prints the complete report.
    ''' Clearing the data sources and resetting the viewer means the next print starts from an empty
    ''' viewer, and the wait cursor is put back.
    ''' </summary>
    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete

        rpv.PrintDialog()

        rpv.LocalReport.DataSources.Clear()
        rpv.Reset()
        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    Private Sub lst_lng_print_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_lng_print.SelectedValueChanged

        ' Keeps the chosen report language in the shared gstr_pass_3, where other code can read
        ' it.
        m_varsys.gstr_pass_3 = CStr(lst_lng_print.SelectedValue)
        bt_view.Focus()

    End Sub

    ''' <summary>
    ''' Rewrites any text that parses as a date in the current culture's short date form. The
    ''' rewrite raises TextChanged again, but that second pass produces the same text, so it stops
    ''' there.
    ''' </summary>
    Private Sub txt_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.TextChanged
        If IsDate(txt_date.Text) Then
            txt_date.Text = CDate(txt_date.Text).ToShortDateString
        End If
    End Sub

    Private Sub txt_paid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_paid.TextChanged
        If IsDate(txt_paid.Text) Then
            txt_paid.Text = CDate(txt_paid.Text).ToShortDateString
        End If
    End Sub

    Private Sub rb_language_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_1.Click

    End Sub

    Private Sub rb_language_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_2.Click

    End Sub

#End Region

#Region " Buttons ( Option, Print, View, Close, Help ) "

    ''' <summary>
    ''' A "no" from the check for rpt_inv.rdlc aborts printing. Otherwise the invoice id, the hidden
    ''' related ids and txt_1 go to sub_rpt_inv, which fills rpv; the dialog itself comes from
    ''' rpv_RenderingComplete.
    ''' </summary>
    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)

        If m_rpts.f_check_rdlc("rpt_inv.rdlc") = "no" Then
            Exit Sub

        Else
            Me.Cursor = Cursors.WaitCursor
            m_rpts.sub_rpt_inv(rpv, h_lbl_id.Text, h_lbl_id_cust.Text, h_lbl_id_addr.Text, h_lbl_id_faddr.Text, h_lbl_id_prs.Text, h_lbl_id_acc.Text, h_lbl_id_terms.Text, txt_1.Text)
            Me.Cursor = Cursors.Default

        End If


    End Sub

    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)

        Me.Cursor = Cursors.WaitCursor
        ' The "inv" key in the shared gstr_pass_2 lets frm_rpt know which report to show.
        m_varsys.gstr_pass_2 = "inv"
        m_functions.sub_open_modal(My.Forms.frm_rpt)
        Me.Cursor = Cursors.Default
    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)
        Me.Close()
    End Sub

#End Region

#Region " Main_Panel ( Labels & TextBoxes ) "

#End Region

#Region " Right_Panel ( Controls ) "

#End Region

#Region " Tabs Shortcut "

#End Region

#Region " Tabs Methods "

    ''' <summary>
    ''' Fills each row's visible combo cells from its hidden id columns through f_dgv_cbx. sub_flt
    ''' also calls this directly with Nothing arguments, so it must not use sender or e.
    ''' </summary>
    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete

        For Each dgv_row As DataGridViewRow In dgv_detail.Rows

            ' The combo columns show the names of the ids in the id columns, for ids of 0 or more.
            If dgv_row.Cells("col_id_cat").Value >= 0 Then
                dgv_row.Cells("col_cat_lst").Value = m_varsys.fnc.f_dgv_cbx(dgv_row.Cells("col_cat_lst"), dgv_row.Cells("col_id_cat").Value)
            End If
            If dgv_row.Cells("col_id_lng_s").Value >= 0 Then
                dgv_row.Cells("col_lng_s_lst").Value = m_varsys.fnc.f_dgv_cbx(dgv_row.Cells("col_lng_s_lst"), dgv_row.Cells("col_id_lng_s").Value)
            End If
            If dgv_row.Cells("col_id_lng_t").Value >= 0 Then
                dgv_row.Cells("col_lng_t_lst").Value = m_varsys.fnc.f_dgv_cbx(dgv_row.Cells("col_lng_t_lst"), dgv_row.Cells("col_id_lng_t").Value)
            End If

        Next

    End Sub

    Private Sub dgv_detail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEnter
        ' Clearing the selection here and on every paint keeps the grid showing no highlighted
        ' row.
        dgv_detail.ClearSelection()
    End Sub

    Private Sub dgv_detail_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_detail.Paint
        dgv_detail.ClearSelection()
    End Sub

#End Region

#Region " SubProcedures "

    ''' <summary>
    ''' The generic form start and the texts come first. Preselecting the current gstr_lng raises
    ''' SelectedValueChanged, which stores that language in gstr_pass_3; a language FindString does
    ''' not find gives index -1 and no selection. The id columns stay hidden because they only feed
    ''' the combo lookup. The binding sources are set up last.
    ''' </summary>
    Private Sub sub_start()

        m_varsys.fnc.sub_start_frm(Me)

        m_lng.sub_txt_invoices_cst()

        m_varsys.lng.sub_lstlng_fill(lst_lng_print)
        lst_lng_print.SelectedIndex = lst_lng_print.FindString(m_varsys.gstr_lng)

        With Me

            .col_id_dtl.Visible = False
            .col_id_inv.Visible = False
            .col_id_cat.Visible = False
            .col_id_lng_s.Visible = False
            .col_id_lng_t.Visible = False

        End With

        m_bnd.sub_bnd_inv_cst()

    End Sub

    Private Sub sub_flt()

        Try

            Dim l_int_id As Integer
            ' A non-numeric gstr_pass_1 makes CInt throw, and the Catch below reports it through
            ' sub_msg_000 with the method's name.
            l_int_id = CInt(m_varsys.gstr_pass_1)

            m_bnd.bnds_inv_frm.Filter = "[id_inv] = '" & l_int_id & "'"

            m_bnd.bnds_dtl.Filter = "[id_inv] = '" & l_int_id & "'"
            dgv_detail_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered

            m_bnd.bnds_addr.Filter = "[id_addr] = '" & CInt(h_lbl_id_addr.Text) & "'"

            m_bnd.bnds_faddr.Filter = "[id_faddr] = '" & CInt(h_lbl_id_faddr.Text) & "'"

            m_bnd.bnds_ord_listing.Filter = "[id_inv] = '" & l_int_id & "'"

            m_bnd.bnds_acc.Position = 0 : m_bnd.bnds_prs.Position = 0 ' Mono (a host fault): a list refiltered keeps its position, past its end once fewer rows are left, and a box bound to it the row it showed (the other account)
            ' An account id of "0" sets no new account filter, so bnds_acc keeps whatever filter
            ' it already had, now at position 0.
            If Not h_lbl_id_acc.Text = "0" Then
                m_bnd.bnds_acc.Filter = "[id_acc] = '" & CInt(h_lbl_id_acc.Text) & "'"
            End If

            m_bnd.bnds_prs.Filter = "[id_prs] = '" & CInt(h_lbl_id_prs.Text) & "'"

            ' The totals are computed after all filters, so they use the boxes of the filtered
            ' invoice.
            sub_calcul()

            lbl_subtitle.Text = txt_1.Text
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)

            Dim l_dec_vat As Decimal
            l_dec_vat = CDec(h_lbl_vat.Text)
            ' A VAT of 20 shows as "20.00 %", with the culture's separators.
            lbl_vat_data.Text = l_dec_vat.ToString("N2") & " " & "%"

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_invoices_cst / sub_flt", Err.Description, m_varsys.gstr_appli)
        End Try

    End Sub

    ''' <summary>
    ''' Non-numeric inputs are first written back as neutral values: VAT 0, rate 1, net total 0 and
    ''' deposit 0. Example: net 1000, VAT 20, deposit 100, rate 1.5 gives VAT 200 and a total of
    ''' 1100; in the converted currency these become 1500, 300, 150 and 1650.
    ''' </summary>
    Private Sub sub_calcul()
        Try

            Dim l_int_tot_nb As Decimal
            Dim l_int_ttc_nb As Decimal

            Dim l_int_tot_cur As Decimal
            Dim l_int_ttc_cur As Decimal
            Dim l_int_vat_cur As Decimal
            Dim l_int_dps_cur As Decimal

            If Not IsNumeric(h_lbl_vat.Text) Then
                h_lbl_vat.Text = "0"
                lbl_vat_data.Text = "0"
            End If
            If Not IsNumeric(h_lbl_rate.Text) Then
                h_lbl_rate.Text = "1"
            End If
            If Not IsNumeric(txt_totalht.Text) Then
                txt_totalht.Text = "0"
            End If
            If Not IsNumeric(txt_deposit.Text) Then
                txt_deposit.Text = "0"
            End If

            Dim l_dec_vat_val As Decimal
            l_dec_vat_val = CDbl(h_lbl_vat.Text)

            l_int_ttc_nb = 0
            l_int_tot_nb = 0

            ' The VAT amount is the net total times the VAT percentage divided by 100.
            l_int_tot_nb = (CDec(txt_totalht.Text) * (l_dec_vat_val)) / 100
            ' The final total is net plus VAT minus the deposit, so it is the amount still due.
            l_int_ttc_nb = (CDec(txt_totalht.Text) + l_int_tot_nb) - CDec(txt_deposit.Text)

            txt_vat.Text = l_int_tot_nb.ToString("N2")
            txt_totalttc.Text = l_int_ttc_nb.ToString("N2")

            l_int_tot_cur = 0
            l_int_ttc_cur = 0
            l_int_vat_cur = 0
            l_int_dps_cur = 0

            ' Each converted amount is the matching invoice amount times h_lbl_rate; the default
            ' rate of 1 leaves them equal.
            l_int_tot_cur = CDec(txt_totalht.Text) * CDec(h_lbl_rate.Text)
            l_int_vat_cur = l_int_tot_nb * CDec(h_lbl_rate.Text)
            l_int_dps_cur = CDec(txt_deposit.Text) * CDec(h_lbl_rate.Text)
            l_int_ttc_cur = l_int_ttc_nb * CDec(h_lbl_rate.Text)

            txt_totalht_cur.Text = l_int_tot_cur.ToString("N2")
            txt_vat_cur.Text = l_int_vat_cur.ToString("N2")
            txt_deposit_cur.Text = l_int_dps_cur.ToString("N2")
            txt_totalttc_cur.Text = l_int_ttc_cur.ToString("N2")

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_invoices_cst / sub_calcul", Err.Description, m_varsys.gstr_appli)
        End Try

    End Sub

#End Region

#Region " Functions "

#End Region

End Class
