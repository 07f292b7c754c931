Partial Public Class frm_customers_mdf
    Inherits frm_01_mod

#Region "Start"
    Private Sub sub_start()
        '___________________________________________________________Menu Clic droit 
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_mod)
        '__________________________________________________________Affichage du formulaire
        m_varsys.fnc.sub_start_frm(Me)
        '____________________________________________________________________________
        '______________________________________________________________________Start
        '____________________________________________________________________________

        '______________________________________________________________________langue
        m_lng.sub_txt_customers_mdf()

        '______________________________________________________________________Max Lg
        m_maxlgt.sub_maxlgt_cust_mdf()
        '______________________________________________________________________Binding
        m_bnd.sub_bnd_cust_mdf()

    End Sub
#End Region

#Region "Default Datagrid"

    ''' <summary>
    ''' The new row's number is one more than the highest id_mobil in the whole table, not only
    ''' among this customer's rows, because Compute ignores the binding source filter. For example,
    ''' if the highest is 7, the new row gets 8. An empty table starts at 1.
    ''' </summary>
    Private Sub dgv_mobil_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mobil.DefaultValuesNeeded
        ' Default Data Grid Flag
        If IsDBNull(m_bnd.ds.tbl_mobil.Compute("Max(id_mobil)", Nothing)) Then
            e.Row.Cells("dgv_mobil_col_id").Value = 1
        Else
            Dim row_result As Integer = CInt(m_bnd.ds.tbl_mobil.Compute("Max(id_mobil)", Nothing))
            row_result = row_result + 1
            e.Row.Cells("dgv_mobil_col_id").Value = row_result
        End If
    End Sub

    ''' <summary>
    ''' Same numbering as the mobile grid: the highest id_phone in the whole table plus one, or 1
    ''' when the table is empty.
    ''' </summary>
    Private Sub dgv_phone_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_phone.DefaultValuesNeeded
        ' Default Data Grid Flag
        If IsDBNull(m_bnd.ds.tbl_phone.Compute("Max(id_phone)", Nothing)) Then
            e.Row.Cells("dgv_phone_col_id").Value = 1
        Else
            Dim row_result As Integer = CInt(m_bnd.ds.tbl_phone.Compute("Max(id_phone)", Nothing))
            row_result = row_result + 1
            e.Row.Cells("dgv_phone_col_id").Value = row_result
        End If
    End Sub

    ''' <summary>
    ''' Same numbering for contacts, based on the highest id_cont across every customer.
    ''' </summary>
    Private Sub dgv_contacts_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_contacts.DefaultValuesNeeded
        ' Default Data Grid Flag
        If IsDBNull(m_bnd.ds.tbl_cont.Compute("Max(id_cont)", Nothing)) Then
            e.Row.Cells("dgv_contacts_col_id").Value = 1
        Else
            Dim row_result As Integer = CInt(m_bnd.ds.tbl_cont.Compute("Max(id_cont)", Nothing))
            row_result = row_result + 1
            e.Row.Cells("dgv_contacts_col_id").Value = row_result
        End If
    End Sub

    ''' <summary>
    ''' Same numbering for legal rows, based on the highest id_leg.
    ''' </summary>
    Private Sub dgv_leg_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_leg.DefaultValuesNeeded
        ' Default Data Grid Flag
        If IsDBNull(m_bnd.ds.tbl_leg.Compute("Max(id_leg)", Nothing)) Then
            e.Row.Cells("leg_id_leg").Value = 1
        Else
            Dim row_result As Integer = CInt(m_bnd.ds.tbl_leg.Compute("Max(id_leg)", Nothing))
            row_result = row_result + 1
            e.Row.Cells("leg_id_leg").Value = row_result
        End If
    End Sub

    ''' <summary>
    ''' Same numbering for bank rows, based on the highest id_bnk.
    ''' </summary>
    Private Sub dgv_bnk_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_bnk.DefaultValuesNeeded
        ' Default Data Grid Flag
        If IsDBNull(m_bnd.ds.tbl_bnk.Compute("Max(id_bnk)", Nothing)) Then
            e.Row.Cells("bnk_id").Value = 1
        Else
            Dim row_result As Integer = CInt(m_bnd.ds.tbl_bnk.Compute("Max(id_bnk)", Nothing))
            row_result = row_result + 1
            e.Row.Cells("bnk_id").Value = row_result
        End If
    End Sub

#End Region

#Region "Filtre"
    ''' <summary>
    ''' Limits every binding source to one customer. A non-numeric id leaves the current filters
    ''' unchanged.
    ''' </summary>
    Private Sub sub_flt(ByVal a_id As Object)
        Try
            If IsNumeric(a_id) Then

                ' CInt rounds a fractional id, so "12.6" filters on 13.
                m_bnd.bnds_cust.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                ' Addresses, contacts, legal and bank rows also need id_supp to be 0. The other
                ' lists match on id_cust alone.
                m_bnd.bnds_addr.Filter = "[id_cust] = '" & CInt(a_id) & "' AND [id_supp] = '0'"
                m_bnd.bnds_faddr.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_phone.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_fax.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_mobil.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_mail.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_cont.Filter = "[id_cust] = '" & CInt(a_id) & "' AND [id_supp] = '0'"
                m_bnd.bnds_leg.Filter = "[id_cust] = '" & CInt(a_id) & "' AND [id_supp] = '0'"
                m_bnd.bnds_bnk.Filter = "[id_cust] = '" & CInt(a_id) & "' AND [id_supp] = '0'"
            End If
        Catch ex As Exception
            ' The error is only shown and not passed on, so some filters may be new and others
            ' still old.
            m_varsys.msg.sub_msg_000("frm_customers_mdf / bt_sub_flt", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub
#End Region

#Region "sub_cancel"
    ''' <summary>
    ''' Each pending edit is cancelled before its table is reloaded from the adapter. If one step
    ''' fails, the tables after it are not reloaded.
    ''' </summary>
    Private Sub sub_cancel()
        Try
            ' Mono (a host fault): each grid, rebuilt by a reload below, wrote its cell in edit into the row put at its place
            ' and moved onto its new row, a blank record that Validate stored. A row half typed is cancelled (m_bnd.sub_dgv_cancel)
            ' before its grid's new row is taken away: after, the grid dropped a stored row too and crashed at the next row typed.
            ' The grid is read only first: the record its new row made after a row ended by Return, cancelled, put it on that row, in edit
            ' (EditOnEnter); the reload left it with no row but that box, and the next click ended the program.
            For Each dgv As DataGridView In {dgv_addr, dgv_faddr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk} : dgv.ReadOnly = True : m_bnd.sub_dgv_cancel(dgv) : dgv.AllowUserToAddRows = False : Next

            ' cancel cust
            m_bnd.bnds_cust.CancelEdit()
            m_bnd.adpt_cust.Fill(m_bnd.ds.tbl_cust)
            ' cancel adres
            m_bnd.bnds_addr.CancelEdit()
            m_bnd.adpt_addr.Fill(m_bnd.ds.tbl_addr)
            ' cancel factdres
            m_bnd.bnds_faddr.CancelEdit()
            m_bnd.adpt_faddr.Fill(m_bnd.ds.tbl_faddr)
            ' cancel tel
            m_bnd.bnds_phone.CancelEdit()
            m_bnd.adpt_phone.Fill(m_bnd.ds.tbl_phone)
            ' cancel mobil
            m_bnd.bnds_mobil.CancelEdit()
            m_bnd.adpt_mobil.Fill(m_bnd.ds.tbl_mobil)
            ' cancel fax
            m_bnd.bnds_fax.CancelEdit()
            m_bnd.adpt_fax.Fill(m_bnd.ds.tbl_fax)
            ' cancel mail
            m_bnd.bnds_mail.CancelEdit()
            m_bnd.adpt_mail.Fill(m_bnd.ds.tbl_mail)
            ' cancel cont
            m_bnd.bnds_cont.CancelEdit()
            m_bnd.adpt_cont.Fill(m_bnd.ds.tbl_cont)
            ' cancel leg
            m_bnd.bnds_leg.CancelEdit()
            m_bnd.adpt_leg.Fill(m_bnd.ds.tbl_leg)
            ' cancel bnk
            m_bnd.bnds_bnk.CancelEdit()
            m_bnd.adpt_bnk.Fill(m_bnd.ds.tbl_bnk)

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''Filtre
            sub_flt(str_id_cust)
            For Each dgv As DataGridView In {dgv_addr, dgv_faddr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk} : dgv.ReadOnly = False : dgv.AllowUserToAddRows = True : Next

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_customers_mdf / sub_cancel", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub
#End Region

End Class
