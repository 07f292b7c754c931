Partial Public Class frm_customers_mdf
    Inherits Bralenix.frm_01_mod

    Private Sub frm_customers_mdf_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing

    End Sub

    ''' <summary>
    ''' Base load runs first. Then the menu, handlers, look and record data are set up for this
    ''' form.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.frm_01_mod_Load(sender, e)

        '------------------------------------------------------------------------------------------------------------------
        ' load variables of the form
        '------------------------------------------------------------------------------------------------------------------

        ' switch off datagridview context menu
        ContextMenuStrip = cntm_mod

        ' - specific for each form
        cntm_mod_option.Visible = False
        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_close.Visible = False

        ' The menu's cancel and validate entries run the same handlers as the buttons, so both
        ' paths behave alike.
        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click
        AddHandler cntm_mod_validate.Click, AddressOf bt_validate_Click

        ' specs
        m_fonts.sub_fonts_customers_mdf()
        m_colors.sub_clr_customers_mdf()
        m_design.sub_dsgn_customers_mdf()

        '------------------------------------------------------------------------------------------------------------------
        ' form management
        '------------------------------------------------------------------------------------------------------------------

        ' start form
        sub_start()
        bnds_cont.Sort = "id_cont" ' Mono (a host fault): as in the add form, a contact ended by Return, sorted in by name before the others, moved the rows under the grid's current cell and the click put back (the next keys went nowhere or wrote over another contact); sorted by name again once saved

        ' stop if error
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            Me.Close()
            Exit Sub
        End If

        '------------------------------------------------------------------------------------------------------------------
        ' local loading
        '------------------------------------------------------------------------------------------------------------------

        ' ** filter database data in Static module *****************************************************************************
        sub_flt(m_varsys.gstr_pass_1)
        ' **********************************************************************************************************************

        ' ** check general data
        '   - regular - h_lbl_reg
        If h_lbl_reg.Text = "y" Then rb_regular.Checked = True
        '   - occasional - h_lbl_reg
        If h_lbl_reg.Text = "n" Then rb_occas.Checked = True
        '   - direct - h_lbl_direct
        If h_lbl_direct.Text = "y" Then cbx_direct.Checked = True
        '   - logistics - h_lbl_logo
        If h_lbl_logo.Text = "y" Then cbx_logo.Checked = True

        ' write subtitle in the form
        lbl_subtitle.Text = txt_1.Text

        ' load id
        lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)

        ' get 1rst msg arg
        str_id_cust = h_lbl_id.Text

        ' check date
        If IsDate(txt_rdate.Text) Then txt_rdate.Text = CDate(txt_rdate.Text).ToShortDateString

    End Sub

    ''' <summary>
    ''' Base Shown runs first. Then focus goes to txt_1 and the titles are revealed.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.frm_01_mod_Shown(sender, e)

        ' focus
        txt_1.Select()

        ' --- make everything visible
        lbl_title.Visible = True
        lbl_subtitle.Visible = True

        ' Any opacity of 1 or above shows the form fully opaque.
        Me.Opacity = 100

    End Sub

    ''' <summary>
    ''' Validates the date when focus leaves the box. An empty box is accepted, so the date is
    ''' optional.
    ''' </summary>
    Private Sub txt_rdate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_rdate.Leave

        '------------------------------------------------------------------------------------------------------------------
        ' subroutine called when leaving the text box
        '------------------------------------------------------------------------------------------------------------------
        ' variables
        Dim wstr_check As String ' check process

        '------------------------------------------------------------------------------------------------------------------
        ' check data
        '------------------------------------------------------------------------------------------------------------------
        ' exits if empty
        If Trim(txt_rdate.Text) = String.Empty Then
            Exit Sub : End If

        ' check date validty
        wstr_check = m_varsys.fnc.f_date_check(txt_rdate)

        ' check values
        Select Case wstr_check

            Case "ok"
                ' do nothing

            Case "exit"
                ' display message
                m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)
                Exit Sub

            ' Any other result is error text from the check and is shown as is.
            Case Else
                ' display message
                m_varsys.msg.sub_msg_000("jrmfnc / sub_date_check", wstr_check, m_varsys.gstr_appli)
                Exit Sub

        End Select

    End Sub

    ''' <summary>
    ''' Click fires only on a user action. Setting Checked during load does not raise it, so the
    ''' loaded flags are not rewritten. Mono (a host fault): EndEdit takes no value that code set
    ''' into a bound label, so each handler below writes its label into the row (WriteValue).
    ''' </summary>
    Private Sub rb_regular_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_regular.Click

        'regular
        h_lbl_reg.Text = "y"
        h_lbl_reg.DataBindings("Text").WriteValue()

    End Sub

    Private Sub rb_occas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_occas.Click

        'occasional
        h_lbl_reg.Text = "n"
        h_lbl_reg.DataBindings("Text").WriteValue()

    End Sub

    ''' <summary>
    ''' Click is raised after the check state has toggled, so Checked already holds the new value.
    ''' The hidden label always ends as "y" or "n".
    ''' </summary>
    Private Sub cbx_direct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbx_direct.Click

        'delvery to shipper
        If cbx_direct.Checked = True Then
            h_lbl_direct.Text = "y"
        Else
            h_lbl_direct.Text = "n"
        End If
        h_lbl_direct.DataBindings("Text").WriteValue()

    End Sub

    ''' <summary>
    ''' Same rule as direct delivery: the hidden label follows the new check state as "y" or "n".
    ''' </summary>
    Private Sub cbx_logo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbx_logo.Click

        'logistics
        If cbx_logo.Checked = True Then
            h_lbl_logo.Text = "y"
        Else
            h_lbl_logo.Text = "n"
        End If
        h_lbl_logo.DataBindings("Text").WriteValue()

    End Sub

    ''' <summary>
    ''' Deletes the rows checked in col_addr_sel from the address grid after the user confirms. The
    ''' other five delete handlers below follow the same steps on their own grid and check column.
    ''' </summary>
    Private Sub bt_dlt_addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_addr.Click
        '------------------------------------------------------------------------------------------------------------------
        ' delete addr row
        '------------------------------------------------------------------------------------------------------------------
        '
        ' << local declaration >>
        Dim wdgv_row As DataGridViewRow ' datagridview row
        ' flags
        Dim wint_msg As Integer ' window - answer
        ' connexions
        Dim icpt_addr As Integer ' connections for line deletion

        ' exit if no entry
        If dgv_addr.Rows.Count = 1 Then
            Exit Sub : End If

        ' check if at least one line selected
        icpt_addr = 0
        For Each wdgv_row In dgv_addr.Rows
            ' TrueValue of col_addr_sel is "1", so a checked cell converts to True (Mono, a host
            ' fault: its ticked cell holds True itself). A cell never ticked has no value and is skipped.
            If wdgv_row.Cells.Item("col_addr_sel").Value = True Then
                icpt_addr += 1 : End If
        Next

        ' stop if nothing selected
        If icpt_addr < 1 Then

            ' display message
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub : End If

        ' verify if user wants to delete the line
        wint_msg = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)

        ' unselect all rows if No pressed
        If wint_msg = MsgBoxResult.No Then

            ' unselect all rows
            For Each wdgv_row In dgv_addr.Rows

                ' unselect row
                wdgv_row.Cells.Item("col_addr_sel").Value = 0

            Next

            ' else : delete selected rows
        Else

            ' delete selected rows
            Try

                ' delete the ticked rows
                m_bnd.sub_dgv_dlt_sel(dgv_addr, "col_addr_sel")

                ' error
            Catch ex As Exception

                ' display message
                m_varsys.msg.sub_msg_000("frm_customers_mdf / bt_delete - addresse", Err.Description, m_varsys.gstr_appli)
                Exit Sub

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the address delete, on dgv_faddr with col_faddr_sel.
    ''' </summary>
    Private Sub bt_dlt_faddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_faddr.Click
        '------------------------------------------------------------------------------------------------------------------
        ' delete faddr row
        '------------------------------------------------------------------------------------------------------------------
        '
        ' << local declaration >>
        Dim wdgv_row As DataGridViewRow ' datagridview row
        ' flags
        Dim wint_msg As Integer ' window - answer
        ' connexions
        Dim icpt_faddr As Integer ' connections for line deletion

        ' exit if no entry
        If dgv_faddr.Rows.Count = 1 Then
            Exit Sub : End If

        ' check if at least one line selected
        icpt_faddr = 0
        For Each wdgv_row In dgv_faddr.Rows
            If wdgv_row.Cells.Item("col_faddr_sel").Value = True Then
                icpt_faddr += 1 : End If
        Next

        ' stop if nothing selected
        If icpt_faddr < 1 Then

            ' display message
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub : End If

        ' verify if user wants to delete the line
        wint_msg = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)

        ' unselect all rows if No pressed
        If wint_msg = MsgBoxResult.No Then

            ' unselect all rows
            For Each wdgv_row In dgv_faddr.Rows

                ' unselect row
                wdgv_row.Cells.Item("col_faddr_sel").Value = 0

            Next

            ' else : delete selected rows
        Else

            ' delete selected rows
            Try

                ' delete the ticked rows
                m_bnd.sub_dgv_dlt_sel(dgv_faddr, "col_faddr_sel")

                ' error
            Catch ex As Exception

                ' display message
                m_varsys.msg.sub_msg_000("frm_customers_mdf / bt_delete - faddresse", Err.Description, m_varsys.gstr_appli)
                Exit Sub

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the address delete, on dgv_phone with col_phone_sel.
    ''' </summary>
    Private Sub bt_dlt_phone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_phone.Click
        '------------------------------------------------------------------------------------------------------------------
        ' delete phone row
        '------------------------------------------------------------------------------------------------------------------
        '
        ' << local declaration >>
        Dim wdgv_row As DataGridViewRow ' datagridview row
        ' flags
        Dim wint_msg As Integer ' window - answer
        ' connexions
        Dim icpt_phone As Integer ' connections for line deletion

        ' exit if no entry
        If dgv_phone.Rows.Count = 1 Then
            Exit Sub : End If

        ' check if at least one line selected
        icpt_phone = 0
        For Each wdgv_row In dgv_phone.Rows
            If wdgv_row.Cells.Item("col_phone_sel").Value = True Then
                icpt_phone += 1 : End If
        Next

        ' stop if nothing selected
        If icpt_phone < 1 Then

            ' display message
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub : End If

        ' verify if user wants to delete the line
        wint_msg = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)

        ' unselect all rows if No pressed
        If wint_msg = MsgBoxResult.No Then

            ' unselect all rows
            For Each wdgv_row In dgv_phone.Rows

                ' unselect row
                wdgv_row.Cells.Item("col_phone_sel").Value = 0

            Next

            ' else : delete selected rows
        Else

            ' delete selected rows
            Try

                ' delete the ticked rows
                m_bnd.sub_dgv_dlt_sel(dgv_phone, "col_phone_sel")

                ' error
            Catch ex As Exception

                ' display message
                m_varsys.msg.sub_msg_000("frm_customers_mdf / bt_delete - phone", Err.Description, m_varsys.gstr_appli)
                Exit Sub

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the address delete, on dgv_fax with col_fax_sel.
    ''' </summary>
    Private Sub bt_dlt_fax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_fax.Click
        '------------------------------------------------------------------------------------------------------------------
        ' delete fax row
        '------------------------------------------------------------------------------------------------------------------
        '
        ' << local declaration >>
        Dim wdgv_row As DataGridViewRow ' datagridview row
        ' flags
        Dim wint_msg As Integer ' window - answer
        ' connexions
        Dim icpt_fax As Integer ' connections for line deletion

        ' exit if no entry
        If dgv_fax.Rows.Count = 1 Then
            Exit Sub : End If

        ' check if at least one line selected
        icpt_fax = 0
        For Each wdgv_row In dgv_fax.Rows
            If wdgv_row.Cells.Item("col_fax_sel").Value = True Then
                icpt_fax += 1 : End If
        Next

        ' stop if nothing selected
        If icpt_fax < 1 Then

            ' display message
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub : End If

        ' verify if user wants to delete the line
        wint_msg = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)

        ' unselect all rows if No pressed
        If wint_msg = MsgBoxResult.No Then

            ' unselect all rows
            For Each wdgv_row In dgv_fax.Rows

                ' unselect row
                wdgv_row.Cells.Item("col_fax_sel").Value = 0

            Next

            ' else : delete selected rows
        Else

            ' delete selected rows
            Try

                ' delete the ticked rows
                m_bnd.sub_dgv_dlt_sel(dgv_fax, "col_fax_sel")

                ' error
            Catch ex As Exception

                ' display message
                m_varsys.msg.sub_msg_000("frm_customers_mdf / bt_delete - fax", Err.Description, m_varsys.gstr_appli)
                Exit Sub

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the address delete, on dgv_mail with col_mail_sel.
    ''' </summary>
    Private Sub bt_dlt_mail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_mail.Click
        '------------------------------------------------------------------------------------------------------------------
        ' delete mail row
        '------------------------------------------------------------------------------------------------------------------
        '
        ' << local declaration >>
        Dim wdgv_row As DataGridViewRow ' datagridview row
        ' flags
        Dim wint_msg As Integer ' window - answer
        ' connexions
        Dim icpt_mail As Integer ' connections for line deletion

        ' exit if no entry
        If dgv_mail.Rows.Count = 1 Then
            Exit Sub : End If

        ' check if at least one line selected
        icpt_mail = 0
        For Each wdgv_row In dgv_mail.Rows
            If wdgv_row.Cells.Item("col_mail_sel").Value = True Then
                icpt_mail += 1 : End If
        Next

        ' stop if nothing selected
        If icpt_mail < 1 Then

            ' display message
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub : End If

        ' verify if user wants to delete the line
        wint_msg = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)

        ' unselect all rows if No pressed
        If wint_msg = MsgBoxResult.No Then

            ' unselect all rows
            For Each wdgv_row In dgv_mail.Rows

                ' unselect row
                wdgv_row.Cells.Item("col_mail_sel").Value = 0

            Next

            ' else : delete selected rows
        Else

            ' delete selected rows
            Try

                ' delete the ticked rows
                m_bnd.sub_dgv_dlt_sel(dgv_mail, "col_mail_sel")

                ' error
            Catch ex As Exception

                ' display message
                m_varsys.msg.sub_msg_000("frm_customers_mdf / bt_delete - mail", Err.Description, m_varsys.gstr_appli)
                Exit Sub

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the address delete, on dgv_mobil with col_mobil_sel.
    ''' </summary>
    Private Sub bt_dlt_mobil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_mobil.Click
        '------------------------------------------------------------------------------------------------------------------
        ' delete mobil row
        '------------------------------------------------------------------------------------------------------------------
        '
        ' << local declaration >>
        Dim wdgv_row As DataGridViewRow ' datagridview row
        ' flags
        Dim wint_msg As Integer ' window - answer
        ' connexions
        Dim icpt_mobil As Integer ' connections for line deletion

        ' exit if no entry
        If dgv_mobil.Rows.Count = 1 Then
            Exit Sub : End If

        ' check if at least one line selected
        icpt_mobil = 0
        For Each wdgv_row In dgv_mobil.Rows
            If wdgv_row.Cells.Item("col_mobil_sel").Value = True Then
                icpt_mobil += 1 : End If
        Next

        ' stop if nothing selected
        If icpt_mobil < 1 Then

            ' display message
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub : End If

        ' verify if user wants to delete the line
        wint_msg = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)

        ' unselect all rows if No pressed
        If wint_msg = MsgBoxResult.No Then

            ' unselect all rows
            For Each wdgv_row In dgv_mobil.Rows

                ' unselect row
                wdgv_row.Cells.Item("col_mobil_sel").Value = 0

            Next

            ' else : delete selected rows
        Else

            ' delete selected rows
            Try

                ' delete the ticked rows
                m_bnd.sub_dgv_dlt_sel(dgv_mobil, "col_mobil_sel")

                ' error
            Catch ex As Exception

                ' display message
                m_varsys.msg.sub_msg_000("frm_customers_mdf / bt_delete - mobil", Err.Description, m_varsys.gstr_appli)
                Exit Sub

            End Try

        End If

    End Sub

End Class
