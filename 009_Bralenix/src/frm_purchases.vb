
''' <summary>
''' Shows purchase records one at a time and lets the user stamp their done and paid dates, delete
''' them, mail the supplier and print or preview them. Load styles the form, binds the data through
''' sub_start, and picks the first purchase and the first year. Selecting a year filters the listing
''' and form binding sources. Selecting a purchase puts its id in the hidden label h_lbl_id. sub_flt
''' then reads the hidden id labels to filter the form, the detail grid and the mail list. State
''' passes to other forms only through m_varsys globals (gstr_year and gstr_pass_1 to gstr_pass_3),
''' and the hidden labels are the shared state inside this form.
''' </summary>
Public Class frm_purchases

#Region "Basic Sub's"

    ' ====================================================================================================
    '   FORM CLOSED
    ' ====================================================================================================
    Private Sub frm_purchases_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        m_varsys.gstr_year = Year(Now)

    End Sub

    ' ====================================================================================================
    ' FORM LOAD
    ' ====================================================================================================
    Friend Overrides Sub frm_01_frm_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The base load runs first, so cntm_frm and the base controls exist before the two extra
        ' menu items are appended below.
        MyBase.frm_01_frm_Load(sender, e)

        ' +++ context menu
        If m_bnd.ds_list.tbl_prch_frm.Rows.Count > 0 Then

            ' The delivery and paid items are added only when tbl_prch_frm has rows; with none,
            ' the menu has no such entries. Their clicks reuse the handlers of the bt_cntm_1 and
            ' bt_cntm_2 buttons.
            Dim cntm_frm_delivery As New ToolStripMenuItem
            Dim cntm_frm_paid As New ToolStripMenuItem

            cntm_frm_delivery.Name = "cntm_frm_delivery"
            cntm_frm_delivery.Text = m_varsys.lng.str_done_date_sm
            Me.cntm_frm.Items.Add(New ToolStripSeparator)
            Me.cntm_frm.Items.Add(cntm_frm_delivery)
            AddHandler cntm_frm_delivery.Click, AddressOf bt_cntm_1_Click

            cntm_frm_paid.Name = "cntm_frm_paid"
            cntm_frm_paid.Text = m_varsys.lng.str_paid_sm
            Me.cntm_frm.Items.Add(cntm_frm_paid)
            AddHandler cntm_frm_paid.Click, AddressOf bt_cntm_2_Click

        End If
        ' --- context menu

        m_fonts.sub_fonts_purchases()
        m_colors.sub_clr_purchases()

        m_design.sub_dsgn_purchases()
        ' sub_start sets the bindings, so it runs after the styling calls and before the row count
        ' checks and listing selection below.
        sub_start()

        rpv.RefreshReport()

        ' With no purchases, sub_no_records(True) disables the actions and blanks the fields.
        ' Otherwise the first listing entry is selected and its value copied into h_lbl_id, the id
        ' that sub_flt, printing and deletion all read.
        If m_bnd.ds.tbl_prch.Rows.Count < 1 Then

            sub_no_records(True)

        Else
            sub_no_records(False)
            lst_listing.SelectedIndex = 0
            h_lbl_id.Text = lst_listing.SelectedValue.ToString
        End If

        ' When this changes the selection, the year handler filters the listing and the form to
        ' that year.
        If lst_year.Items.Count > 0 Then
            lst_year.SelectedIndex = 0
        End If

    End Sub

    ' ====================================================================================================
    ' FORM SHOWN
    ' ====================================================================================================
    Friend Overrides Sub frm_01_frm_Shown(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.frm_01_frm_Shown(sender, e)

        ' An "error" flag left in the global is cleared once, and the start form is opened instead
        ' of carrying on silently.
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            m_functions.sub_open_frm(frm_start)
        End If

        ' +++ filters
        sub_flt()
        ' --- filters

        If IsNumeric(Me.h_lbl_id_prs.Text) Then
            ' The profile list follows the hidden person id when it holds a number; otherwise
            ' lst_profil keeps its current selection, and the label shows whichever text results.
            lst_profil.SelectedValue = CInt(Me.h_lbl_id_prs.Text)
        End If
        lbl_profil_txt.Text = lst_profil.Text

        ' Maximising happens after the base Shown logic and the filters, once the content is in
        ' place.
        WindowState = Windows.Forms.FormWindowState.Maximized

    End Sub

    ' ====================================================================================================
    ' KEY UP
    ' ====================================================================================================
    Private Sub frm_purchases_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Up and Down move the listing binding source, not the focused control, so the whole form
        ' follows the next or previous purchase.
        If e.KeyCode = Keys.Up Then
            m_bnd.bnds_prch_listing.MovePrevious()
        End If
        If e.KeyCode = Keys.Down Then
            m_bnd.bnds_prch_listing.MoveNext()
        End If
    End Sub

    ' ====================================================================================================
    ' MOUSE WHEEL
    ' ====================================================================================================
    Private Sub frm_purchases_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

        ' A positive delta (wheel up, e.g. 120) goes back one purchase. Zero or negative (e.g.
        ' -120) goes forward.
        If e.Delta > 0 Then
            m_bnd.bnds_prch_listing.MovePrevious()
        Else
            m_bnd.bnds_prch_listing.MoveNext()
        End If

    End Sub
    ''' <summary>
    ''' Wheel over the object box also navigates between purchases, using the same sign rule as the
    ''' form.
    ''' </summary>
    Private Sub txt_object_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_object.MouseWheel

        If e.Delta > 0 Then
            m_bnd.bnds_prch_listing.MovePrevious()
        Else
            m_bnd.bnds_prch_listing.MoveNext()
        End If

    End Sub
    ''' <summary>
    ''' After the base handling, the wheel moves the binding source, with positive delta meaning
    ''' previous.
    ''' </summary>
    Friend Overrides Sub lst_listing_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        MyBase.lst_listing_MouseWheel(sender, e)

        If e.Delta > 0 Then
            m_bnd.bnds_prch_listing.MovePrevious()
        Else
            m_bnd.bnds_prch_listing.MoveNext()
        End If

    End Sub

#End Region

#Region "Report subs"

    Private Sub rpv_RenderingComplete(ByVal sender As Object, _
    ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) _
    Handles rpv.RenderingComplete

        ' Once the viewer finishes rendering, the print dialog opens straight away. The data
        ' sources are then cleared and the viewer reset, so the next report starts from an empty
        ' viewer, and the wait cursor set in bt_print_Click is cleared.
        rpv.PrintDialog()

        If True Then

            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            Cursor.Current = Cursors.Default

        End If

    End Sub

#End Region

#Region "Change Events"

    ' ====================================================================================================
    '   LST YEAR CHANGED
    ' ====================================================================================================
    Friend Overrides Sub lst_year_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.lst_year_SelectedValueChanged(sender, e)

        ' With no year rows there is nothing to filter on, so the current filters stay as they
        ' are.
        If m_bnd.ds_list.tbl_prch_year.Rows.Count < 1 Then
            Exit Sub
        End If

        ' The chosen year is stored globally and compared as quoted text: a list text of Y gives
        ' "[prch_year] = 'Y'" on both the listing and the form sources.
        m_varsys.gstr_year = Me.lst_year.Text
        m_bnd.bnds_prch_listing.Filter = "[prch_year] = '" & m_varsys.gstr_year & "'"
        m_bnd.bnds_prch_frm.Filter = "[prch_year] = '" & m_varsys.gstr_year & "'"
        ' When purchases exist, sub_flt replaces the form source's year filter with an id filter
        ' on h_lbl_id, so only the listing keeps the year filter.
        sub_flt()

        ' The counter shows how many purchases the year filter left in the listing.
        lbl_counter.Text = lst_listing.Items.Count.ToString

        If lst_listing.Items.Count > 0 Then
            ' Selecting the first entry of the filtered listing moves the form onto a purchase of
            ' the new year. Focus goes to the listing so the arrow keys navigate at once.
            lst_listing.SetSelected(0, True)
        End If
        lst_listing.Focus()

    End Sub

    ' ====================================================================================================
    '   LST LISTING CHANGED
    ' ====================================================================================================
    Friend Overrides Sub lst_listing_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.lst_listing_SelectedValueChanged(sender, e)

        If IsNothing(lst_listing.SelectedValue) = False Or _
        Not (lst_listing.SelectedValue <= 0) Then
            ' h_lbl_id is the single source of the current purchase id for sub_flt, the context
            ' menu stamps, printing and deletion.
            h_lbl_id.Text = lst_listing.SelectedValue.ToString
        End If

    End Sub

    ' ====================================================================================================
    '   LST LISTING ITEM SELECTED
    ' ====================================================================================================
    Friend Overrides Sub lst_listing_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.lst_listing_SelectedIndexChanged(sender, e)

        ' Each selection change re-runs sub_flt, so the form, the detail grid and the mail list
        ' follow the selected purchase.
        If lst_listing.SelectedIndex >= 0 Or IsNothing(lst_listing.SelectedIndex) = False Then
            sub_flt()
        End If

    End Sub

    ' ====================================================================================================
    '   LST_LNG_PRINT CHANGED
    ' ====================================================================================================
    Private Sub lst_lng_print_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_lng_print.SelectedValueChanged

        ' The chosen print language is kept in gstr_pass_3, a global like those read by other
        ' forms. Focus moves to the preview button.
        m_varsys.gstr_pass_3 = lst_lng_print.SelectedValue
        bt_view.Focus()

    End Sub

    ' ====================================================================================================
    '   Profil CHANGED
    ' ====================================================================================================
    Private Sub lst_profil_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_profil.SelectedValueChanged

    End Sub

    ' ====================================================================================================
    '   SEND MAIL WITH TEMPLATE
    ' ====================================================================================================
    Private Sub lbx_mail_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbx_mail.DoubleClick

        If lbx_mail.Items.Count = 0 Then
            ' if no email address: exit sub
            Exit Sub
        End If

        ' The address is the selected mail entry and the subject is txt_1, both trimmed of
        ' surrounding spaces.
        Dim str_email As String
        str_email = Trim(lbx_mail.Text)

        Dim str_object As String
        str_object = Trim(txt_1.Text)

        Dim bln_connexion As Boolean
        ' The connection is checked first. Without one, only message 001 is shown and nothing is
        ' sent.
        bln_connexion = m_varsys.wb.f_check_connexion()

        If bln_connexion = False Then
            ' if no web connexion

            m_varsys.msg.sub_msg_001(m_varsys.gstr_appli)

        Else
            ' if web connexion
            m_varsys.fnc.sub_send_mail(str_email, str_object, m_varsys.gstr_lng, m_varsys.gstr_appli)

        End If
     
    End Sub

    ' ====================================================================================================
    '   MAIL LIST SET COLOR
    ' ====================================================================================================
    Private Sub lbx_mail_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lbx_mail.DrawItem

        ' The list is owner-drawn. The default background is drawn, and a selected item is then
        ' overpainted with the clr_tbp colour. This brush is disposed by hand, while the text
        ' brush below is released by Using.
        Dim clr_brush1 As New SolidBrush(m_varsys.dsgn.clr_tbp)
        ' change background color
        e.DrawBackground()
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            e.Graphics.FillRectangle(clr_brush1, e.Bounds)
        End If
        clr_brush1.Dispose()
        ' change font color

        Using clr_brush2 As New SolidBrush(m_varsys.dsgn.clr_mail)
            ' Text is drawn only while the list has items. The focus rectangle comes last so it
            ' sits on top of the fill and the text.
            If lbx_mail.Items.Count > 0 Then
                e.Graphics.DrawString(lbx_mail.GetItemText(lbx_mail.Items(e.Index)), e.Font, clr_brush2, e.Bounds)
            End If
        End Using
        e.DrawFocusRectangle()

    End Sub

    ' ====================================================================================================
    '   TXT DATE BECOMES SHORTDATE
    ' ====================================================================================================
    Private Sub txt_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.TextChanged

        ' Any text that parses as a date is rewritten in the short date format. The new text
        ' raises TextChanged again, but it parses to the same short date, so it settles after one
        ' more pass. The same rule holds for the due, done and paid date boxes below.
        If IsDate(txt_date.Text) = True Then
            txt_date.Text = CDate(txt_date.Text).ToShortDateString
        End If

    End Sub

    ' ====================================================================================================
    '   TXT DUE DATE BECOMES SHORTDATE
    ' ====================================================================================================
    Private Sub txt_due_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_due_date.TextChanged

        If IsDate(txt_due_date.Text) Then
            txt_due_date.Text = CDate(txt_due_date.Text).ToShortDateString

        End If

    End Sub

    ' ====================================================================================================
    '   TXT END DATE BECOMES SHORTDATE
    ' ====================================================================================================
    Private Sub txt_done_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_done_date.TextChanged

        If IsDate(txt_done_date.Text) = True Then
            txt_done_date.Text = CDate(txt_done_date.Text).ToShortDateString

        End If

    End Sub

    ' ====================================================================================================
    '   TXT PAID DATE BECOMES SHORTDATE
    ' ====================================================================================================
    Private Sub txt_paid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_paid.TextChanged

        If IsDate(txt_paid.Text) = True Then
            txt_paid.Text = CDate(txt_paid.Text).ToShortDateString
        End If

    End Sub

    ' ====================================================================================================
    '   Color Total
    ' ====================================================================================================
    Private Sub txt_totalht_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_totalht.TextChanged

        ' Non-numeric text, including empty, leaves the colours as they are.
        If IsNumeric(Me.txt_totalht.Text) = False Then
            Exit Sub
        End If

        ' A negative total such as "-12.5" turns red on the clr_txt_bg background. Zero or more
        ' gets the clr_txt_totalht text colour, and its back colour is left unchanged.
        If CDbl(Me.txt_totalht.Text) < 0 Then
            Me.txt_totalht.ForeColor = Color.Red
            Me.txt_totalht.BackColor = m_varsys.dsgn.clr_txt_bg
        Else
            Me.txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
        End If

    End Sub

#End Region

#Region "Navigate buttons"


    Friend Overrides Sub pct_left_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.pct_left_Click(sender, e)

        ' The left and right arrows step the same listing binding source as the keys and the
        ' wheel.
        m_bnd.bnds_prch_listing.MovePrevious()

    End Sub
    Friend Overrides Sub pct_right_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.pct_right_Click(sender, e)

        m_bnd.bnds_prch_listing.MoveNext()

    End Sub

#End Region

#Region "Tab Order Management"

    ' ====================================================================================================
    '   GOTO SUPPLIER_CST FORM
    ' ====================================================================================================
    Private Sub bt_info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_info.Click

        ' The supplier id is handed to the modal supplier form through gstr_pass_1 just before it
        ' opens.
        m_varsys.gstr_pass_1 = Me.h_lbl_id_supp.Text

        m_functions.sub_open_modal(frm_suppliers_cst)

    End Sub
    Private Sub rb_language_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_1.Click


    End Sub

    Private Sub rb_language_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_2.Click

    End Sub

    Private Sub bt_cntm_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cntm_1.Click

        ' Stamps today's date as the done date. It does nothing when there are no purchases, or
        ' when the done date box already holds a date, so a date is never overwritten.
        If m_bnd.ds_list.tbl_prch_frm.Rows.Count < 1 Then
            Exit Sub
        End If

        Dim dte_date As String
        dte_date = Date.Now.ToShortDateString

        If IsDate(Me.txt_done_date.Text) Then

            Exit Sub

        Else

            ' Today's short date is placed in the hidden label and validated from there before it
            ' is written to the row.
            h_lbl_cntm_1.Text = dte_date

            Try

                If IsDate(Me.h_lbl_cntm_1.Text) Then

                    Dim tbl_prch As Bralenix.ds_frm.tbl_prchDataTable

                    ' The row is read from a fresh copy of the table fetched with GetData, not
                    ' from the bound m_bnd.ds. It is written back there, and the bound
                    ' tables are then refilled so the screen shows the new state.
                    tbl_prch = m_bnd.adpt_prch.GetData

                    Dim row_prch As Bralenix.ds_frm.tbl_prchRow

                    row_prch = tbl_prch.FindByid_prch(CInt(Me.h_lbl_id.Text))
                    ' The row's due date is rewritten from the due date box with the done date.
                    row_prch.prch_due_date = txt_due_date.Text
                    row_prch.prch_done_date = Me.h_lbl_cntm_1.Text
                    ' The flag is set to "d" with the done date, and stays "p" when a paid date is
                    ' already set. bt_cntm_2 sets "p" with the paid date.
                    row_prch.prch_flt = If(IsDate(Me.txt_paid.Text), "p", "d")

                    m_bnd.bnds_prch.EndEdit()

                    m_bnd.adpt_prch.Update(tbl_prch)
                    m_bnd.adpt_prch.Fill(m_bnd.ds.tbl_prch)
                    m_bnd.adpt_prch_frm.Fill(m_bnd.ds_list.tbl_prch_frm)
                    m_bnd.adpt_prch_lst.Fill(m_bnd.ds_list.tbl_prch_lst)
                    m_bnd.adpt_prch_delivery.Fill(m_bnd.ds_list.tbl_prch_delivery) ' the delivery and payment lists follow it, as after m_records.sub_prch_updt
                    m_bnd.adpt_prch_paid.Fill(m_bnd.ds_list.tbl_prch_paid)

                End If

            Catch ex As Exception

                ' On any failure the message carries Err.Description, and the due date box and the
                ' hidden stamp are blanked.
                m_varsys.msg.sub_msg_000("frm_purchases / bt_cntm_1", Err.Description, m_varsys.gstr_appli)
                Me.txt_due_date.Text = ""
                Me.h_lbl_cntm_1.Text = ""

            End Try

        End If


    End Sub
    Private Sub bt_cntm_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cntm_2.Click

        ' Stamps today's date as the paid date. Paying requires a done date: an empty done date
        ' box shows message 337 instead. The check is only for empty text.
        If m_bnd.ds_list.tbl_prch_frm.Rows.Count < 1 Then
            Exit Sub
        End If

        If Me.txt_done_date.Text = "" Then
            m_varsys.msg.sub_msg_337(m_varsys.gstr_appli)
            Exit Sub
        End If

        Dim dte_date As String
        dte_date = Date.Now.ToShortDateString

        ' A paid date that is already present is never overwritten.
        If IsDate(Me.txt_paid.Text) Then

            Exit Sub

        Else

            h_lbl_cntm_2.Text = dte_date

            Try

                If IsDate(Me.h_lbl_cntm_2.Text) Then

                    Dim tbl_prch As Bralenix.ds_frm.tbl_prchDataTable

                    tbl_prch = m_bnd.adpt_prch.GetData

                    Dim row_prch As Bralenix.ds_frm.tbl_prchRow

                    ' The same fetch, find, update and refill sequence as bt_cntm_1 is used, here
                    ' setting only the paid date and the "p" flag.
                    row_prch = tbl_prch.FindByid_prch(CInt(Me.h_lbl_id.Text))
                    row_prch.prch_paid = Me.h_lbl_cntm_2.Text
                    row_prch.prch_flt = "p"

                    m_bnd.bnds_prch.EndEdit()

                    m_bnd.adpt_prch.Update(tbl_prch)
                    m_bnd.adpt_prch.Fill(m_bnd.ds.tbl_prch)
                    m_bnd.adpt_prch_frm.Fill(m_bnd.ds_list.tbl_prch_frm)
                    m_bnd.adpt_prch_lst.Fill(m_bnd.ds_list.tbl_prch_lst)
                    m_bnd.adpt_prch_delivery.Fill(m_bnd.ds_list.tbl_prch_delivery) ' as bt_cntm_1: the payment list no longer offers it
                    m_bnd.adpt_prch_paid.Fill(m_bnd.ds_list.tbl_prch_paid)

                End If

            Catch ex As Exception

                ' On failure the paid box and the hidden stamp are blanked after the message.
                m_varsys.msg.sub_msg_000("frm_purchases / bt_cntm_2", Err.Description, m_varsys.gstr_appli)
                Me.txt_paid.Text = ""
                Me.h_lbl_cntm_2.Text = ""

            End Try

        End If


    End Sub

    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.bt_print_Click(sender, e)

        ' When the rdlc check answers "no", the method returns before the wait cursor is set.
        If m_rpts.f_check_rdlc("rpt_prch.rdlc") = "no" Then
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        ' The report is built from the hidden purchase, supplier and person ids, the legal text
        ' setting and txt_1. RenderingComplete then opens the print dialog.
        m_rpts.sub_rpt_prch(rpv, _
                                 Me.h_lbl_id.Text, _
                                 Me.h_lbl_id_supp.Text, _
                                 Me.h_lbl_id_prs.Text, _
                                 My.Settings.st_appli_leg, _
                                 Me.txt_1.Text)

        Cursor = Cursors.Default

    End Sub

    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.bt_view_Click(sender, e)

        Cursor = Cursors.WaitCursor

        ' frm_rpt gets its context from globals only: "prch" in gstr_pass_2 here, and the print
        ' language in gstr_pass_3.
        m_varsys.gstr_pass_2 = "prch"
        m_functions.sub_open_modal(frm_rpt)

        Cursor = Cursors.Default
        

    End Sub

    Friend Overrides Sub bt_delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.bt_delete_Click(sender, e)

        Dim int_id As Integer
        ' The id is converted before any check, so a non-numeric h_lbl_id throws here, outside the
        ' Try.
        int_id = CInt(Me.h_lbl_id.Text)

        ' --- if document paid : deletion forbidden
        If IsDate(Me.txt_paid.Text) = True Then
            ' A purchase with a paid date cannot be deleted: message 325 is shown and nothing
            ' changes.
            m_varsys.msg.sub_msg_325(m_varsys.gstr_appli)
            Exit Sub
        End If
        ' --- if document paid : deletion forbidden

        Dim int_answer As Integer
        int_answer = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)
        ' No cancels. Any other answer goes on with the deletion.
        If int_answer = vbNo Then
            Exit Sub
        End If

        lst_listing.Visible = False

        ' Rows.Find looks the purchase up by primary key. If it is absent, Delete on Nothing
        ' throws and the Catch reports it and exits.
        Try

            ' +++ delete row
            m_bnd.ds.tbl_prch.Rows.Find(int_id).Delete()

            ' +++ cmd_send to reset
            Dim dtr As DataRow
            ' Detail cost rows that pointed at the deleted purchase are detached by setting
            ' id_prch to 0, not deleted. They are then saved and reloaded before
            ' m_records.sub_prch_updt runs.
            For Each dtr In m_bnd.ds.tbl_dtl_cst.Rows
                If dtr.Item("id_prch") = int_id Then
                    dtr.Item("id_prch") = 0
                End If
            Next
            m_bnd.bnds_dtl_cst.EndEdit()
            m_bnd.adpt_dtl_cst.Update(m_bnd.ds.tbl_dtl_cst)
            m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)
            ' --- cmd_send to reset

            m_records.sub_prch_updt()
            ' --- delete row

        Catch ex As Exception

            m_varsys.msg.sub_msg_000("frm_purchases / bt_delete", Err.Description, m_varsys.gstr_appli)
            Exit Sub

        End Try

        ' +++ if no more records:
        If m_bnd.ds.tbl_prch.Rows.Count < 1 Then
            ' Deleting the last purchase switches to the empty state and shows message 300 instead
            ' of reselecting.
            sub_no_records(True)
            m_varsys.msg.sub_msg_300(m_varsys.gstr_appli)

            Exit Sub
        Else
            sub_no_records(False)
        End If


        ' The form filter follows the first purchase, selected first, compared as quoted text
        ' (Mono, a host fault: the listing that lost its selected row has no value).
        lst_listing.SetSelected(0, True)
        m_bnd.bnds_prch_frm.Filter = "[id_prch] = '" & lst_listing.SelectedValue & "'"
        ' The counter and the subtitle are refreshed from the listing after the reselection, and
        ' the listing is shown again.
        lbl_counter.Text = lst_listing.Items.Count.ToString
        lbl_subtitle.Text = lst_listing.Text
        lst_listing.Visible = True


    End Sub

    ''' <summary>
    ''' Ignores sender and e, which is why sub_flt can call it with Nothing. For each row, every id
    ''' of 0 or more is turned into the matching combo value by fnc.f_dgv_cbx, and negative ids
    ''' leave their combo cell untouched.
    ''' </summary>
    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete

        Dim drow As DataGridViewRow
        For Each drow In Me.dgv_detail.Rows
            ' The name of the id goes into the combo column, so the grid shows it. Negative ids are
            ' skipped.
            If drow.Cells.Item("col_cst_id_cat").Value >= 0 Then
                drow.Cells.Item("col_cst_cat_lst").Value = fnc.f_dgv_cbx(drow.Cells.Item("col_cst_cat_lst"), drow.Cells.Item("col_cst_id_cat").Value)
            End If
            If drow.Cells.Item("col_cst_id_lng_s").Value >= 0 Then
                drow.Cells.Item("col_cst_lng_s_lst").Value = fnc.f_dgv_cbx(drow.Cells.Item("col_cst_lng_s_lst"), drow.Cells.Item("col_cst_id_lng_s").Value)
            End If
            If drow.Cells.Item("col_cst_id_lng_t").Value >= 0 Then
                drow.Cells.Item("col_cst_lng_t_lst").Value = fnc.f_dgv_cbx(drow.Cells.Item("col_cst_lng_t_lst"), drow.Cells.Item("col_cst_id_lng_t").Value)
            End If
        Next

    End Sub
    Private Sub dgv_detail_CellEnter(ByVal sender As Object, _
ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
Handles dgv_detail.CellEnter

        ' The selection is cleared on each cell entry and each repaint, so the detail grid never
        ' shows a highlighted cell.
        dgv_detail.ClearSelection()

    End Sub
    Private Sub dgv_detail_Paint(ByVal sender As Object, _
ByVal e As System.Windows.Forms.PaintEventArgs) _
Handles dgv_detail.Paint
        dgv_detail.ClearSelection()
    End Sub

#End Region

#Region "Personalized subs"

    ' ====================================================================================================
    '   STARTS FORM
    ' ====================================================================================================
    Private Sub sub_start()

        ' The context menu and the common form setup come first, then the language texts, then the
        ' print language list.
        m_varsys.fnc.sub_start_contextmenu(Me, Me.cntm_frm)

        m_varsys.fnc.sub_start_frm(Me)

        m_lng.sub_txt_purchases()

        m_varsys.lng.sub_lstlng_fill(Me.lst_lng_print)
        ' FindString matches the start of an entry against gstr_lng and returns -1 when nothing
        ' matches, which leaves the list with no selection.
        Me.lst_lng_print.SelectedIndex = Me.lst_lng_print.FindString(m_varsys.gstr_lng)

        ' The bindings are set last, after the controls and texts they feed are ready.
        m_bnd.sub_bnd_prch()

    End Sub


    ' ====================================================================================================
    '   FILTERS
    ' ====================================================================================================
    Friend Sub sub_flt()

        ' With no purchase rows, the filters keep whatever was set before, such as the empty
        ' filters from sub_no_records.
        If m_bnd.ds_list.tbl_prch_frm.Rows.Count < 1 Then
            Exit Sub
        End If

        ' +++ sets all ids to "0" if not numeric
        If IsNumeric(Me.h_lbl_id.Text) = False Then
            Me.h_lbl_id.Text = "0"
        End If
        If IsNumeric(Me.h_lbl_id_supp.Text) = False Then
            Me.h_lbl_id_supp.Text = "0"
        End If
        If IsNumeric(Me.h_lbl_id_ord.Text) = False Then
            Me.h_lbl_id_ord.Text = "0"
        End If
        If IsNumeric(Me.h_lbl_id_prs.Text) = False Then
            Me.h_lbl_id_prs.Text = "0"
        End If
        ' --- sets all ids to "0" if not numeric

        Try

            Dim int_id_prch As Integer
            Dim int_id_supp As Integer

            ' +++ form filter
            If Me.h_lbl_id.Text <> "" Then
                int_id_prch = CInt(Me.h_lbl_id.Text)
            End If

            If IsNumeric(int_id_prch) Then
                ' The form and the detail grid are filtered to the current purchase id as quoted
                ' text (id 7 gives "[id_prch] = '7'"), and the person filter is cleared.
                m_bnd.bnds_prch_frm.Filter = "[id_prch] = '" & int_id_prch & "'"
                m_bnd.bnds_dtl_cst.Filter = "[id_prch] = '" & int_id_prch & "'"
                dgv_detail_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered
                m_bnd.bnds_prs.Filter = ""
            End If

            If Me.h_lbl_id_supp.Text <> "" Then
                int_id_supp = CInt(Me.h_lbl_id_supp.Text)
            End If

            If IsNumeric(int_id_supp) Then
                ' The mail list shows only the addresses of the current supplier.
                m_bnd.bnds_mail.Filter = "[id_supp] = '" & int_id_supp & "'"
            End If
            ' --- form filter

            ' +++ form data

            If IsNumeric(Me.h_lbl_id_prs.Text) Then
                ' After the normalisation above this id is always numeric, so the profile list and
                ' its label are always synchronised here.
                lst_profil.SelectedValue = CInt(Me.h_lbl_id_prs.Text)
                lbl_profil_txt.Text = lst_profil.Text
            End If

            ' --- form data

            lbl_subtitle.Text = txt_1.Text

            ' The id is padded to four digits: 7 becomes "0007", while 12345 stays as it is.
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")

            lbl_counter.Text = lst_listing.Items.Count.ToString

        Catch ex As Exception

            ' Any failure shows the message, switches to the empty state and zeroes the counter.
            m_varsys.msg.sub_msg_000("frm_purchases / sub_flt", Err.Description, m_varsys.gstr_appli)
            sub_no_records(True)
            lbl_counter.Text = "0"

        End Try

    End Sub

    ' ====================================================================================================
    '   SUB NO RECORDS
    ' ====================================================================================================
    Friend Sub sub_no_records(ByVal a_arg As Boolean)

        ' False re-enables every action and shows the lists. True disables them, sets filters that
        ' match no rows, and blanks the fields.
        Select Case a_arg
            Case False
                cntm_frm_list.Enabled = True
                cntm_frm_print.Enabled = True
                cntm_frm_preview.Enabled = True
                cntm_frm_modify.Enabled = True
                cntm_frm_delete.Enabled = True
                bt_info.Enabled = True
                bt_liste.Enabled = True
                bt_print.Enabled = True
                bt_view.Enabled = True
                bt_modify.Enabled = True
                bt_delete.Enabled = True
                lbx_mail.Visible = True
                lst_listing.Visible = True

                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
                lbl_counter.Text = lst_listing.Items.Count.ToString

            Case True
                ' The form filter uses 0, the detail and mail filters use -1. Rows detached by
                ' deletion carry id_prch 0, but only the detail filter applies to them, and it
                ' uses -1.
                m_bnd.bnds_prch_frm.Filter = "[id_prch] = 0"
                m_bnd.bnds_dtl_cst.Filter = "[id_prch] = -1"
                m_bnd.bnds_mail.Filter = "[id_supp] = -1"
                cntm_frm_list.Enabled = False
                cntm_frm_print.Enabled = False
                cntm_frm_preview.Enabled = False
                cntm_frm_modify.Enabled = False
                cntm_frm_delete.Enabled = False
                bt_info.Enabled = False
                bt_liste.Enabled = False
                bt_print.Enabled = False
                bt_view.Enabled = False
                bt_modify.Enabled = False
                bt_delete.Enabled = False
                lbx_mail.Visible = False
                lst_listing.Visible = False

                Me.txt_totalht.Text = ""

                ' Only the text boxes placed directly on tbp_01 are cleared; the total box is
                ' blanked separately above.
                For Each ctl As Control In tbp_01.Controls
                    If TypeOf ctl Is TextBox Then
                        ctl.Text = ""
                    End If
                Next

                ' The hidden id is reset to "0", so the visible id reads "0000".
                h_lbl_id.Text = "0"
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
                lbl_counter.Text = lst_listing.Items.Count.ToString

        End Select

    End Sub

#End Region


End Class
