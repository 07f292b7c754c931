' Shows a list or statistics report in the ReportViewer rpv, picking the report from the key in
' m_varsys.gstr_pass_2. Load first sizes the form from the screen dimensions, then checks that the
' matching RDLC file is present with f_check_rdlc. If the file is missing, the form is closed at
' once; otherwise the matching m_rpts routine fills the viewer. On close, the interface and
' message texts are reloaded in the application language when gstr_pass_3 differs from it, and the
' print-language lists on six invoice, estimate and purchase forms are reset.
Imports Microsoft.Reporting.WinForms

Public Class frm_rpt_lst

    Private Sub frm_rpt_lst_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'Remet réglé les listes suivant langue choisie
        If m_varsys.gstr_lng <> m_varsys.gstr_pass_3 Then

            m_varsys.lng.sub_txt_init(m_varsys.gstr_lng) 'Items menus

            m_varsys.msg.sub_msg_init(m_varsys.gstr_lng) 'Messages box

            ' Each of these lists gets gstr_lng selected, so the six forms show the same language
            ' as the reloaded texts.
            frm_invoices.lst_lng_print.SelectedItem = m_varsys.gstr_lng

            frm_invoices_cst.lst_lng_print.SelectedItem = m_varsys.gstr_lng

            frm_estimates.lst_lng_print.SelectedItem = m_varsys.gstr_lng

            frm_estimates_cst.lst_lng_print.SelectedItem = m_varsys.gstr_lng

            frm_purchases.lst_lng_print.SelectedItem = m_varsys.gstr_lng

            frm_purchases_cst.lst_lng_print.SelectedItem = m_varsys.gstr_lng


        End If

        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing

    End Sub

    Private Sub frm_rpt_lst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Call sub_dsgn_rpt()

        rpv.RefreshReport()

        Try

            ' The caller must set gstr_pass_2 before opening the form. A key that matches no case
            ' leaves the viewer unfilled, but print layout and the title are still applied.
            Select Case m_varsys.gstr_pass_2

                Case "cust_lst" 'Clients

                    If m_rpts.f_check_rdlc("rpt_cust_lst.rdlc") = "no" Then

                        ' When f_check_rdlc returns "no", the form is moved to Left -20000,
                        ' putting it off-screen, and then closed. Return skips the display
                        ' settings and the cursor reset below. Every case repeats this pattern.
                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_cust_lst(Me.rpv)

                Case "est_lst" 'Soumissions

                    If m_rpts.f_check_rdlc("rpt_est_lst.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_est_lst(Me.rpv)

                Case "inv_lst" 'Factures

                    If m_rpts.f_check_rdlc("rpt_inv_lst.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_inv_lst(Me.rpv)

                Case "ord_lst" 'Commandes

                    If m_rpts.f_check_rdlc("rpt_ord_lst.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_ord_lst(Me.rpv)

                Case "prch_lst" 'Achats

                    If m_rpts.f_check_rdlc("rpt_prch_lst.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_prch_lst(Me.rpv)

                Case "supp_lst" 'Fournisseurs

                    If m_rpts.f_check_rdlc("rpt_supp_lst.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_supp_lst(Me.rpv)

                Case "supp_sel" 'Fournisseur pour achat

                    If m_rpts.f_check_rdlc("rpt_supp_sel.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_supp_sel(Me.rpv)

                Case "sts_rslt" 'Statistiques / Résultats

                    If m_rpts.f_check_rdlc("rpt_sts_rslt.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_sts_rslt(Me.rpv)

                Case "sts_grph" 'Statistiques / Graphique

                    If m_rpts.f_check_rdlc("rpt_sts_grph.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_sts_grph(Me.rpv)

                Case "sts_cust" 'Statistiques / Clients

                    If m_rpts.f_check_rdlc("rpt_sts_cust.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_sts_cust(Me.rpv)

                Case "sts_lng" 'Statistiques / Langues

                    ' Unlike the other cases, this one chooses between two RDLC files based on the
                    ' frm_stats radio button. It also builds the full path under gstr_path_rpts
                    ' and passes that path to the fill routine.
                    Dim str_path As String = "" 'Chemin

                    If frm_stats.rb_lng_s.Checked = True Then 'Description

                        str_path = m_varsys.gstr_path_rpts & "\" & "rpt_sts_lng.rdlc"

                        If m_rpts.f_check_rdlc("rpt_sts_lng.rdlc") = "no" Then

                            Me.Left = -20000
                            Me.Close()
                            Return

                        End If

                    Else 'Time

                        str_path = m_varsys.gstr_path_rpts & "\" & "rpt_sts_lng_t.rdlc"

                        If m_rpts.f_check_rdlc("rpt_sts_lng_t.rdlc") = "no" Then

                            Me.Left = -20000
                            Me.Close()
                            Return

                        End If

                    End If

                    m_rpts.sub_rpt_sts_lng(Me.rpv, str_path)

                Case "sts_cat" 'Statistiques / Catégories

                    If m_rpts.f_check_rdlc("rpt_sts_cat.rdlc") = "no" Then

                        Me.Left = -20000
                        Me.Close()
                        Return

                    End If

                    m_rpts.sub_rpt_sts_cat(Me.rpv)

            End Select

            ' Display settings are applied only after a case has filled the viewer, because the
            ' early Return paths never reach this line.
            Me.rpv.SetDisplayMode(DisplayMode.PrintLayout)
            Me.rpv.ZoomMode = ZoomMode.PageWidth
            Me.Text = m_varsys.gstr_appli & " - " & m_varsys.lng.str_preview

        Catch ex As Exception

            ' Any exception raised while checking or filling the report is reported through
            ' sub_msg_000 with the "frm_rpt / Load" context. Load then carries on to the cursor
            ' reset.
            m_varsys.msg.sub_msg_000("frm_rpt / Load", Err.Description, m_varsys.gstr_appli)

        End Try

        ' The cursor reset runs after success or a caught exception, but not after a missing-RDLC
        ' Return.
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frm_rpt_lst_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        Me.Opacity = 100

    End Sub

    Private Sub rpv_RenderingComplete(sender As Object, e As RenderingCompleteEventArgs) Handles rpv.RenderingComplete

    End Sub

    Private Sub sub_dsgn_rpt()

        ' The form is placed at 5% of the screen width and 2% of its height, and sized to 90% by
        ' 96%. For example, on a 1920×1080 screen it sits at (96, 22), since CInt rounds 21.6 to
        ' 22, and measures 1728×1037.
        Me.Location = New Drawing.Point(CInt(m_varsys.dsgn.int_screen_w * 0.05), CInt(m_varsys.dsgn.int_screen_h * 0.02))

        Me.Width = CInt(m_varsys.dsgn.int_screen_w * 0.9)
        Me.Height = CInt(m_varsys.dsgn.int_screen_h * 0.96)

        ' The fixed minimum of 1229×699 wins over the percentage size on small screens. For
        ' example, a 1280×720 screen gives 1152×691, which is raised to 1229×699.
        Me.MinimumSize = New Size(1229, 699)

    End Sub

End Class
