Partial Public Class frm_orders_mdf
    Inherits Bralenix.frm_01_mod

    Public WithEvents pct_faddr_right As System.Windows.Forms.PictureBox
    Public WithEvents pct_faddr_left As System.Windows.Forms.PictureBox
    Public WithEvents dgv_detail As System.Windows.Forms.DataGridView

#Region "MDI : form closing"

    Private Sub frm_orders_mdf_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' form disposal
        ' Mono (a host fault): a disposed list box still follows its binding source, whose later changes ran sub_flt here.
        lst_customers.DataSource = Nothing
        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing
    End Sub

#End Region

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        ' that form can be opened from the subform "detail"
        ' that is why the following "if" loop is required.

        ' all relevant data from "detail" are already displayed in the DGV.
        ' no need to redisplay them. So the form is avoided to be displayed.
        Dim str_invoice_nb As String = Trim(frm_orders.txt_invoice_nb.Text)
        ' Trim makes an invoice number of only spaces count as empty, so the order still opens.
        If str_invoice_nb <> "" Then
            ' Moving the form far off screen keeps it from flashing up while the invoice message
            ' shows and the form closes.
            Me.Left = -20000

            ' show message "after invoice, no modification of the order possible"
            msg.sub_msg_333(str_invoice_nb, gstr_appli)

            ' call the statement after the "MyBase.AppliLoad" command,
            ' in order to avoid several frm_temp above each other
            txt_1.CausesValidation = False ' Mono (a host fault): its Close validates every box, and the number box, not yet filled, was refused (as frm_estimates_mdf)
            Me.Close()
        Else

            ' define the criteria for the <bnds_prch> binding source
            ' same criteria as for "frm_orders/ dgv_detail_orders"
            Dim id_ord As String = frm_orders.h_lbl_id.Text
            ' The order id is quoted as text in the filter, matching the filter used for the
            ' detail grid of frm_orders, so both show the same detail rows.
            m_bnd.bnds_prch.Filter = "[id_ord] = " & "'" & id_ord & "'"

            ' count the number of detail
            Dim int_det_count As Integer
            ' The count is read after the filter is set, so it holds only this order's detail
            ' rows.
            int_det_count = m_bnd.bnds_prch.Count

            ' show a message showing the number of detail
            If int_det_count > 0 Then
                ' The message appears only when the order already has detail rows.
                msg.sub_msg_339(gstr_appli)
            End If

            ' button "modify" for the title bar of the form
            cntm_mod_option.Text = lng.str_supp & "?"

            ' invisible button for the title bar of the form
            cntm_mod_print.Visible = False
            cntm_mod_preview.Visible = False
            cntm_mod_close.Visible = False

            ' The title bar menu entries run the same handlers as the cancel and validate buttons.
            AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click
            AddHandler cntm_mod_validate.Click, AddressOf bt_validate_Click

            ' applicaiton of the fonts
            sub_fonts_orders_mdf()

            ' applicaiton of the colors
            sub_clr_orders_mdf()

            ' apply the design for all the items
            ' depending on the color and font already defined
            sub_dsgn_orders_mdf()

            ' subroutine for initiating the modification of the form
            sub_start()

            ' if the start-form is invisible, i.e. gstr_error = "error"
            If gstr_error = "error" Then

                ' return the value of gstr_error to the initial one
                gstr_error = ""

                ' cancel the form mod (close the mod form) 
                ' because some variables (i.e. str_ord_nb) are not defined
                Me.Close()
                Exit Sub
            End If

            ' define the occassion or regular customer
            Dim int_cust As Integer = 0
            ' A customer counts as regular only if its id matches and cust_reg is 'y'. Any other
            ' customer gives a count of 0.
            m_bnd.bnds_cust.Filter = _
            "[id_cust] = '" & frm_orders.h_lbl_id_cust.Text & "' AND " & _
            "[cust_reg] = 'y'"
            int_cust = m_bnd.bnds_cust.Count

            ' form_addresses_delivery / List box
            Select Case int_cust
                ' Only counts of 1 and 0 are handled. Any other count leaves both radio buttons
                ' unchanged.
                Case 1
                    Me.rb_regular.Checked = True
                    ' PerformClick runs the button's click handler, which setting Checked alone
                    ' does not do.
                    Me.rb_regular.PerformClick()
                Case 0
                    Me.rb_occas.Checked = True
                    Me.rb_occas.PerformClick()
            End Select

            ' Default values are set first, then the lists are filtered, then the address and
            ' contact boxes are checked. The checks read the filtered lists.
            sub_dft_values()

            sub_flt()

            sub_chk_faddr()
            sub_chk_contact()

            ' If a done date is already filled in, focus goes there. Otherwise it goes to the
            ' order date.
            If txt_done_date.Text <> String.Empty Then
                txt_done_date.Select()
            Else
                txt_date.Select()
            End If

            ' Only text that parses as a date is reformatted. For example, a stored date and time
            ' becomes the short date of the current culture. Text that is not a date is left as
            ' typed.
            If IsDate(txt_date.Text) = True Then
                txt_date.Text = CDate(txt_date.Text).ToShortDateString
            End If

            If IsDate(txt_due_date.Text) = True Then
                txt_due_date.Text = CDate(txt_due_date.Text).ToShortDateString
            End If

            If IsDate(txt_done_date.Text) = True Then
                txt_done_date.Text = CDate(txt_done_date.Text).ToShortDateString
            End If
            m_bnd.bnds_ord.Current.Row.BeginEdit() ' Mono (a host fault): a row not in edit puts its stored values back into every bound box at each value written into it (the totals the lines gave, once a stored date that is no date is emptied)

        End If
    End Sub

    ''' <summary>
    ''' The order number is taken from the first text box only after the load has filled it.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        ' define the value of the 1st text box of this form
        str_ord_nb = txt_1.Text

        ' the labels which are not visible up to now
        lbl_title.Visible = True
        lbl_subtitle.Visible = True

        Me.Opacity = 100

        ' visible bt_dlt if rows
        If dgv_detail.Rows.Count < 1 Then
            ' The delete button is shown only when the grid has at least one row.
            bt_dlt.Visible = False
        Else
            bt_dlt.Visible = True
        End If

        ' visible bt_dlt_cst if rows
        If dgv_detail_costs.Rows.Count < 1 Then
            bt_dlt_cst.Visible = False
        Else
            bt_dlt_cst.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only keys typed into the rate and quantity columns of either grid are changed. With "EN",
    ''' typing "12,5" gives "12.5". With any other language, "12.5" gives "12,5". Keys typed
    ''' elsewhere pass through unchanged.
    ''' </summary>
    Private Sub frm_orders_mdf_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' for the datagridview <dgv_detail>
        ' change "," into "." if the language is English
        ' change "." into "," if the language is French
        If dgv_detail.ContainsFocus = True AndAlso dgv_detail.CurrentCell IsNot Nothing Then ' Mono (a host fault): as frm_orders_add_KeyPress

            ' Total Dt / column Rate
            ' Total Dt / column Quantity
            If dgv_detail.CurrentCell.ColumnIndex = 3 Or _
            dgv_detail.CurrentCell.ColumnIndex = 4 Then
                Select Case gstr_lng
                    Case "EN"
                        If e.KeyChar = "," Then
                            e.KeyChar = "."c
                        End If
                    Case Else
                        If e.KeyChar = "." Then
                            e.KeyChar = ","c
                        End If
                End Select
            End If
        End If

        ' The costs grid uses the next two column indexes for its rate and quantity.
        If dgv_detail_costs.ContainsFocus = True AndAlso dgv_detail_costs.CurrentCell IsNot Nothing Then
            ' Total Ct / column Rate
            ' Total Ct / column Quantity
            If dgv_detail_costs.CurrentCell.ColumnIndex = 4 Or _
            dgv_detail_costs.CurrentCell.ColumnIndex = 5 Then
                Select Case gstr_lng
                    Case "EN"
                        If e.KeyChar = "," Then
                            e.KeyChar = "."c
                        End If
                    Case Else
                        If e.KeyChar = "." Then
                            e.KeyChar = ","c
                        End If
                End Select
            End If
        End If

    End Sub

    Private Sub frm_orders_mdf_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        m_bnd.sub_dgv_list_key(If(dgv_detail.ContainsFocus, dgv_detail, dgv_detail_costs), e, Sub() dgv_MouseDown(Nothing, Nothing))
    End Sub
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim e As New KeyEventArgs(keyData) : frm_orders_mdf_KeyDown(Me, e) ' Mono (a host fault): its grid takes Shift+Tab, and Up in edit, before KeyDown (m_bnd.sub_dgv_list_key)
        Return e.Handled OrElse MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub lst_customers_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_customers.SelectedValueChanged
        ' keep the id of the selected customer
        If Not IsNothing(Me.lst_customers.SelectedValue) Then
            ' When no customer is selected, the id is set to "0" so that the label is never empty.
            h_lbl_id_cust.Text = Me.lst_customers.SelectedValue.ToString
        Else
            h_lbl_id_cust.Text = "0"
        End If

        ' The lists are filtered again for the new customer before the address and contact boxes
        ' are checked.
        sub_flt()
        sub_chk_faddr()
        sub_chk_contact()

        ' assign the temporary value from 
        If IsNumeric(h_id_addr.Text) = True Then
            ' The address id is copied only when the temporary value is numeric. Otherwise the
            ' previous id stays.
            h_lbl_id_addr.Text = h_id_addr.Text
        End If

        ' The billing address id is copied only when the separate billing address box is checked.
        If chk_faddr.Checked = True Then
            If IsNumeric(h_id_faddr.Text) = True Then
                h_lbl_id_faddr.Text = h_id_faddr.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' When no contact is selected, the filter and the stored contact id are both left unchanged.
    ''' </summary>
    Private Sub lst_contacts_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_contacts.SelectedValueChanged
        ' if contact list <lst_contact.SelectedValue> is not empty
        ' then catch the id number <id_cont> in this column
        If Not IsNothing(lst_contacts.SelectedValue) Then
            ' define the filter for the binding sources of this form
            m_bnd.bnds_cont.Filter = _
            "[id_cont] = '" & CInt(lst_contacts.SelectedValue) & "'"

            ' recording of the id_cont_fac for this invoice 
            h_lbl_id_cont.Text = lst_contacts.SelectedValue.ToString
        End If
    End Sub

End Class
