' Partial class code for the supplier form that keeps its grids in step with a chosen supplier and
' sets the form up. sub_flt narrows every binding source held by m_bnd to one supplier id, then
' calls the services grid's DataBindingComplete handler directly so that grid's derived cells are
' refilled from the newly filtered rows. Paired CellEnter and Paint handlers clear the selection
' on the phone, mobile, fax, mail, contacts and services grids, so no row stays highlighted.
' Double-clicking the mail grid sends its current address to a mail routine, but only after a
' connection check. sub_start prepares the context menu, form and texts, and runs the m_bnd
' binding call last.
Imports System.Windows.Forms.Form
Imports Microsoft.VisualBasic

Partial Public Class frm_suppliers_cst
    Inherits frm_01_mod

    '------------------------------------------------------------------------------------------------------
    'DEFINING EVENT
    '------------------------------------------------------------------------------------------------------

    Private Sub dgv_services_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_services.DataBindingComplete
        ' Puts the names of the hidden language ids into the two combo columns and turns the stored y/n flags
        ' into checkbox states. It runs after every rebind, so each filter change repopulates
        ' these cells. A flag other than "y" or "n" leaves its checkbox as it was.
        For Each Row As DataGridViewRow In dgv_services.Rows
            'Language pair
            If Row.Cells("dgv_services_col_id_slng").Value >= 0 Then
                ' The hidden id goes to f_dgv_cbx together with the visible combo cell, and the
                ' result is written back into that cell; a negative id, such as -1, skips the call
                ' and leaves the cell as it was.
                Row.Cells("dgv_services_col_1").Value = m_varsys.fnc.f_dgv_cbx(Row.Cells("dgv_services_col_1"), Row.Cells("dgv_services_col_id_slng").Value)
            End If
            If Row.Cells("dgv_services_col_id_tlng").Value >= 0 Then
                Row.Cells("dgv_services_col_2").Value = m_varsys.fnc.f_dgv_cbx(Row.Cells("dgv_services_col_2"), Row.Cells("dgv_services_col_id_tlng").Value)
            End If
            'Formatting checkbox
            If Row.Cells("dgv_services_col_cons").Value = "n" Then
                Row.Cells("dgv_services_col_9").Value = False
            End If
            If Row.Cells("dgv_services_col_cons").Value = "y" Then
                Row.Cells("dgv_services_col_9").Value = True
            End If
            ' Same pattern as the flag above: the sim column drives checkbox column 10.
            If Row.Cells("dgv_services_col_sim").Value = "n" Then
                Row.Cells("dgv_services_col_10").Value = False
            End If
            If Row.Cells("dgv_services_col_sim").Value = "y" Then
                Row.Cells("dgv_services_col_10").Value = True
            End If
            ' The judge column drives checkbox column 11.
            If Row.Cells("dgv_services_col_judge").Value = "n" Then
                Row.Cells("dgv_services_col_11").Value = False
            End If
            If Row.Cells("dgv_services_col_judge").Value = "y" Then
                Row.Cells("dgv_services_col_11").Value = True
            End If
        Next
    End Sub
    Private Sub dgv_phone_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_phone.CellEnter
        ' Selection is cleared both on cell entry and on every repaint, so the highlight
        ' disappears after any redraw, while CurrentRow stays set.
        dgv_phone.ClearSelection()
    End Sub
    Private Sub dgv_phone_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_phone.Paint
        dgv_phone.ClearSelection()
    End Sub
    Private Sub dgv_mobil_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mobil.CellEnter
        dgv_mobil.ClearSelection()
    End Sub
    Private Sub dgv_mobil_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_mobil.Paint
        dgv_mobil.ClearSelection()
    End Sub
    Private Sub dgv_fax_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_fax.CellEnter
        dgv_fax.ClearSelection()
    End Sub
    Private Sub dgv_fax_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_fax.Paint
        dgv_fax.ClearSelection()
    End Sub
    Private Sub dgv_mail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mail.CellEnter
        dgv_mail.ClearSelection()
    End Sub
    Private Sub dgv_mail_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_mail.Paint
        dgv_mail.ClearSelection()
    End Sub
    ''' <summary>
    ''' Reads the address from CurrentRow, which ClearSelection leaves in place even though no row
    ''' looks selected.
    ''' </summary>
    Private Sub dgv_mail_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_mail.DoubleClick

        Dim l_strmail As String
        Dim l_bolcxn as Boolean

        '***Control if datagridview is filled
        If dgv_mail.Rows.Count = 0 Then
            ' With no rows there is no current row, so reading its cell would throw.
            Exit sub
        End If
        '***
        l_strmail = dgv_mail.CurrentRow.Cells("dgv_mail_col_1").Value.ToString
        '***Control connexion
        l_bolcxn = m_varsys.wb.f_check_connexion
        ' When the connection check fails, a message is shown and no mail routine is called.
        If Not l_bolcxn Then
            m_varsys.msg.sub_msg_001(m_varsys.gstr_appli)
        Else
            ' Passes the address, an empty second argument, and the application language and name.
            m_varsys.fnc.sub_send_mail(l_strmail, "", m_varsys.gstr_lng, m_varsys.gstr_appli)
        End If
    End Sub
    Private Sub dgv_contacts_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellEnter
        dgv_contacts.ClearSelection()
    End Sub
    Private Sub dgv_contacts_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_contacts.Paint
        dgv_contacts.ClearSelection()
    End Sub

    Private Sub dgv_services_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_services.CellEnter
        dgv_services.ClearSelection()
    End Sub
    Private Sub dgv_services_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_services.Paint
        dgv_services.ClearSelection()
    End Sub

    '=====================================================================================================
    'DEFINING SUBROUTINE
    '=====================================================================================================

    'subroutine to filter bindingsource
    Private Sub sub_flt(ByVal a_val_1 As String)

        Try
            ' Text that is not numeric, such as "" or "abc", leaves every filter unchanged, but
            ' the empty-source clearing below still runs.
            If IsNumeric(a_val_1) Then
                ' For example, "42" gives the filter [id_supp] = '42'. A value like "7.6" passes
                ' IsNumeric and CInt rounds it to 8. A number outside the Int32 range makes CInt
                ' throw before any filter is set.
                m_bnd.bnds_supp.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_addr.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_faddr.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_phone.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_fax.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_mobil.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_mail.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_cont.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_leg.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_bnk.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                m_bnd.bnds_srv.Filter = "[id_supp] = '" & CInt(a_val_1) & "'"
                ' Passing Nothing for both arguments is harmless because the handler reads neither
                ' sender nor e.
                dgv_services_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered
            End If
            ' Mono (a host fault): boxes bound to a source the filter leaves empty keep the previous supplier's text.
            For Each bnds As BindingSource In {m_bnd.bnds_addr, m_bnd.bnds_leg, m_bnd.bnds_bnk}
                ' Only the address, legal and bank sources are checked. For an empty one, every
                ' control bound through its currency manager gets empty text; sources with rows
                ' keep their bound values.
                If bnds.Count = 0 Then For Each b As Binding In bnds.CurrencyManager.Bindings : b.Control.Text = "" : Next
            Next
        Catch ex As Exception
            ' Err.Description carries the caught exception's message. Filters assigned before the
            ' failure stay in effect.
            m_varsys.msg.sub_msg_000("frm_suppliers_cst / sub_flt", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub
    'subroutine to start form
    Private Sub sub_start()
        ' Order of setup: context menu, form, language texts, then the mail grid, then binding.
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_mod)
        m_varsys.fnc.sub_start_frm(Me)
        m_lng.sub_txt_suppliers_cst
        ' Enabling the mail grid lets it raise the DoubleClick used to send mail.
        dgv_mail.Enabled = True
        ' Binding comes last, after the texts and control states above are in place.
        m_bnd.sub_bnd_supp_cst
    End Sub
End Class
