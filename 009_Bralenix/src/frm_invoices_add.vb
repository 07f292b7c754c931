' Creates an invoice from the orders whose ord_flt is "y": gstr_pass_1 picks "spr", which bills
' the first flagged order alone, or "glb", which bills every flagged order on one invoice. Loading
' binds the sources and then fills in defaults: the next id, a proposed number, and the project,
' customer reference and total taken from the order grid. The number box is checked for length,
' for a numeric tail and for duplicates. Validating saves the record, links the order and detail
' rows to it, sets their flag to "d" and restores the parent MDI form, while cancelling sets the
' pending flags to "d" as well.
Imports Bralenix.ds_frm

Public Class frm_invoices_add

    ''' <summary>
    ''' Number proposed by sub_dft_values; txt_1_Validated puts it back whenever a typed number is
    ''' rejected, and treats an unchanged number as already checked.
    ''' </summary>
    Dim str_inv_nb As String = ""
    ''' <summary>
    ''' Next invoice id kept as a string; it is written into h_lbl_id and into the id_inv column of
    ''' the linked order and detail rows.
    ''' </summary>
    Dim str_id_inv As String = ""
    ''' <summary>
    ''' Id of the first flagged order in the grid; only sub_spr uses it to find the order and detail
    ''' rows to link.
    ''' </summary>
    Dim str_id_ord As String = ""

#Region "                    INITIATING FORM                                        "
    ''' <summary>
    ''' Clearing both pass values stops the next opening of this form from inheriting the previous
    ''' mode and order filter.
    ''' </summary>
    Private Sub frm_invoices_add_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        gstr_pass_1 = ""
        gstr_pass_2 = ""
    End Sub
    ''' <summary>
    ''' sub_start must run before sub_dft_values because the defaults read the bound grids and
    ''' lists; an "error" flag raised during start-up is reset before the form closes.
    ''' </summary>
    Friend Overrides Sub frm_01_add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_add_Load(sender, e)
        sub_fonts_invoices_add()
        sub_clr_invoices_add()
        sub_dsgn_invoices_add()
        sub_start()
        If gstr_error = "error" Then : gstr_error = "" : Me.Close() : End If
        sub_dft_values()
    End Sub
    ''' <summary>
    ''' Focus and visibility are set only once the form is shown; sub_visibility sets Opacity to 0
    ''' again when the form is dismissed.
    ''' </summary>
    Private Sub frm_invoices_add_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txt_project.Focus()                                        'FOCUS
        lbl_title.Visible = True                                   'SHOW TITLE
        lbl_type.Visible = True                                    'SHOW TYPE
        Me.Opacity = 100                                           'SHOW FORM
    End Sub
#End Region

#Region "                    TEXTBOX/ CBO/ BTN EVENTS                               "
    Private Sub lst_vat_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_vat.SelectedValueChanged
        If IsNothing(lst_vat.SelectedValue) = True Then
        Else
        End If
    End Sub
    ''' <summary>
    ''' A selected value of 0 means the term is typed freely in txt_term, so focus moves there; any
    ''' other value clears the free text so only one term source is kept.
    ''' </summary>
    Private Sub lst_term_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_term.SelectedValueChanged
        If IsNumeric(lst_term.SelectedValue) = True Then
            h_lbl_id_terms.Text = lst_term.SelectedValue.ToString
            If lst_term.SelectedValue = 0 Then : txt_term.Focus()
            Else : txt_term.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Typing a term sets the list to 0; the SelectedValueChanged handler then copies 0 into
    ''' h_lbl_id_terms.
    ''' </summary>
    Private Sub txt_term_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_term.Leave
        If Trim(txt_term.Text) = String.Empty Then
        Else : lst_term.SelectedValue = 0
        End If
    End Sub
    ''' <summary>
    ''' The save paths switch CausesValidation off just before they close the form, so leaving the
    ''' box switches it back on and txt_1_Validated keeps running.
    ''' </summary>
    Friend Overrides Sub txt_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Leave(sender, e)
        txt_1.CausesValidation = True
    End Sub
    ''' <summary>
    ''' Checks the number in order: not blank, at least 3 characters, last 3 characters all digits,
    ''' then not a duplicate; for example "2024-017" passes with tail 17, while "AB" fails the
    ''' length check.
    ''' </summary>
    Friend Overrides Sub txt_1_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Validated(sender, e)
        Try                                                         'NUMBER CONTROLS
            If Trim(txt_1.Text) = String.Empty Or IsNothing(txt_1.Text) = True Then
                msg.sub_msg_011(gstr_appli)                         'EMPTY CONTROL
                txt_1.Focus() : txt_1.Text = str_inv_nb : Exit Sub
            End If
            If txt_1.Text.Length < 3 Then                           'MIN LENGHT CONTROL           
                msg.sub_msg_013("3", gstr_appli)
                txt_1.Focus() : txt_1.Text = str_inv_nb : Exit Sub
            End If
            ' Any of these signs turns the tail into "AAA", which the digit-only parse below
            ' rejects; for example "INV-12" gives "-12" and fails.
            Dim str3 As String = txt_1.Text.Substring(txt_1.Text.Length - 3)    'LAST 3 DIGITS
            If str3.Contains("-") OrElse str3.Contains("+") _
            OrElse str3.Contains("/") OrElse str3.Contains("*") Then : str3 = "AAA" : End If    'SIGN CONTROLS
            Dim intlast3 As Integer
            ' NumberStyles.None accepts digits only, so a space, a sign, or a decimal or thousands
            ' separator in the last 3 characters also fails.
            If Integer.TryParse(str3, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, intlast3) = False Then        'MUST BE INT
                msg.sub_msg_014(gstr_appli)
                txt_1.Focus() : txt_1.Text = str_inv_nb : Exit Sub
            End If
            'NO CHANGE
            If Trim(txt_1.Text) = str_inv_nb Then : txt_date.Focus() : Exit Sub : End If
            'CHECK IF DOCUMENT ALREADY EXISTS
            Dim id_inv = 0
            ' The filter is cleared so Find searches every invoice, not just the rows of one year;
            ' Find returns a row index, or -1 when the number is free.
            bnds_inv_lst.Filter = "" : Dim inv_nb As String = Trim(txt_1.Text)
            id_inv = bnds_inv_lst.Find("inv_nb", inv_nb)
            If id_inv <> -1 Then
                Dim my_ans As Integer = msg.f_msg_016(gstr_appli)   'ALREADY EXISTS
                ' On No the proposed number comes back; any other answer keeps the duplicate number.
                If my_ans = vbNo Then : txt_1.Text = str_inv_nb 'CANCEL
                    txt_date.Focus()
                Else : txt_date.Focus()
                End If
            End If
        Catch ex As Exception
            ' On any exception the proposed number is restored, so the box never keeps an
            ' unchecked value.
            msg.sub_msg_000("frm_invoices_add / txt_1_validated", Err.Description, gstr_appli)
            txt_1.Text = str_inv_nb : Exit Sub
        End Try
    End Sub
    Private Sub txt_date_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txt_date.Leave
        ' Only "ok" passes silently; "exit" shows the date message, and any other result is
        ' treated as error text and shown as it is.
        Dim str_msg As String = fnc.f_date_check(txt_date)          'DATE CONTROL
        Select Case str_msg
            Case "ok"
            Case "exit" : msg.sub_msg_010(gstr_appli) : Exit Sub
            Case Else : msg.sub_msg_000("jrmfnc / sub_date_check", str_msg, gstr_appli) : Exit Sub
        End Select
    End Sub
    Private Sub txt_deposit_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_deposit.KeyPress
        ' The decimal key is swapped to suit the language, so typing "12,5" in EN gives "12.5" and
        ' typing "12.5" in any other language gives "12,5".
        Select Case gstr_lng
            Case "EN" : If e.KeyChar = ","c Then : e.KeyChar = "."c : End If
            Case Else : If e.KeyChar = "."c Then : e.KeyChar = ","c : End If
        End Select
    End Sub
    ''' <summary>
    ''' A numeric entry is rewritten with two decimals in the current culture, for example "1234.5"
    ''' becomes "1,234.50" under an English culture; an empty or non-numeric entry shows a message
    ''' and takes focus back.
    ''' </summary>
    Private Sub txt_deposit_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_deposit.Leave
        If IsNumeric(txt_deposit.Text) = True Then
            txt_deposit.Text = CDbl(txt_deposit.Text).ToString("N2")
        Else
            msg.sub_msg_015(gstr_appli)
            txt_deposit.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Orders still flagged "y" are set to "d" and saved, so they no longer match the "[ord_flt] =
    ''' 'y'" grid filter the next time this form opens.
    ''' </summary>
    Friend Overrides Sub bt_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)
        For Each rws As DataRow In ds.tbl_ord.Rows
            If rws("ord_flt") = "y" Then : rws("ord_flt") = "d"
            End If
        Next
        adpt_ord.Update(ds.tbl_ord)
        sub_visibility(True)
        Me.Close()
    End Sub
    ''' <summary>
    ''' An empty h_lbl_id gets the computed id back before saving; a gstr_pass_1 other than "spr" or
    ''' "glb" hides the parent lists but saves nothing.
    ''' </summary>
    Friend Overrides Sub bt_validate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)
        If h_lbl_id.Text = "" Then : h_lbl_id.Text = str_id_inv : End If
        sub_visibility(False)
        Select Case gstr_pass_1
            Case "spr" : sub_spr()
            Case "glb" : sub_glb()
        End Select
    End Sub
#End Region

#Region "                    SUBS                                                   "
    ''' <summary>
    ''' Dimensions and texts are set first, and the binding sources last, because sub_dft_values
    ''' reads from them.
    ''' </summary>
    Private Sub sub_start()
        fnc.sub_start_frm(Me)                             'DIMENSIONS
        sub_txt_invoices_add()                            'LANGUAGE
        sub_maxlgt_inv_add()                              'MAX LENGHT OF TEXTS
        sub_bnd_inv_add()                                  'BINDING SOURCES
    End Sub
    ''' <summary>
    ''' Default id is the highest id_inv plus one; for example a maximum of 41 gives "42", and an
    ''' empty table gives "1".
    ''' </summary>
    Private Sub sub_dft_values()
        Try
            'DEFAULT ID
            If ds.tbl_inv.Rows.Count < 1 Then : str_id_inv = "1"
            Else
                Dim int_id As Integer = ds.tbl_inv.Compute("Max(id_inv)", Nothing)
                int_id += 1 : str_id_inv = int_id
            End If
            h_lbl_id.Text = str_id_inv         'STRING !!!
            'DEFAULT NUMBER
            If ds.tbl_inv.Rows.Count < 1 Then : txt_1.Text = nb_add.f_nb_invoices(gstr_lng, Nothing)
            Else
                ' When no invoice of the current year exists, no previous number is passed, so the
                ' numbering restarts; otherwise the text of h_txt_nb is passed as the base.
                Dim my_year As Integer = Year(Now) : Dim str_year As String = my_year.ToString
                bnds_inv.Filter = "[inv_year] = '" & str_year & "'"
                If bnds_inv.Count < 1 Then : txt_1.Text = nb_add.f_nb_invoices(gstr_lng, Nothing)
                Else : txt_1.Text = nb_add.f_nb_invoices(gstr_lng, h_txt_nb.Text)
                End If
            End If
            ' Stored as the reference for reverting and for the no-change check in
            ' txt_1_Validated.
            str_inv_nb = txt_1.Text
            'FILL ORDERS GRID
            bnds_ord.Filter = "[ord_flt] = 'y'"
            h_lbl_id_ord.Text = h_dgv_ord.Rows(0).Cells("h_dgv_col_id_ord").Value.ToString
            h_lbl_id_cust.Text = h_dgv_ord.Rows(0).Cells("h_dgv_col_id_cust").Value.ToString
            h_lbl_id_addr.Text = h_dgv_ord.Rows(0).Cells("h_dgv_col_id_addr").Value.ToString
            h_lbl_id_faddr.Text = h_dgv_ord.Rows(0).Cells("h_dgv_col_id_faddr").Value.ToString
            str_id_ord = h_dgv_ord.Rows(0).Cells("h_dgv_col_id_ord").Value.ToString
            'PROJECT/ REFCUST/ TOTAL
            Select Case gstr_pass_1
                Case "spr"
                    txt_project.Text = h_dgv_ord.Rows(0).Cells("h_dgv_col_ord_project").Value.ToString
                    txt_refcust.Text = h_dgv_ord.Rows(0).Cells("h_dgv_col_ord_refcust").Value.ToString
                    txt_object.Text = h_dgv_ord.Rows(0).Cells("h_dgv_col_ord_object").Value.ToString
                    h_lbl_total.Text = h_dgv_ord.Rows(0).Cells("h_dgv_col_ord_total").Value.ToString
                Case "glb"
                    Dim str_project As String = "" : Dim str_refcust As String = ""
                    Dim dbl_total As Decimal = 0
                    For Each row As DataGridViewRow In h_dgv_ord.Rows
                        If row.Cells("h_dgv_col_ord_project").Value.ToString _
                        <> "" Then
                            str_project &= row.Cells("h_dgv_col_ord_project").Value.ToString & ", "
                        End If
                        If row.Cells("h_dgv_col_ord_refcust").Value.ToString _
                        <> "" Then
                            str_refcust &= row.Cells("h_dgv_col_ord_refcust").Value.ToString & ", "
                        End If
                        dbl_total += row.Cells("h_dgv_col_ord_total").Value
                    Next
                    ' Drops the trailing ", "; for example "A, B, " (6 characters) becomes "A, B".
                    If Len(str_project) > 2 Then : str_project = Mid(str_project, 1, Len(str_project) - 2) : End If
                    If Len(str_refcust) > 2 Then : str_refcust = Mid(str_refcust, 1, Len(str_refcust) - 2) : End If
                    h_lbl_total.Text = dbl_total.ToString
                    txt_project.Text = str_project
                    txt_refcust.Text = str_refcust
                    txt_object.Text = ""
            End Select
            ' The deposit starts at 0.00 rather than empty, and today's date is converted to text
            ' in the current culture.
            txt_date.Text = Today : Dim dbl_deposit As Decimal = 0
            txt_deposit.Text = dbl_deposit.ToString("N2")   'CAN'T BE NULL !
            ' Stored settings supply the defaults; setting lst_term also raises its
            ' SelectedValueChanged handler.
            h_lbl_id_prs.Text = My.Settings.st_prs
            h_lbl_id_acc.Text = My.Settings.st_acc
            h_lbl_id_terms.Text = My.Settings.st_term
            lst_vat.SelectedValue = My.Settings.st_vat
            lst_term.SelectedValue = My.Settings.st_term
        Catch ex As Exception
            msg.sub_msg_000("frm_invoices_add / sub_dft_values", Err.Description, gstr_appli)
            Exit Sub
        End Try
    End Sub
#Region "                    SUBS : SAVE                                            "
    ''' <summary>
    ''' Saves one invoice for the first flagged order: creates the record and its sub-records, links
    ''' the order and its details, then either loads the next flagged order or closes the form.
    ''' </summary>
    Private Sub sub_spr()
        Try
            'ADD INVOICE
            Dim str_errr As String = f_inv_add()            'CREATE RECORD
            ' When record creation reports "error", cancelling releases every pending order and
            ' closes the form.
            If str_errr = "error" Then                      'RESET FORM
                bt_cancel.PerformClick()
                Exit Sub
            End If
            sub_inv_updt()                                  'CREATE RECORDS (DTL/ TTC/ TXT)
            'UPDATE ORD TABLE
            Dim tbl As tbl_ordDataTable = adpt_ord.GetData
            With tbl
                Dim rws() As tbl_ordRow = _
                    .Select("id_ord = " & CInt(str_id_ord))
                For c As Integer = 0 To rws.Count - 1
                    rws(c)("id_inv") = str_id_inv 'BE CAREFUL !
                    rws(c)("ord_inv_bn") = Trim(txt_1.Text)
                    rws(c)("ord_flt") = "d"
                Next
                adpt_ord.Update(tbl)
            End With
            'UPDATE DTL TABLE
            For Each rws As DataRow In ds.tbl_dtl.Rows
                If rws("id_ord") = CInt(str_id_ord) Then
                    rws("id_inv") = CInt(str_id_inv)
                End If
            Next
            adpt_dtl.Update(ds.tbl_dtl)
            'SHOW RECORD ADDED
            msg.sub_msg_311(Trim(txt_1.Text), gstr_appli)
            'UPDATE ORDERS VALUES
            sub_ord_updt()
            'UPDATE BINDINGS
            bnds_ord.Filter = "[ord_flt] = 'y'"
            ' gstr_pass_2 is applied as the filter expression for the orders-per-invoice binding.
            bnds_ord_inv.Filter = gstr_pass_2
            'RESET FORM
            Dim int_count As Integer = h_dgv_ord.Rows.Count
            Select Case int_count
                Case 0 : adpt_inv_frm.Fill(ds_list.tbl_inv_frm)   'ADAPTER
                    'FORM
                    sub_visibility(True)
                    txt_1.CausesValidation = False : Me.Close() ' Mono (a host fault): its Close validates every box, and the number typed now exists
                Case Else : sub_dft_values()
            End Select
        Catch ex As Exception
            msg.sub_msg_000("frm_invoices_add / sub_spr", Err.Description, gstr_appli)
            bt_cancel.PerformClick() : Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Saves one invoice covering every order in the grid, linking each order and all of its
    ''' details to the same id and number, then closes.
    ''' </summary>
    Private Sub sub_glb()
        Try
            'ADD INVOICE
            Dim str_errr As String = f_inv_add()            'CREATE RECORD
            If str_errr = "error" Then                      'RESET FORM
                bt_cancel.PerformClick()
                Exit Sub
            End If
            sub_inv_updt()                                  'CREATE RECORDS (DTL/ TTC/ TXT)
            'UPDATE ORD TABLE
            For Each row As DataGridViewRow In h_dgv_ord.Rows
                Dim id_ord As Integer = CInt(row.Cells("h_dgv_col_id_ord").Value)
                ' The order table is reloaded and saved once per grid row, so each order is
                ' written separately.
                Dim tbl As tbl_ordDataTable = adpt_ord.GetData
                With tbl
                    Dim rws() As tbl_ordRow = .Select("id_ord = " & id_ord)
                    For c As Integer = 0 To rws.Count - 1
                        rws(c)("id_inv") = str_id_inv 'BE CAREFUL !
                        rws(c)("ord_inv_bn") = Trim(txt_1.Text)
                        rws(c)("ord_flt") = "d"
                    Next
                    adpt_ord.Update(tbl)
                End With
            Next
            'UPDATE DTL TABLE
            For Each row As DataGridViewRow In h_dgv_ord.Rows
                Dim id_ord As Integer = CInt(row.Cells("h_dgv_col_id_ord").Value)
                For Each rws As DataRow In ds.tbl_dtl.Rows
                    If rws("id_ord") = id_ord Then : rws("id_inv") = CInt(str_id_inv)
                    End If
                Next
            Next
            adpt_dtl.Update(ds.tbl_dtl)
            'SHOW RECORD ADDED
            msg.sub_msg_311(Trim(txt_1.Text), gstr_appli)
            'UPDATE ORDERS VALUES
            sub_ord_updt()
            'RESET FORM
            adpt_inv_frm.Fill(ds_list.tbl_inv_frm)   'ADAPTER
            sub_visibility(True)
            txt_1.CausesValidation = False : Me.Close() ' Mono (a host fault): its Close validates every box, and the number typed now exists
        Catch ex As Exception
            ' Unlike sub_spr, this path reports ex.Message; on failure the cancel path still
            ' releases the pending orders.
            msg.sub_msg_000("frm_invoices_add / sub_glb", ex.Message.ToString, gstr_appli)
            bt_cancel.PerformClick() : Exit Sub
        End Try
    End Sub
#End Region
    'HIDDE FORMS IF INVOICE ADD/CANCEL/SAVE
    Private Sub sub_visibility(ByVal arg As Boolean)
        ' False hides the listing controls of whichever of the two parent forms is the active MDI
        ' child; True shows them again, sets this form's Opacity to 0 and refreshes the parent.
        Dim int As Integer : Dim str_year As String : Dim int_actif As Boolean = True
        Dim str_inv_nb As String = Trim(txt_1.Text)
        Select Case arg
            Case False
                If frm_01_mdi.ActiveMdiChild.Name = "frm_invoices" Then
                    frm_invoices.lst_listing.Visible = False
                    frm_invoices.lst_year.Visible = False
                End If
                If frm_01_mdi.ActiveMdiChild.Name = "frm_orders" Then
                    frm_orders.lst_listing.Visible = False
                    int = frm_orders.lst_listing.SelectedValue
                End If
            Case True
                If frm_01_mdi.ActiveMdiChild.Name = "frm_invoices" Then
                    frm_invoices.lst_listing.Visible = True
                    frm_invoices.lst_year.Visible = True
                    Me.Opacity = 0 'FORM INVISIBLE
                    ' Selecting item 0 requires the invoice list to hold at least one item.
                    frm_invoices.lst_listing.SetSelected(0, True)
                    frm_invoices.lbl_counter.Text = frm_invoices.lst_listing.Items.Count
                    frm_invoices.tbc_1.SelectTab(0) : frm_invoices.sub_no_records(False)
                    frm_invoices.sub_flt() ' Mono (a host fault): its grid raises no DataBindingComplete for the lines the save moved into its list, so their names are put again
                End If
                If frm_01_mdi.ActiveMdiChild.Name = "frm_orders" Then
                    frm_orders.lst_listing.Visible = True
                    'IF NO INVOICE (OPACITY 0) 
                    str_year = frm_orders.lst_year.Text
                    Me.Opacity = 0
                    ' The orders listing is filtered again on the year currently shown in
                    ' lst_year.
                    bnds_ord_listing.Filter = "[ord_year] = '" & str_year & "'"
                    frm_orders.lst_listing.SelectedValue = int
                End If
        End Select
    End Sub
#End Region
End Class
