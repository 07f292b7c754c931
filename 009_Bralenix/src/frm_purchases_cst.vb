' Shows one purchase record read-only. The form binds its controls, filters the bound sources to
' the purchase id held in gstr_pass_1, and fills the detail grid, the supplier mail list and the
' print language list. Load runs in a fixed order: base setup, styling, sub_start for menus, texts
' and bindings, an error exit, then sub_flt for filters and number formatting, and last the header
' labels. Printing goes through the rpv report viewer: bt_print_Click loads the report, and the
' RenderingComplete handler opens the print dialog and empties the viewer again.
Imports Microsoft.Reporting.WinForms
Public Class frm_purchases_cst
    Private Sub frm_purchases_cst_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' -----------------------------------------------------------------------------------------
        ' On libère la mémoire de la form !
        ' -----------------------------------------------------------------------------------------
        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing

    End Sub
    ''' <summary>
    ''' Base load runs first, then the three m_ calls style the form before sub_start sets up menus,
    ''' texts, the language list and bindings. The error check sits between sub_start and sub_flt,
    ''' so a failed start closes the form before any filter is applied or any label is set.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        ' -----------------------------------------------------------------------------------------
        ' On rend invisible les contextmenu car on ne les utilise pas !
        ' -----------------------------------------------------------------------------------------
        cntm_mod_cancel.Visible = False
        cntm_mod_option.Visible = False
        cntm_mod_validate.Visible = False

        ' -----------------------------------------------------------------------------------------
        ' On appele les définitions propres à chaque form
        ' -----------------------------------------------------------------------------------------
        m_fonts.sub_fonts_purchases_cst()
        m_colors.sub_clr_purchases_cst()
        m_design.sub_dsgn_purchases_cst()

        ' -----------------------------------------------------------------------------------------
        ' tout est "inmodifiable" par défaut !
        ' -----------------------------------------------------------------------------------------
        sub_start()
        txt_totalht.CausesValidation = False : txt_totalht_cur.CausesValidation = False ' Mono (a host fault): its Close validates every box, and its decimal parser refuses an amount of 1,000.00 or more, so the card stays open

        ' -----------------------------------------------------------------------------------------
        ' si une erreur et qu'il n'y a pas de données à afficher.
        ' -----------------------------------------------------------------------------------------
        If gstr_error = "error" Then
            ' gstr_error is shared, so it is reset before Close and does not stay "error" once
            ' this form has gone. Exit Sub then skips the report refresh, the filters and the
            ' header labels.
            gstr_error = ""
            Me.Close()
            Exit Sub
        End If

        ' -----------------------------------------------------------------------------------------
        ' rafraichissement !
        ' -----------------------------------------------------------------------------------------
        rpv.RefreshReport()

        ' -----------------------------------------------------------------------------------------
        ' on applique les filtres sur les bindingsourcesources
        ' -----------------------------------------------------------------------------------------
        sub_flt()

        ' -----------------------------------------------------------------------------------------
        ' on valorise les éléments de la form !
        ' -----------------------------------------------------------------------------------------
        lbl_subtitle.Text = txt_1.Text
        ' PadLeft fills the id with zeros on the left up to four characters. An id of 7 shows as
        ' 0007, while 12345 stays as it is because PadLeft never cuts text.
        lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")

    End Sub
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        ' -----------------------------------------------------------------------------------------
        ' J'affiche le titre et le sous-titre puis je rend l'opacité de la form à 100pourçent
        ' -----------------------------------------------------------------------------------------
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        ' Form.Opacity runs from 0 to 1, and WinForms takes any value above 1 as fully opaque, so
        ' 100 makes the form fully visible.
        Me.Opacity = 100

    End Sub
    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete

        ' Runs once rpv has rendered the report that bt_print_Click loaded. The print dialog comes
        ' first. Only after it returns are the data sources cleared and the viewer reset, so the
        ' next print starts from an empty viewer rather than this report's data.
        rpv.PrintDialog()

        rpv.LocalReport.DataSources.Clear()

        rpv.Reset()

        ' -----------------------------------------------------------------------------------------
        ' On réinitialise le curseur en mode normal !
        ' -----------------------------------------------------------------------------------------
        Cursor.Current = Cursors.Default

    End Sub
    ''' <summary>
    ''' Sends mail to the selected address, with the caption in txt_1 as subject. Nothing happens on
    ''' an empty list. When the connection check returns False, sub_msg_001 is shown and no mail is
    ''' sent.
    ''' </summary>
    Private Sub lbx_mail_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbx_mail.DoubleClick
        Dim mail As String
        Dim obj As String
        Dim bool As Boolean

        If lbx_mail.Items.Count = 0 Then
            Exit Sub
        End If

        mail = Trim(lbx_mail.Text)
        obj = Trim(txt_1.Text)

        bool = wb.f_check_connexion()
        If bool = False Then m_varsys.msg.sub_msg_001(gstr_appli)
        If bool = False Then Exit Sub

        fnc.sub_send_mail(mail, obj, gstr_lng, gstr_appli)

    End Sub
    ''' <summary>
    ''' Owner-drawn item. The background is drawn first, a selected item is then filled with
    ''' dsgn.clr_tbp, the text goes on top in dsgn.clr_mail, and the focus rectangle comes last.
    ''' Each brush is disposed once it has been used.
    ''' </summary>
    Private Sub lbx_mail_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lbx_mail.DrawItem
        ' -----------------------------------------------------------------------------------------
        ' On appelle les différentes couleurs à utiliser
        ' -----------------------------------------------------------------------------------------
        Dim b_tbp As New System.Drawing.SolidBrush(dsgn.clr_tbp)

        ' -----------------------------------------------------------------------------------------
        ' On récupère les items à dessiner 
        ' -----------------------------------------------------------------------------------------
        e.DrawBackground()

        ' -----------------------------------------------------------------------------------------
        ' Si l'item est sélectionné, on redessine le rectangle
        ' -----------------------------------------------------------------------------------------
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            e.Graphics.FillRectangle(b_tbp, e.Bounds)
        End If
        b_tbp.Dispose()

        ' -----------------------------------------------------------------------------------------
        ' On choisie la couleur du fond de liste
        ' -----------------------------------------------------------------------------------------
        Dim brush As New SolidBrush(dsgn.clr_mail)

        Try
            ' The text is drawn only when the list holds items, since it is looked up by e.Index.
            ' The background and focus rectangle are still drawn for an empty list.
            If lbx_mail.Items.Count > 0 Then
                ' -----------------------------------------------------------------------------------------
                ' On choisie la dimention du texte de liste
                ' -----------------------------------------------------------------------------------------
                e.Graphics.DrawString(lbx_mail.GetItemText(lbx_mail.Items(e.Index)), e.Font, brush, e.Bounds)
            End If

        Finally
            ' -----------------------------------------------------------------------------------------
            ' On libère la memoire de la variable "brush"
            ' -----------------------------------------------------------------------------------------
            If Not (brush Is Nothing) Then brush.Dispose()

        End Try

        ' -----------------------------------------------------------------------------------------
        ' On appelle la méthode pour que le masque de texte soit dessiné'
        ' -----------------------------------------------------------------------------------------
        e.DrawFocusRectangle()

    End Sub
    Private Sub lst_lng_print_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_lng_print.SelectedValueChanged

        ' The chosen print language value goes to the shared gstr_pass_3, and focus moves to
        ' bt_view.
        gstr_pass_3 = lst_lng_print.SelectedValue

        bt_view.Focus()
    End Sub
    ''' <summary>
    ''' Whenever the text parses as a date, the box rewrites it as a short date, which drops any
    ''' time part. Text that is not a date is left untouched. The rewritten text parses back to the
    ''' same short date, so a second pass changes nothing. The next three handlers do the same for
    ''' their boxes.
    ''' </summary>
    Private Sub txt_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.TextChanged
        If IsDate(txt_date.Text) Then txt_date.Text = CDate(txt_date.Text).ToShortDateString()
    End Sub
    Private Sub txt_due_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_due_date.TextChanged
        If IsDate(txt_due_date.Text) Then txt_due_date.Text = CDate(txt_due_date.Text).ToShortDateString()
    End Sub
    Private Sub txt_done_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_done_date.TextChanged
        If IsDate(txt_done_date.Text) Then txt_done_date.Text = CDate(txt_done_date.Text).ToShortDateString()
    End Sub
    Private Sub txt_paid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_paid.TextChanged
        If IsDate(txt_paid.Text) Then txt_paid.Text = CDate(txt_paid.Text).ToShortDateString()
    End Sub
    Private Sub rb_language_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_1.Click
    End Sub
    Private Sub rb_language_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_2.Click
    End Sub
    ''' <summary>
    ''' Stops without touching the cursor when m_rpts.f_check_rdlc reports "no" for rpt_prch.rdlc.
    ''' Otherwise sub_rpt_prch receives the viewer, the three hidden id labels, the st_appli_leg
    ''' setting and the caption. The print dialog itself opens later, from rpv_RenderingComplete.
    ''' </summary>
    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)

        Dim o_rpt As Microsoft.Reporting.WinForms.ReportViewer

        If m_rpts.f_check_rdlc("rpt_prch.rdlc") = "no" Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        o_rpt = rpv

        m_rpts.sub_rpt_prch(o_rpt, h_lbl_id.Text, h_lbl_id_supp.Text, h_lbl_id_prs.Text, My.Settings.st_appli_leg, txt_1.Text)

        rpv = o_rpt

        Me.Cursor = Cursors.Default

    End Sub
    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)

        Me.Cursor = Cursors.WaitCursor

        ' The shared gstr_pass_2 is set to "prch" before frm_rpt is opened modally. The wait
        ' cursor stays until sub_open_modal returns.
        gstr_pass_2 = "prch"

        sub_open_modal(frm_rpt)

        Me.Cursor = Cursors.Default

    End Sub
    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)

        ' Close raises FormClosed, which disposes this form only when it was not opened modally.
        Me.Close()

    End Sub
    ''' <summary>
    ''' Walks every row and fills a combo cell with what fnc.f_dgv_cbx returns for that cell and its
    ''' id, but only where the id cell holds 0 or more. The same test is repeated for three id/combo
    ''' column pairs.
    ''' </summary>
    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete
        For Each row As DataGridViewRow In dgv_detail.Rows
            ' The combo columns show the names of the ids in the id columns. A negative id leaves
            ' its combo empty.
            If row.Cells("col_cst_id_cat").Value >= 0 Then row.Cells("col_cst_cat_lst").Value = fnc.f_dgv_cbx(row.Cells("col_cst_cat_lst"), row.Cells("col_cst_id_cat").Value)
            If row.Cells("col_cst_id_lng_s").Value >= 0 Then row.Cells("col_cst_lng_s_lst").Value = fnc.f_dgv_cbx(row.Cells("col_cst_lng_s_lst"), row.Cells("col_cst_id_lng_s").Value)
            If row.Cells("col_cst_id_lng_t").Value >= 0 Then row.Cells("col_cst_lng_t_lst").Value = fnc.f_dgv_cbx(row.Cells("col_cst_lng_t_lst"), row.Cells("col_cst_id_lng_t").Value)
        Next
    End Sub
    ''' <summary>
    ''' Together with the Paint handler, clearing on each click and each repaint keeps any row from
    ''' staying highlighted.
    ''' </summary>
    Private Sub dgv_detail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_detail.Click
        dgv_detail.ClearSelection()
    End Sub
    Private Sub dgv_detail_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_detail.Paint
        dgv_detail.ClearSelection()
    End Sub
    ''' <summary>
    ''' Sets up the context menu and the form, loads the texts, fills lst_lng_print, selects the
    ''' current application language, and then binds the data sources through m_bnd.
    ''' </summary>
    Private Sub sub_start()
        fnc.sub_start_contextmenu(Me, cntm_mod)
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_purchases_cst()
        lng.sub_lstlng_fill(Me.lst_lng_print)

        ' FindString returns -1 when no item starts with gstr_lng, which leaves the list with no
        ' selection. A match raises SelectedValueChanged, which copies the value into gstr_pass_3.
        Me.lst_lng_print.SelectedIndex = Me.lst_lng_print.FindString(m_varsys.gstr_lng)

        m_bnd.sub_bnd_prch_cst()

    End Sub
    Private Sub sub_flt()

        Try

            ' -----------------------------------------------------------------------------------------
            ' je filtre les données en fonction de leur ->id !
            ' -----------------------------------------------------------------------------------------
            If IsNumeric(gstr_pass_1) Then
                ' The purchase filters apply only when gstr_pass_1 is numeric. With "42" both
                ' become [id_prch] = '42'. CInt rounds a decimal id half to even, so "4.5" filters
                ' on 4 and "5.5" on 6.
                m_bnd.bnds_prch_frm.Filter = "[id_prch] = '" & CInt(gstr_pass_1) & "'"
                m_bnd.bnds_dtl_cst.Filter = "[id_prch] = '" & CInt(gstr_pass_1) & "'"
                ' The handler uses neither sender nor e, so it can be called here with Nothing.
                dgv_detail_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered
            End If

            ' -----------------------------------------------------------------------------------------
            ' j'arrange les totaux et affiche correction 0.00 ou 0,00
            ' -----------------------------------------------------------------------------------------
            lbl_detail_total.Text = FormatNumber(lbl_detail_total.Text, 2)
            ' FormatNumber with 2 places rounds to two decimals and adds grouping for the current
            ' culture, so 1234.5 shows as 1,234.50 under an English culture. Text that is not a
            ' number throws, which jumps to the Catch and skips the supplier filters.
            txt_totalht.Text = FormatNumber(txt_totalht.Text, 2)
            txt_totalht_cur.Text = FormatNumber(txt_totalht_cur.Text, 2)

            ' -----------------------------------------------------------------------------------------
            ' je filtre le supplier qui m'interresse.
            ' -----------------------------------------------------------------------------------------
            m_bnd.bnds_prs.Filter = "[id_prs] = '" & CInt(h_lbl_id_prs.Text) & "'"
            ' These filters run even when gstr_pass_1 is not numeric. CInt on a non-numeric hidden
            ' label throws, which ends in the Catch.
            m_bnd.bnds_mail.Filter = "[id_supp] = '" & CInt(h_lbl_id_supp.Text) & "'"

        Catch ex As Exception
            ' Any failure above ends here. The error text is shown with its location, and the
            ' filters and formats set before the failing step stay in place.
            m_varsys.msg.sub_msg_000("frm_purchases_cst / sub_flt", Err.Description, gstr_appli)
        End Try

    End Sub

End Class
