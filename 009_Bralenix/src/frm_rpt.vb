' Shows a print preview of one record in the ReportViewer rpv, choosing the report by the code
' held in gstr_pass_2. On load the window is sized from the screen and the matching RDLC file is
' checked. Record IDs and comment text are then read from whichever of two editing forms is the
' active MDI child, and an m_rpts routine fills the viewer. If the RDLC check answers "no", the
' form closes itself before anything is rendered. On close, the text and message tables are
' reloaded for gstr_lng when gstr_pass_3 differs from it, and the form disposes itself unless it
' was shown modally.
Option Explicit On

Imports Microsoft.Reporting.WinForms

Public Class frm_rpt
    Private Sub frm_rpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The lng and msg tables are reloaded for gstr_lng only when gstr_pass_3 differs from it,
        ' and gstr_lng is then reselected in the print-language lists of the six invoice, estimate
        ' and purchase forms; equal values skip all of this.
        If gstr_lng <> gstr_pass_3 Then
            lng.sub_txt_init(gstr_lng)
            msg.sub_msg_init(gstr_lng)
            frm_invoices.lst_lng_print.SelectedItem = gstr_lng
            frm_invoices_cst.lst_lng_print.SelectedItem = gstr_lng
            frm_estimates.lst_lng_print.SelectedItem = gstr_lng
            frm_estimates_cst.lst_lng_print.SelectedItem = gstr_lng
            frm_purchases.lst_lng_print.SelectedItem = gstr_lng
            frm_purchases_cst.lst_lng_print.SelectedItem = gstr_lng
        End If
        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing
    End Sub

    Private Sub frm_rpt_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
    End Sub

    Private Sub frm_rpt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Sizing runs before the Try, so a form that closes itself for a missing layout has still
        ' been placed, and an exception raised here is not caught by the handler below.
        sub_dsgn_rpt()
        Try
            ' Each case has the same shape: check the RDLC, read IDs from the active form, then
            ' call the matching m_rpts routine with rpv. A value that matches no case loads no
            ' report, but the viewer settings and title below still apply.
            Select Case gstr_pass_2
                Case "est"
                    ' f_check_rdlc returns a string, and only the exact value "no" stops the
                    ' preview; any other result continues.
                    If m_rpts.f_check_rdlc("rpt_est.rdlc") = "no" Then
                        ' Moving the window far off-screen hides it while it closes. Close does
                        ' not leave Load, so the Try is left explicitly.
                        Me.Left = -20000
                        Me.Close()
                        Exit Try
                    End If
                    Dim str_id_est As String
                    Dim str_id_prs_est As String
                    Dim str_comments_est As String
                    ' The Else branch takes any active child other than frm_estimates, not only
                    ' frm_estimates_cst. If no MDI child is active, ActiveMdiChild is Nothing,
                    ' reading Name throws, and the Catch reports it.
                    If frm_01_mdi.ActiveMdiChild.Name = "frm_estimates" Then
                        str_id_est = frm_estimates.h_lbl_id.Text
                        str_id_prs_est = frm_estimates.h_lbl_id_prs.Text
                        str_comments_est = frm_estimates.txt_1.Text
                    Else
                        str_id_est = frm_estimates_cst.h_lbl_id.Text
                        str_id_prs_est = frm_estimates_cst.h_lbl_id_prs.Text
                        str_comments_est = frm_estimates_cst.txt_1.Text
                    End If
                    ' IDs are passed as the labels' raw Text; nothing here converts them or checks
                    ' for empty, so an empty label reaches sub_rpt_est unchanged.
                    m_rpts.sub_rpt_est(rpv, str_id_est, str_id_prs_est, str_comments_est)
                Case "ord"
                    If m_rpts.f_check_rdlc("rpt_ord.rdlc") = "no" Then
                        Me.Left = -20000
                        Me.Close()
                        Exit Try
                    End If
                    Dim str_id_ord As String
                    Dim str_id_cust_ord As String
                    Dim str_id_addr_ord As String
                    Dim str_id_cont_ord As String
                    Dim str_comments_ord As String
                    If frm_01_mdi.ActiveMdiChild.Name = "frm_orders" Then
                        str_id_ord = frm_orders.h_lbl_id.Text
                        str_id_cust_ord = frm_orders.h_lbl_id_cust.Text
                        str_id_addr_ord = frm_orders.h_lbl_id_addr.Text
                        str_id_cont_ord = frm_orders.h_lbl_id_cont.Text
                        str_comments_ord = frm_orders.txt_1.Text
                    Else
                        str_id_ord = frm_orders_cst.h_lbl_id.Text
                        str_id_cust_ord = frm_orders_cst.h_lbl_id_cust.Text
                        str_id_addr_ord = frm_orders_cst.h_lbl_id_addr.Text
                        str_id_cont_ord = frm_orders_cst.h_lbl_id_cont.Text
                        str_comments_ord = frm_orders_cst.txt_1.Text
                    End If
                    m_rpts.sub_rpt_ord(rpv, str_id_ord, str_id_cust_ord, str_id_addr_ord, str_id_cont_ord, str_comments_ord)
                Case "prch"
                    If m_rpts.f_check_rdlc("rpt_prch.rdlc") = "no" Then
                        Me.Left = -20000
                        Me.Close()
                        Exit Try
                    End If
                    Dim str_id_prch As String
                    Dim str_id_prch_supp As String
                    Dim str_id_prch_prs As String
                    Dim str_leg_prch_appli As String
                    Dim str_comments_prch As String
                    If frm_01_mdi.ActiveMdiChild.Name = "frm_purchases" Then
                        str_id_prch = frm_purchases.h_lbl_id.Text
                        str_id_prch_supp = frm_purchases.h_lbl_id_supp.Text
                        str_id_prch_prs = frm_purchases.h_lbl_id_prs.Text
                        ' The same settings value is used in both branches; only the IDs and
                        ' comments depend on which purchase form is active.
                        str_leg_prch_appli = CStr(My.Settings.st_appli_leg)
                        str_comments_prch = frm_purchases.txt_1.Text
                    Else
                        str_id_prch = frm_purchases_cst.h_lbl_id.Text
                        str_id_prch_supp = frm_purchases_cst.h_lbl_id_supp.Text
                        str_id_prch_prs = frm_purchases_cst.h_lbl_id_prs.Text
                        str_leg_prch_appli = CStr(My.Settings.st_appli_leg)
                        str_comments_prch = frm_purchases_cst.txt_1.Text
                    End If
                    m_rpts.sub_rpt_prch(rpv, str_id_prch, str_id_prch_supp, str_id_prch_prs, str_leg_prch_appli, str_comments_prch)
                Case "inv"
                    If m_rpts.f_check_rdlc("rpt_inv.rdlc") = "no" Then
                        Me.Left = -20000
                        Me.Close()
                        Exit Try
                    End If
                    Dim str_id_inv As String
                    Dim str_id_inv_cust As String
                    Dim str_id_inv_addr As String
                    Dim str_id_inv_addr_fisc As String
                    Dim str_id_inv_prs As String
                    Dim str_id_inv_acct As String
                    Dim str_id_inv_terms As String
                    Dim str_comments_inv As String
                    ' Eight values come from the labels and comment box of the active invoice
                    ' form, so frm_invoices_cst must expose controls with the same names.
                    If frm_01_mdi.ActiveMdiChild.Name = "frm_invoices" Then
                        str_id_inv = frm_invoices.h_lbl_id.Text
                        str_id_inv_cust = frm_invoices.h_lbl_id_cust.Text
                        str_id_inv_addr = frm_invoices.h_lbl_id_addr.Text
                        str_id_inv_addr_fisc = frm_invoices.h_lbl_id_faddr.Text
                        str_id_inv_prs = frm_invoices.h_lbl_id_prs.Text
                        str_id_inv_acct = frm_invoices.h_lbl_id_acc.Text
                        str_id_inv_terms = frm_invoices.h_lbl_id_terms.Text
                        str_comments_inv = frm_invoices.txt_1.Text
                    Else
                        str_id_inv = frm_invoices_cst.h_lbl_id.Text
                        str_id_inv_cust = frm_invoices_cst.h_lbl_id_cust.Text
                        str_id_inv_addr = frm_invoices_cst.h_lbl_id_addr.Text
                        str_id_inv_addr_fisc = frm_invoices_cst.h_lbl_id_faddr.Text
                        str_id_inv_prs = frm_invoices_cst.h_lbl_id_prs.Text
                        str_id_inv_acct = frm_invoices_cst.h_lbl_id_acc.Text
                        str_id_inv_terms = frm_invoices_cst.h_lbl_id_terms.Text
                        str_comments_inv = frm_invoices_cst.txt_1.Text
                    End If
                    m_rpts.sub_rpt_inv(rpv, str_id_inv, str_id_inv_cust, str_id_inv_addr, str_id_inv_addr_fisc, _
                                       str_id_inv_prs, str_id_inv_acct, str_id_inv_terms, str_comments_inv)
                Case "cust"
                    If m_rpts.f_check_rdlc("rpt_cust.rdlc") = "no" Then
                        Me.Left = -20000
                        Me.Close()
                        Exit Try
                    End If
                    Dim str_id_addr_cust As String
                    Dim str_id_leg_cust As String
                    Dim str_id_bnk_cust As String
                    Dim str_comments_cust As String
                    If frm_01_mdi.ActiveMdiChild.Name = "frm_customers" Then
                        str_id_addr_cust = frm_customers.h_lbl_id_addr.Text
                        str_id_leg_cust = frm_customers.h_lbl_id_leg.Text
                        str_id_bnk_cust = frm_customers.h_lbl_id_bnk.Text
                        str_comments_cust = frm_customers.txt_1.Text
                    Else
                        str_id_addr_cust = frm_customers_cst.h_lbl_id_addr.Text
                        str_id_leg_cust = frm_customers_cst.h_lbl_id_leg.Text
                        str_id_bnk_cust = frm_customers_cst.h_lbl_id_bnk.Text
                        str_comments_cust = frm_customers_cst.txt_1.Text
                    End If
                    ' sub_rpt_cust receives the bnk value before the leg value, the reverse of the
                    ' order they are read above, so match parameters by position when editing
                    ' either side.
                    m_rpts.sub_rpt_cust(rpv, str_id_addr_cust, str_id_bnk_cust, str_id_leg_cust, str_comments_cust)
                Case "supp"
                    If m_rpts.f_check_rdlc("rpt_supp.rdlc") = "no" Then
                        Me.Left = -20000
                        Me.Close()
                        Exit Try
                    End If
                    Dim str_id_addr_supp As String
                    Dim str_id_leg_supp As String
                    Dim str_id_bnk_supp As String
                    Dim str_comments_supp As String
                    Dim str_id_supp As String
                    If frm_01_mdi.ActiveMdiChild.Name = "frm_suppliers" Then
                        str_id_supp = frm_suppliers.h_lbl_id.Text
                        str_id_addr_supp = frm_suppliers.h_lbl_id_addr.Text
                        str_id_leg_supp = frm_suppliers.h_lbl_id_leg.Text
                        str_id_bnk_supp = frm_suppliers.h_lbl_id_bnk.Text
                        str_comments_supp = frm_suppliers.txt_1.Text
                    Else
                        str_id_supp = frm_suppliers_cst.h_lbl_id.Text
                        str_id_addr_supp = frm_suppliers_cst.h_lbl_id_addr.Text
                        str_id_leg_supp = frm_suppliers_cst.h_lbl_id_leg.Text
                        str_id_bnk_supp = frm_suppliers_cst.h_lbl_id_bnk.Text
                        str_comments_supp = frm_suppliers_cst.txt_1.Text
                    End If
                    ' The supplier call uses the same bnk-before-leg order as the customer call,
                    ' with the supplier ID first.
                    m_rpts.sub_rpt_supp(rpv, str_id_supp, str_id_addr_supp, str_id_bnk_supp, str_id_leg_supp, str_comments_supp)
                Case "vat"
                    If m_rpts.f_check_rdlc("rpt_vat.rdlc") = "no" Then
                        Me.Left = -20000
                        Me.Close()
                        Exit Try
                    End If
                    ' The VAT report reads no MDI child: it takes gstr_pass_3 and the year text
                    ' from frm_ut_vat directly.
                    m_rpts.sub_rpt_vat(rpv, gstr_pass_3, frm_ut_vat.lst_year.Text)
            End Select
            With rpv
                ' This is reached only after a report was loaded or when no case matched, because
                ' the Exit Try paths skip it. Print layout with full-page zoom previews one whole
                ' page as it will print.
                .SetDisplayMode(DisplayMode.PrintLayout)
                .ZoomMode = ZoomMode.FullPage
            End With
            Me.Text = gstr_appli + " - " + lng.str_preview
        Catch ex As Exception
            ' Err.Description holds the caught exception's message. The form stays open with
            ' whatever the viewer had loaded before the failure.
            msg.sub_msg_000("frm_rpt / Load", Err.Description, gstr_appli)
        End Try
        ' This sits outside the Try, so the cursor is reset on every path: success, early close or
        ' error.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frm_rpt_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Opacity is a fraction from 0 to 1 and the setter clamps larger values, so 100 makes the
        ' form fully opaque once it has been shown.
        Me.Opacity = 100
    End Sub

    ''' <summary>
    ''' Places the window relative to dsgn.int_screen_w and int_screen_h, with its left edge at 20%
    ''' of the width, its top at 3% of the height, 60% of the width across and 95% of the height
    ''' tall. On a 1920x1080 screen that gives position (384, 32) and size 1152x1026.
    ''' </summary>
    Private Sub sub_dsgn_rpt()
        ' Mono (a host fault): an AutoSize form whose only child fills it lays itself out at 1x1.
        Me.AutoSize = False
        Me.Location = New System.Drawing.Point(CInt(dsgn.int_screen_w * 0.2), _
                                                    CInt(dsgn.int_screen_h * 0.03))
        Me.Width = CInt(dsgn.int_screen_w * 0.6)
        Me.Height = CInt(dsgn.int_screen_h * 0.95)
        ' The minimum size overrides smaller computed values. On a 1024x768 screen the width would
        ' be CInt(614.4) = 614, which is raised to 683, while the height of 730 is kept.
        Me.MinimumSize = New System.Drawing.Size(683, 692)
        ' Normal state keeps the location and size set above from being replaced by a maximized or
        ' minimized window.
        Me.WindowState = FormWindowState.Normal
        ' The viewer's minimum size equals the form's client area after the lines above, so the
        ' viewer does not get smaller than the window's starting size.
        rpv.MinimumSize = New System.Drawing.Size(Me.ClientSize.Width, Me.ClientSize.Height)
    End Sub
End Class
